/*
 * Holds one row of tblAcctAdjustments in private fields and moves it to and from the database. A
 * caller sets the key properties and then calls a Select, Insert, Update or Delete method. Each
 * method builds its SQL text from the current fields through a private property, gives it to a new
 * csData along with the connection string from csGlobal, and runs it. Results go into DataOut, and
 * a single select also copies the first row back into the properties. GetTotalAdj sums the amounts
 * for AcctId, and every failure is reported only through ErrorReturn.
 */
using System;
using System.Data;

namespace CalvaLia
{
    public class csAdjustments
    {
        /// <summary>
        /// Only assigned when a csData call reports an error, and nothing here resets it, so a
        /// message from an earlier failed call stays until the caller clears it.
        /// </summary>
        string sErrorReturn = "";
        /// <summary>
        /// Holds the table from the last successful select or insert; a failed call leaves the
        /// previous table in place.
        /// </summary>
        System.Data.DataTable dtDataOut;
        /// <summary>
        /// Select, Update and Delete match on this key, and a successful insert overwrites it with
        /// the new key. If it is left at 0, they target AcctAdjID = 0.
        /// </summary>
        long lAcctAdjID;
        /// <summary>
        /// SelectAllAdjustments and GetTotalAdj filter on this account key, and insert and update
        /// write it into the row.
        /// </summary>
        long lAcctId;
        string sAdjDesc = "";
        /// <summary>
        /// Set when the object is constructed, so an insert with no explicit date records that
        /// moment.
        /// </summary>
        System.DateTime dAdjDTApplied = System.DateTime.Now;
        double dAdjAmount;
        string sAdjRONumber = "";
        string sAdjRefNumber = "";
        string sAdjPurchFrom = "";

        //  Main Table Get/Let's
        public long AcctAdjID
        {
            get { return lAcctAdjID; }
            set { lAcctAdjID = value; }
        }

        public long AcctId
        {
            get { return lAcctId; }
            set { lAcctId = value; }
        }

        public string AdjDesc
        {
            get { return sAdjDesc; }
            set { sAdjDesc = value; }
        }

        public DateTime AdjDTApplied
        {
            get { return dAdjDTApplied; }
            set { dAdjDTApplied = value; }
        }

        public double AdjAmount
        {
            get { return dAdjAmount; }
            set { dAdjAmount = value; }
        }

        public string AdjRONumber
        {
            get { return sAdjRONumber; }
            set { sAdjRONumber = value; }
        }

        public string AdjRefNumber
        {
            get { return sAdjRefNumber; }
            set { sAdjRefNumber = value; }
        }

        public string AdjPurchFrom
        {
            get { return sAdjPurchFrom; }
            set { sAdjPurchFrom = value; }
        }

        public DataTable DataOut
        {
            get { return dtDataOut; }
            set { dtDataOut = value; }
        }

        public string ErrorReturn
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }

        //  Main Table Select Method
        public void SelectAdjustment()
        {
            // The SQL is built from lAcctAdjID when this line runs, so AcctAdjID must be set
            // before the call.
            string sSQL = sSQLSelectAdjustment;
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            DataRow dr = null;
            // A new csGlobal rebuilds the connection string from the application base directory on
            // each call.
            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = sSQL;
            clsData.FillDataTableVistaDB();

            // An empty ErrorReturn from csData is the only success signal checked.
            if (clsData.ErrorReturn == "")
            {
                dtDataOut = clsData.DataOut;

                // With no matching row, DataOut holds the empty table and every property keeps its
                // value.
                if (dtDataOut.Rows.Count != 0)
                {
                    dr = dtDataOut.Rows[0];
                        // A column is copied only when its text is non-empty, and a database NULL
                        // gives "" from ToString. So if AdjRONumber was "R1" from an earlier
                        // select and the row holds NULL, it stays "R1". AcctAdjID is not copied
                        // because it is already the key.
                        if (dr["AcctId"].ToString() != "") { AcctId = Convert.ToInt64(dr["AcctId"].ToString()); }
                        if (dr["AdjDesc"].ToString() != "") { AdjDesc = dr["AdjDesc"].ToString(); }
                        // The value goes through its string form and back, so both ToString and
                        // Convert.ToDateTime use the current culture.
                        if (dr["AdjDTApplied"].ToString() != "") { AdjDTApplied = Convert.ToDateTime(dr["AdjDTApplied"].ToString()); }
                        if (dr["AdjAmount"].ToString() != "") { AdjAmount = Convert.ToDouble(dr["AdjAmount"].ToString()); }
                        if (dr["AdjRONumber"].ToString() != "") { AdjRONumber = dr["AdjRONumber"].ToString(); }
                        if (dr["AdjRefNumber"].ToString() != "") { AdjRefNumber = dr["AdjRefNumber"].ToString(); }
                        if (dr["AdjPurchFrom"].ToString() != "") { AdjPurchFrom = dr["AdjPurchFrom"].ToString(); }
                }
            }
            else
            {
                ErrorReturn = clsData.ErrorReturn;
            }
            clsData = null;
        }

