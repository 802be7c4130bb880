/*
 * Keeps one tblDealCreditLife row in fields and moves it to and from the database by building SQL
 * text from those fields and handing it to PrilaNia.csData over the connection from csGlobal. Each
 * public method reads one private SQL property at call time, so fields must be set first:
 * CreditDisabilityID for select, update and delete, and the other fields for update and insert.
 * Select copies the first returned row into the properties, and insert stores the generated key
 * back in CreditDisabilityID, so a later update or delete targets the new row. Failures show up
 * only as text in ErrorReturn, which no method here ever clears.
 */
using System;
using System.Data;
using System.Globalization;

namespace CalvaLia
{
    /// <summary>
    /// Record class for one row of tblDealCreditLife. CreditDisabilityID selects the row for
    /// Select, Update and Delete and is assigned by the database on insert.
    /// </summary>
    public class csDealCreditLife
    {
        /// <summary>
        /// Empty means no error has been recorded; the methods only overwrite it with the csData
        /// message, so callers should reset it before a call whose result they check.
        /// </summary>
        string sErrorReturn = "";
        /// <summary>
        /// Holds the table from the last successful select or insert and is null before either has
        /// run.
        /// </summary>
        System.Data.DataTable dtDataOut;
        /// <summary>
        /// Starts at 0 until a caller sets it, a select reads it or an insert assigns it.
        /// </summary>
        long lCreditDisabilityID;
        /// <summary>
        /// The text fields start as "", but the setters accept null, which is why the SQL builders
        /// use ?? "".
        /// </summary>
        string sDisCompany = "";
        string sDisType = "";
        /// <summary>
        /// The amounts default to 0, so any amount left unset is written to the database as 0.
        /// </summary>
        double dDisCredit;
        double dDisAmt;
        double dDisPremium;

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

        //  Main Table Get/Let's
        public long CreditDisabilityID
        {
            get { return lCreditDisabilityID; }
            set { lCreditDisabilityID = value; }
        }

        public string DisCompany
        {
            get { return sDisCompany; }
            set { sDisCompany = value; }
        }

        public string DisType
        {
            get { return sDisType; }
            set { sDisType = value; }
        }

        public double DisCredit
        {
            get { return dDisCredit; }
            set { dDisCredit = value; }
        }

        public double DisAmt
        {
            get { return dDisAmt; }
            set { dDisAmt = value; }
        }

        public double DisPremium
        {
            get { return dDisPremium; }
            set { dDisPremium = value; }
        }

        //  Main Table SQL Methods
        private string ReturnSelectDealCreditLife
        {
            get
            {
                string sSQL = "";
                sSQL += "SELECT ";
                sSQL += "CreditDisabilityID ";
                sSQL += ", DisCompany ";
                sSQL += ", DisType ";
                sSQL += ", DisCredit ";
                sSQL += ", DisAmt ";
                sSQL += ", DisPremium ";
                sSQL += "FROM tblDealCreditLife ";
                // The key is a long and is appended unquoted as plain digits.
                sSQL += "Where CreditDisabilityID = " + lCreditDisabilityID;
                return sSQL;
            }
        }

        private string ReturnUpdateDealCreditLife
        {
            get
            {
                string sSQL = "";
                sSQL += "Update ";
                sSQL += "tblDealCreditLife ";
                sSQL += "Set ";
                // CreditDisabilityID is not in the SET list, so an update never changes the key
                // and only picks the row.
                sSQL += " DisCompany  = '" + (DisCompany ?? "").Replace("'", "''") + "' ";
                sSQL += ", DisType = '" + (DisType ?? "").Replace("'", "''") + "' ";
                // The doubles are written with the invariant culture, so 12.5 is always "12.5".
                sSQL += ", DisCredit = " + DisCredit.ToString(CultureInfo.InvariantCulture);
                sSQL += ", DisAmt = " + DisAmt.ToString(CultureInfo.InvariantCulture);
                sSQL += ", DisPremium = " + DisPremium.ToString(CultureInfo.InvariantCulture);
                // The leading space is needed because the DisPremium piece ends with a digit and
                // no space; without it the text would read, for example, 12.5Where.
                sSQL += " Where CreditDisabilityID = " + lCreditDisabilityID;
                return sSQL;
            }
        }

