/*
 * Maps one row of tblDealDefferedDown onto the fields behind the public properties and moves it to
 * and from the database. Each public method gets SQL text from a private property that reads the
 * fields at that moment. It runs that SQL through a new csData object pointed at csGlobal's
 * connection. It then copies the result into DataOut, into the properties, or into DefferedDownID.
 * So the properties each statement reads must be set first: DefferedDownID for select, update and
 * delete, DealID or AcctID for the lists, and every field for insert and update. Data-layer
 * failures arrive as text in ErrorReturn, which these methods set but never clear.
 */
using System;
using PrilaNia;
using System.Data;
using System.Data.SqlClient;
using System.Globalization;

namespace CalvaLia
{
    /// <summary>
    /// One deferred down-payment row in tblDealDefferedDown, tied to a deal and an account.
    /// DefferedDownID is the key for select, update and delete; DealID and AcctID pick rows for the
    /// list queries.
    /// </summary>
    public class csDeferred
    {
        /// <summary>
        /// Holds the table from the latest select or insert that succeeded. Update and delete never
        /// touch it, and a failed call leaves the previous table in place.
        /// </summary>
        private System.Data.DataTable	dtDataOut ;
        /// <summary>
        /// Success is tested as equality with "", so any other text, even whitespace, counts as an
        /// error.
        /// </summary>
        private String					sErrorReturn = "";
        private System.Int64			lDefferedDownID;
        private System.Int64			lDealID;
        private System.Int64			lAcctID;
        /// <summary>
        /// The day count and the amount start at 0, and insert or update writes them as they are
        /// when the caller has not set them.
        /// </summary>
        private System.Int32			iDefInDays;
        private System.Double			dDefAmount;
        /// <summary>
        /// DateTime.Today has a midnight time part, so an insert without a date stores today at
        /// 00:00:00.
        /// </summary>
        private System.DateTime			dtDefDateDue = DateTime.Today;
        /// <summary>
        /// A new schedule row starts with status Open unless the caller sets another.
        /// </summary>
        private System.String			sDefStatus = "Open";


        /// <summary>
        /// A caller may swap the table here, but the next successful select or insert replaces it.
        /// </summary>
        public DataTable DataOut
        {
            set { dtDataOut = value; }
            get { return dtDataOut; }
        }

        public System.String ErrorReturn
        {
            set { sErrorReturn = value; }
            get { return sErrorReturn; }
        }

        public System.Int64 DefferedDownID
        {
            set { lDefferedDownID = value; }
            get { return lDefferedDownID; }
        }

        public System.Int64 DealID
        {
            set { lDealID = value; }
            get { return lDealID; }
        }

        public System.Int64 AcctID
        {
            set { lAcctID = value; }
            get { return lAcctID; }
        }

        public System.Int32 DefInDays
        {
            set { iDefInDays = value; }
            get { return iDefInDays; }
        }

        public System.DateTime DefDateDue
        {
            set { dtDefDateDue = value; }
            get { return dtDefDateDue; }
        }

        public System.Double DefAmount
        {
            set { dDefAmount = value; }
            get { return dDefAmount; }
        }
        public System.String DefStatus
        {
            set { sDefStatus = value; }
            get { return sDefStatus; }
        }

        /// <summary>
        /// Doubles each single quote so the status can sit inside a quoted SQL literal, for example
        /// Past'Due becomes Past''Due. Null becomes "", so a null status is stored as empty text
        /// and not as NULL.
        /// </summary>
        private static string SqlText(string sValue)
        {
            if (sValue == null)
            {
                return "";
            }
            return sValue.Replace("'", "''");
        }

        /// <summary>
        /// Loads the row for DefferedDownID into the properties. Empty columns leave the property
        /// as it was, and with no matching row nothing changes.
        /// </summary>
        public void SelectDeferredDown()
        {
            // The key is read when this line runs, so with DefferedDownID still at its default 0
            // the query looks for a row keyed 0.
            String strSQL = ReturnSelectDealDefferedDownSQL;
            // Each call builds its own csGlobal and csData, so no data-layer object is kept
            // between calls.
            csGlobal objGlobal = new csGlobal();
            csData objData = new csData();
            DataRow dr = null;


            objData.ConnVistaDB = objGlobal.Conn;
            objData.SQL = strSQL;

            objData.FillDataTableVistaDB();

            if (objData.ErrorReturn == "")
            {
                // DataOut is replaced even when the table is empty, so a caller can check
                // DataOut.Rows.Count to tell an unknown ID from a loaded one.
                dtDataOut = objData.DataOut;
                if (dtDataOut.Rows.Count != 0)
                {
                    // Only the first row is read. Any further rows stay in DataOut but never reach
                    // the properties.
                    dr = dtDataOut.Rows[0];
                    // A null column yields "" from ToString and is skipped, so the property keeps
                    // the value it had before the call.
                    if (dr["DefferedDownID"].ToString() != "")
                    {
                        DefferedDownID = Convert.ToInt64(dr["DefferedDownID"].ToString());
                    }
                    if (dr["DealID"].ToString() != "")
                    {
                        DealID = Convert.ToInt64(dr["DealID"].ToString());
                    }
                    if (dr["AcctID"].ToString() != "")
                    {
                        AcctID = Convert.ToInt64(dr["AcctID"].ToString());
                    }
                    if (dr["DefInDays"].ToString() != "")
                    {
                        DefInDays = Convert.ToInt32(dr["DefInDays"].ToString());
                    }
                    if (dr["DefDateDue"].ToString() != "")
                    {
                        // The value goes through text and back, and ToString and
                        // Convert.ToDateTime both use the current culture, so the date order
                        // matches on both sides.
                        DefDateDue = Convert.ToDateTime(dr["DefDateDue"].ToString());
                    }
                    if (dr["DefAmount"].ToString() != "")
                    {
                        DefAmount = Convert.ToDouble(dr["DefAmount"].ToString());
                    }
                    if (dr["DefStatus"].ToString() != "")
                    {
                        DefStatus = dr["DefStatus"].ToString();
                    }

                }
            }
            else
            {
                // On failure neither DataOut nor any property is changed.
                ErrorReturn = objData.ErrorReturn;
            }

            objData = null;
        }