        public void SelectAllAdjustments()
        {
            // This query filters on lAcctId, not on the adjustment key, and renames the columns to
            // display headers.
            string sSQL = sSQLSelectAllAdjustments;
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = sSQL;
            clsData.FillDataTableVistaDB();

            if (clsData.ErrorReturn == "")
            {
                // Only DataOut is filled; the single-row properties are left untouched.
                dtDataOut = clsData.DataOut;
            }
            else
            {
                ErrorReturn = clsData.ErrorReturn;
            }
            clsData = null;
        }

        //  Main Table Update Method
        public void UpdateAdjustment()
        {
            // Every column is rewritten from the current fields, so load or set all of them first.
            // A fresh object would write an empty AdjDesc and the construction time over the
            // stored values.
            string sSQL = sSQLUpdateAdjustment;
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = sSQL;
            // Success can only be seen as ErrorReturn staying as it was.
            clsData.UpdateDataVistaDB();
            if (clsData.ErrorReturn != "") { ErrorReturn = clsData.ErrorReturn; }
            clsData = null;
        }

        /// <summary>
        /// Insert and update use the string fields directly, so they throw if any
        /// text property was set to null.
        /// </summary>
        public void InsertAdjustment()
        {
            // AcctAdjID is not in the column list, so the database supplies the new key.
            string sSQL = sSQLInsertAdjustment;
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            DataRow dr = null;
            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = sSQL;
            clsData.InsertDataVistaDB();
            if (clsData.ErrorReturn != "")
            {
                ErrorReturn = clsData.ErrorReturn;
            }
            else
            {
                // The new key is read from the last row's first column of the returned table. If
                // that table is empty, lAcctAdjID keeps its old value.
                dtDataOut = clsData.DataOut;
                if (dtDataOut.Rows.Count != 0)
                {
                    dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    lAcctAdjID = Convert.ToInt64(dr[0].ToString());
                }
            }
            clsData = null;
        }

        public void DeleteAdjustment()
        {
            string sSQL = sSQLDeleteAdjustment;
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = sSQL;
            // Delete runs through the same csData call as update and removes the rows whose key is
            // lAcctAdjID.
            clsData.UpdateDataVistaDB();
            if (clsData.ErrorReturn != "") { ErrorReturn = clsData.ErrorReturn; }
            clsData = null;
        }

        //		*******************   Private Methods  *************************************
        // Methods specific to this class only - not used in any other object
        //		**************************************************************************
        #region Private Methods

        //		Main Table SQL Methods
        private string sSQLSelectAdjustment
        {
            get
            {
                string sSQL = "";
                sSQL += "SELECT ";
                sSQL += "AcctAdjID ";
                sSQL += ", AcctID ";
                sSQL += ", AdjDesc ";
                sSQL += ", AdjDTApplied ";
                sSQL += ", AdjAmount ";
                sSQL += ", AdjRONumber ";
                sSQL += ", AdjRefNumber ";
                sSQL += ", AdjPurchFrom ";
                sSQL += "FROM tblAcctAdjustments ";
                // The long key is appended as plain digits with no quoting.
                sSQL += "Where AcctAdjID = " + lAcctAdjID.ToString();
                return sSQL;
            }
        }

        private string sSQLSelectAllAdjustments
        {
            get
            {
                string sSQL = "";
                sSQL += "SELECT ";
                sSQL += "AcctAdjID ";
                // The bracketed aliases let the column headers contain spaces.
                sSQL += ", AdjDesc as [Description]";
                sSQL += ", AdjDTApplied as [Date Applied]";
                sSQL += ", AdjAmount as [Amount]";
                sSQL += ", AdjRONumber as [RO Number]";
                sSQL += ", AdjRefNumber as [Reference Number]";
                sSQL += ", AdjPurchFrom as [Purchased From]";
                sSQL += "FROM tblAcctAdjustments ";
                sSQL += "Where AcctID = " + lAcctId.ToString();
                return sSQL;
            }
        }