        /// <summary>
        /// CreditDisabilityID is not inserted; InsertDealCreditLife reads the generated value back.
        /// </summary>
        private string ReturnInsertDealCreditLife
        {
            get
            {
                string sSQL = "";
                sSQL += "Insert Into ";
                sSQL += "tblDealCreditLife ";
                sSQL += "( ";
                sSQL += " DisCompany ";
                sSQL += ", DisType ";
                sSQL += ", DisCredit ";
                sSQL += ", DisAmt ";
                sSQL += ", DisPremium ";
                sSQL += " )";
                sSQL += " Values ";
                sSQL += "( ";
                // Quotes are doubled and a null is treated as "", as in the update.
                sSQL += " '" + (DisCompany ?? "").Replace("'", "''") + "' ";
                sSQL += ", '" + (DisType ?? "").Replace("'", "''") + "' ";
                sSQL += ", " + DisCredit.ToString(CultureInfo.InvariantCulture);
                sSQL += ", " + DisAmt.ToString(CultureInfo.InvariantCulture);
                sSQL += ", " + DisPremium.ToString(CultureInfo.InvariantCulture);
                sSQL += " )";
                return sSQL;
            }
        }

        private string ReturnDeleteDealCreditLife
        {
            get
            {
                string sSQL = "";
                sSQL += "Delete ";
                sSQL += "FROM tblDealCreditLife ";
                sSQL += "Where CreditDisabilityID = " + lCreditDisabilityID;
                return sSQL;
            }
        }

        //  Main Table Select/Update/Insert/Delete Methods
        public void SelectDealCreditLife()
        {
            // A failed fill leaves DataOut and all properties unchanged and sets ErrorReturn.
            string sSQL = ReturnSelectDealCreditLife;
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            DataRow dr = null;
            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = sSQL;
            clsData.FillDataTableVistaDB();
            if (clsData.ErrorReturn == "")
            {
                // DataOut is replaced even when the query returns no rows, so callers can check
                // DataOut.Rows.Count to tell whether the key matched.
                dtDataOut = clsData.DataOut;
                if (dtDataOut.Rows.Count != 0)
                {
                    // Only row 0 is read, which fits a WHERE clause on a single key.
                    dr = dtDataOut.Rows[0];
                    // Each column is assigned only when not empty, so NULL columns leave the
                    // previous property value in place.
                    if (dr["CreditDisabilityID"].ToString() != "") { CreditDisabilityID = Convert.ToInt64(dr["CreditDisabilityID"].ToString()); }
                    if (dr["DisCompany"].ToString() != "") { DisCompany = dr["DisCompany"].ToString(); }
                    if (dr["DisType"].ToString() != "") { DisType = dr["DisType"].ToString(); }
                    if (dr["DisCredit"].ToString() != "") { DisCredit = Convert.ToDouble(dr["DisCredit"].ToString()); }
                    if (dr["DisAmt"].ToString() != "") { DisAmt = Convert.ToDouble(dr["DisAmt"].ToString()); }
                    if (dr["DisPremium"].ToString() != "") { DisPremium = Convert.ToDouble(dr["DisPremium"].ToString()); }
                }
            }
            else
            {
                ErrorReturn = clsData.ErrorReturn;
            }
            clsData = null;
        }

        /// <summary>
        /// An error is copied to ErrorReturn but never cleared on success.
        /// </summary>
        public void UpdateDealCreditLife()
        {
            // An update whose key matches no row changes nothing in the table.
            string sSQL = ReturnUpdateDealCreditLife;
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = sSQL;
            clsData.UpdateDataVistaDB();
            if (clsData.ErrorReturn != "") { ErrorReturn = clsData.ErrorReturn; }
            clsData = null;
        }


        public void InsertDealCreditLife()
        {
            string sSQL = ReturnInsertDealCreditLife;
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            DataRow dr = null;
            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = sSQL;
            // Unlike the update and delete calls, InsertDataVistaDB returns rows in DataOut, and
            // the new key is read from them.
            clsData.InsertDataVistaDB();
            if (clsData.ErrorReturn != "")
            {
                ErrorReturn = clsData.ErrorReturn;
            }
            else
            {
                dtDataOut = clsData.DataOut;
                if (dtDataOut.Rows.Count != 0)
                {
                    // The generated ID is read from column 0 of the last returned row; with no
                    // rows it keeps its old value.
                    dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    // Convert.ToInt64 throws if column 0 holds text that is not a whole number.
                    lCreditDisabilityID = Convert.ToInt64(dr[0].ToString());
                }
            }
            clsData = null;
        }

        /// <summary>
        /// The delete is sent through UpdateDataVistaDB since it returns nothing.
        /// </summary>
        public void DeleteDealCreditLife()
        {
            // Only the key is used, so the other fields stay in memory; an InsertDealCreditLife
            // call after this would write them again as a new row with a new key.
            string sSQL = ReturnDeleteDealCreditLife;
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = sSQL;
            clsData.UpdateDataVistaDB();
            if (clsData.ErrorReturn != "") { ErrorReturn = clsData.ErrorReturn; }
            clsData = null;
        }
    }
}