        /// <summary>
        /// Lists the rows for DealID. The columns are renamed with display headings such as [Days
        /// Due], so code reading DataOut here must use those names and not the column names.
        /// </summary>
        public void SelectAllDeferredDownDealID()
        {
            // The list reads DealID when this line runs. It has no ORDER BY, so the rows come back
            // in whatever order the database returns them.
            String strSQL = ReturnSelectDealIDSQL;
            csGlobal objGlobal = new csGlobal();
            csData objData = new csData();

            objData.ConnVistaDB = objGlobal.Conn;
            objData.SQL = strSQL;

            objData.FillDataTableVistaDB();

            if (objData.ErrorReturn == "")
            {
                dtDataOut = objData.DataOut;
            }
            else
            {
                ErrorReturn = objData.ErrorReturn;
            }

            objData = null;
        }

        /// <summary>
        /// Same list as by deal, but filtered by AcctID, with the same display headings.
        /// </summary>
        public void SelectAllDeferredDownAcctID()
        {
            // The list reads AcctID when this line runs and spans every deal on that account,
            // again with no ORDER BY.
            String strSQL = ReturnSelectAcctIDSQL;
            csGlobal objGlobal = new csGlobal();
            csData objData = new csData();

            objData.ConnVistaDB = objGlobal.Conn;
            objData.SQL = strSQL;

            objData.FillDataTableVistaDB();

            if (objData.ErrorReturn == "")
            {
                dtDataOut = objData.DataOut;
            }
            else
            {
                ErrorReturn = objData.ErrorReturn;
            }

            objData = null;
        }
        /// <summary>
        /// Writes all columns, the deal and account links included, so set every property or load
        /// the row first.
        /// </summary>
        public void UpdateDeferredDown()
        {
            // If DefferedDownID matches no row, the statement changes nothing, and this method
            // makes no separate check for that case.
            String strSQL = ReturnUpdateSQL;
            csGlobal objGlobal = new csGlobal();
            csData objData = new csData();

            objData.ConnVistaDB = objGlobal.Conn;
            objData.SQL = strSQL;

            objData.UpdateDataVistaDB();

            // Only a failure is copied, so a success leaves an older message in ErrorReturn.
            if (objData.ErrorReturn != "")
            {
                ErrorReturn = objData.ErrorReturn;
            }

            objData = null;
        }

        public void DeleteDeferredDown()
        {
            String strSQL = ReturnDeleteSQL;
            csGlobal objGlobal = new csGlobal();
            csData objData = new csData();

            objData.ConnVistaDB = objGlobal.Conn;
            objData.SQL = strSQL;

            // The delete runs through the same non-query call as the update.
            objData.UpdateDataVistaDB();

            if (objData.ErrorReturn != "")
            {
                ErrorReturn = objData.ErrorReturn;
            }

            objData = null;
        }

        /// <summary>
        /// Inserts a row. The database assigns the ID, which is read back from the first column of
        /// the last returned row. If no row comes back, DefferedDownID keeps its old value.
        /// </summary>
        public void InsertDeferredDown()
        {
            String strSQL = ReturnInsertSQL;
            csGlobal objGlobal = new csGlobal();
            csData objData = new csData();
            DataRow dr = null;


            objData.ConnVistaDB = objGlobal.Conn;
            objData.SQL = strSQL;

            // The insert uses the data layer's insert call, whose DataOut is read below for the
            // generated key.
            objData.InsertDataVistaDB();

            if (objData.ErrorReturn != "")
            {
                ErrorReturn = objData.ErrorReturn;
            }
            else
            {
                // This DataOut is the insert's result table, not a list of schedule rows, so it
                // replaces any list loaded earlier.
                dtDataOut = objData.DataOut;
                if (dtDataOut.Rows.Count != 0)
                {
                    // For example, a result of one row whose first column holds 57 sets
                    // DefferedDownID to 57. Text that is not a number makes Convert.ToInt64 throw.
                    dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    DefferedDownID      = Convert.ToInt64(dr[0].ToString());
                }
            }

            objData = null;
        }