        private string sSQLUpdateAdjustment
        {
            get
            {
                string sSQL = "";
                sSQL += "Update tblAcctAdjustments ";
                sSQL += "Set ";
                sSQL += "AcctID = " + lAcctId.ToString() + " ";
                // Doubling apostrophes keeps the text inside the literal, so O'Brien becomes
                // 'O''Brien'.
                sSQL += ", AdjDesc = '" + sAdjDesc.Replace("'", "''") + "' ";
                // The date goes in as an invariant yyyy-MM-dd HH:mm:ss string literal.
                sSQL += ", AdjDTApplied = '" + dAdjDTApplied.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "' ";
                // Amount is written with the invariant culture so the decimal separator is always
                // a period.
                sSQL += ", AdjAmount = " + dAdjAmount.ToString(System.Globalization.CultureInfo.InvariantCulture);
                sSQL += ", AdjRONumber = '" + sAdjRONumber.Replace("'", "''") + "' ";
                sSQL += ", AdjRefNumber = '" + sAdjRefNumber.Replace("'", "''") + "' ";
                sSQL += ", AdjPurchFrom = '" + sAdjPurchFrom.Replace("'", "''") + "' ";
                // Only the key is in the WHERE clause, so every column of that one row is
                // replaced.
                sSQL += "Where AcctAdjID = " + lAcctAdjID.ToString() + " ";
                return sSQL;
            }
        }

        private string sSQLInsertAdjustment
        {
            get
            {
                string sSQL = "";
                sSQL += "Insert Into tblAcctAdjustments ";
                sSQL += "(AcctID ";
                sSQL += ", AdjDesc ";
                sSQL += ", AdjDTApplied ";
                sSQL += ", AdjAmount  ";
                sSQL += ", AdjRONumber ";
                sSQL += ", AdjRefNumber ";
                sSQL += ", AdjPurchFrom ";
                sSQL += ") Values (";
                // The values follow the same order as the column list above, so the two lists must
                // change together.
                sSQL += " '" + lAcctId.ToString() + "' ";
                sSQL += ", '" + sAdjDesc.Replace("'", "''") + "' ";
                sSQL += ", '" + dAdjDTApplied.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "' ";
                // The amount is an unquoted numeric literal, for example 1234.5.
                sSQL += ", " + dAdjAmount.ToString(System.Globalization.CultureInfo.InvariantCulture);
                sSQL += ", '" + sAdjRONumber.Replace("'", "''") + "' ";
                sSQL += ", '" + sAdjRefNumber.Replace("'", "''") + "' ";
                sSQL += ", '" + sAdjPurchFrom.Replace("'", "''") + "') ";
                return sSQL;
            }
        }

        private string sSQLDeleteAdjustment
        {
            get
            {
                string sSQL = "";
                sSQL += "Delete ";
                sSQL += "FROM tblAcctAdjustments ";
                sSQL += "Where AcctAdjID = " + lAcctAdjID.ToString();
                return sSQL;
            }
        }
        #endregion Private Methods

        //		*******************   Public Properties  *************************************
        //		Methods that can be used by other classes that inherit this class
        //		And may be used by other objects if the object is declared
        //		*******************************************************************
        #region Public Methods
        public double GetTotalAdj
        {
            get
            {
                double dReturn = 0.00;
                // SUM over an account with no rows yields NULL. That reads as "" below and leaves
                // the result at 0, while rows of 12.50 and -2.50 give 10.
                string sSQL = "Select Sum(AdjAmount) From tblAcctAdjustments Where AcctID = " + lAcctId.ToString();
                csGlobal clsGlobal = new csGlobal();
                PrilaNia.csData clsData = new PrilaNia.csData();
                DataRow dr = null;
                clsData.ConnVistaDB = clsGlobal.Conn;
                clsData.SQL = sSQL;
                clsData.FillDataTableVistaDB();

                // An error or an empty result returns 0; an error also sets ErrorReturn.
                if (clsData.ErrorReturn == "" && clsData.DataOut.Rows.Count != 0)
                {
                    dr = clsData.DataOut.Rows[0];
                    // The ToString check skips the NULL sum that an account with no adjustments
                    // produces.
                    if (dr[0].ToString() != "") { dReturn = Convert.ToDouble(dr[0].ToString()); }
                }
                // The message is copied here, but the getter still returns 0.
                if (clsData.ErrorReturn != "") { ErrorReturn = clsData.ErrorReturn; }
                return dReturn;
            }
        }
        #endregion Public Methods
    }
}