        private string ReturnSelectDealDefferedDownSQL
        {
            get
            {
                String strSQL;

                strSQL = "";
                strSQL += "SELECT ";
                strSQL += "DefferedDownID ";
                strSQL += ",DealID ";
                strSQL += ",AcctID ";
                strSQL += ",DefInDays ";
                strSQL += ",DefDateDue ";
                strSQL += ",DefAmount ";
                strSQL += ",DefStatus ";
                strSQL += "FROM tblDealDefferedDown ";
                // The long is appended as a bare number, so an ID of 42 gives WHERE DefferedDownID
                // = 42.
                strSQL += "WHERE DefferedDownID = " + lDefferedDownID;

                return strSQL;
            }
        }

        private string ReturnSelectDealIDSQL
        {
            get
            {
                String strSQL;

                strSQL = "";
                strSQL += "SELECT ";
                // DefferedDownID keeps its own name in the list. So a row picked from DataOut can
                // be loaded by setting DefferedDownID and calling SelectDeferredDown.
                strSQL += "DefferedDownID ";
                strSQL += ", DefInDays as [Days Due] ";
                strSQL += ", DefDateDue as [Date Due] ";
                strSQL += ", DefAmount as [Amount Due] ";
                strSQL += ", DefStatus as [Status] ";
                strSQL += "FROM tblDealDefferedDown ";
                strSQL += "Where DealID = " + lDealID + " ";

                return strSQL;
            }
        }

        private string ReturnSelectAcctIDSQL
        {
            get
            {
                String strSQL;

                strSQL = "";
                strSQL += "SELECT ";
                strSQL += "DefferedDownID ";
                strSQL += ", DefInDays as [Days Due] ";
                strSQL += ", DefDateDue as [Date Due] ";
                strSQL += ", DefAmount as [Amount Due] ";
                strSQL += ", DefStatus as [Status] ";
                strSQL += "FROM tblDealDefferedDown ";
                strSQL += "Where AcctID = " + lAcctID + " ";

                return strSQL;
            }
        }

        private string ReturnDeleteSQL
        {
            get
            {
                String strSQL;

                strSQL = "";
                strSQL += "Delete ";
                strSQL += "FROM tblDealDefferedDown ";
                strSQL += "WHERE DefferedDownID = " + lDefferedDownID;

                return strSQL;
            }
        }

        private string ReturnUpdateSQL
        {
            get
            {
                String strSQL;

                strSQL = "";
                strSQL += "Update ";
                strSQL += "tblDealDefferedDown ";
                strSQL += "Set ";
                // Both links are rewritten on every update, so leaving DealID or AcctID at 0
                // stores 0 in that column.
                strSQL += " DealID = " + lDealID;
                strSQL += ", AcctID = " + lAcctID;
                strSQL += ", DefInDays = " + iDefInDays;
                // The due date is written as invariant yyyy-MM-dd HH:mm:ss inside quotes, and the
                // amount with the invariant culture's decimal point.
                strSQL += ", DefDateDue = '" + dtDefDateDue.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                strSQL += ", DefAmount = " + dDefAmount.ToString(CultureInfo.InvariantCulture);
                // The status is escaped by SqlText and quoted, so Paid is written as 'Paid'.
                strSQL += ", DefStatus = '" + SqlText(sDefStatus) + "'";
                // The key appears only in the WHERE clause, so an update can never change
                // DefferedDownID itself.
                strSQL += " WHERE DefferedDownID = " + lDefferedDownID;

                return strSQL;
            }
        }

        private string ReturnInsertSQL
        {
            get
            {
                String strSQL;

                strSQL = "";
                strSQL += "Insert Into ";
                strSQL += "tblDealDefferedDown ";
                strSQL += "( ";
                // DefferedDownID is left out of the column list, so the database supplies it.
                strSQL += "DealID ";
                strSQL += ",AcctID ";
                strSQL += ",DefInDays ";
                strSQL += ",DefDateDue ";
                strSQL += ",DefAmount ";
                strSQL += ",DefStatus ";
                strSQL += ")  ";
                strSQL += "Values ";
                strSQL += "( ";
                // DealID opens the value list with no comma before it; the comma belongs to the
                // next value.
                strSQL += lDealID;
                strSQL += ", " + lAcctID;
                strSQL += ", " + iDefInDays;
                // This uses the same invariant formats as the update. An amount of 1250.5 is
                // written as 1250.5 even where the current culture uses a decimal comma.
                strSQL += ", '" + dtDefDateDue.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
                strSQL += ", " + dDefAmount.ToString(CultureInfo.InvariantCulture);
                strSQL += ", '" + SqlText(sDefStatus) + "' ";
                // There are six columns and six values, and they pair by position, so a new column
                // needs its value at the same position in both lists.
                strSQL += ") ";

                return strSQL;
            }
        }
	}
}
