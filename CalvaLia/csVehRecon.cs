/*
 * Stores one reconditioning cost record for a vehicle and moves it to and from tblVehRecon. Each
 * public Select, Insert, Update or Delete method reads one of the SQL text properties, which are
 * rebuilt from the current field values each time they are read. It hands that text, with the
 * connection from csGlobal, to a new PrilaNia.csData helper and then checks the helper's
 * ErrorReturn. The single-row select, update and delete key on ReconID, while the list and total
 * queries key on VehID, so set the matching ID before the call. On success the select and insert
 * methods keep the helper's DataOut table; on failure only ErrorReturn changes.
 */
using System;
using System.Data;

namespace CalvaLia
{
    /// <summary>
    /// Holds one reconditioning cost row for a vehicle, plus the vehicle's total cost. It follows
    /// the same build-SQL-from-fields pattern as csDealAccessories.
    /// </summary>
    public class csVehRecon
    {
        #region Private Vars
        /// <summary>
        /// The last table returned by a select or insert. Update and delete never touch it.
        /// </summary>
        private DataTable dtDataOut;
        /// <summary>
        /// This is the key for the single-row select, update and delete. InsertVehRecon sets it to
        /// the key the database assigns, but only when the insert returns rows.
        /// </summary>
        private long lReconID;
        /// <summary>
        /// Filters the list and total queries and is written by both update and insert.
        /// SelectVehRecon overwrites it from the loaded row.
        /// </summary>
        private long lVehID;
        /// <summary>
        /// Set only when a data call fails and never reset by this class. Clear it before a call if
        /// you need to know whether that call alone failed.
        /// </summary>
        private string sErrorReturn = "";
        private string sReconDesc = "";
        private string sReconSup = "";
        private double dReconCost;
        /// <summary>
        /// Defaults to today, so an insert without an explicit date records the current day at
        /// midnight.
        /// </summary>
        private DateTime dReconDate = DateTime.Today;
        private string sReconInvNum = "";
        private string sReconHowPaid = "";
        private string sReconPayCheck = "";
        /// <summary>
        /// Filled only by SelectVehReconTotal. Neither the update nor the insert SQL writes it.
        /// </summary>
        private double dReconTotal;
        #endregion
        #region Get/Set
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
        public long ReconID
        {
            get { return lReconID; }
            set { lReconID = value; }
        }
        public long VehID
        {
            get { return lVehID; }
            set { lVehID = value; }
        }
        public string ReconDesc
        {
            get { return sReconDesc; }
            set { sReconDesc = value; }
        }
        public string ReconSup
        {
            get { return sReconSup; }
            set { sReconSup = value; }
        }
        public double ReconCost
        {
            get { return dReconCost; }
            set { dReconCost = value; }
        }
        public DateTime ReconDate
        {
            get { return dReconDate; }
            set { dReconDate = value; }
        }
        public string ReconInvNum
        {
            get { return sReconInvNum; }
            set { sReconInvNum = value; }
        }
        public string ReconHowPaid
        {
            get { return sReconHowPaid; }
            set { sReconHowPaid = value; }
        }
        public string ReconPayCheck
        {
            get { return sReconPayCheck; }
            set { sReconPayCheck = value; }
        }
        public double ReconTotal
        {
            get { return dReconTotal; }
            set { dReconTotal = value; }
        }
        public string ReturnSelectTotalVehReconSQL
        {
            get
            {
                string sqlStr = "";
                // With no recon rows for the vehicle, SUM yields a single null row.
                // SelectVehReconTotal then sets ReconTotal to zero.
                sqlStr = "Select sum(ReconCost) as ReconTotal ";
                sqlStr += "From tblVehRecon ";
                // If VehID was never set it is zero, so the sum covers only rows stored with VehID
                // zero.
                sqlStr += "Where VehID = " + lVehID;

                return sqlStr;
            }
        }
        public string ReturnSelectAllVehReconSQL
        {
            //ReconID,ReconDesc, ReconSup, ReconCost, ReconDate, ReconInvNum, ReconHowPaid, ReconPayCheck
            get
            {
                string sqlStr = "";
                sqlStr = "Select ";
                sqlStr += "ReconID ";
                sqlStr += ", ReconDesc as [Description] ";
                // The trailing comma here, together with no leading comma on the next line, still
                // produces a valid list: "[Supplier], ReconCost".
                sqlStr += ", ReconSup as [Supplier], ";
                sqlStr += "ReconCost as [Cost] ";
                sqlStr += ", ReconDate as [Date] ";
                // These three columns keep their own names, unlike the aliased ones above. A
                // caller reading the list table finds them under ReconInvNum, ReconHowPaid and
                // ReconPayCheck.
                sqlStr += ", ReconInvNum ";
                sqlStr += ", ReconHowPaid ";
                sqlStr += ", ReconPayCheck ";
                sqlStr += "From tblVehRecon ";
                sqlStr += "Where VehID = " + lVehID;

                return sqlStr;
            }
        }
        public string ReturnSelectVehReconSQL
        {
            get
            {
                string sqlStr = "";
                sqlStr += "SELECT ";
                sqlStr += "ReconID ";
                sqlStr += ",VehID ";
                sqlStr += ",ReconDesc ";
                sqlStr += ",ReconSup ";
                sqlStr += ",ReconCost ";
                sqlStr += ",ReconDate ";
                sqlStr += ",ReconInvNum ";
                sqlStr += ",ReconHowPaid ";
                sqlStr += ",ReconPayCheck ";
                sqlStr += "FROM tblVehRecon ";
                // Only ReconID filters the row, not VehID. A ReconID that belongs to another
                // vehicle is still loaded, and its VehID replaces the current one.
                sqlStr += "WHERE ReconID = " + lReconID;
                return sqlStr;
            }
        }
        public string ReturnUpdateVehReconSQL
        {
            //ReconID, VehID, ReconDesc, ReconSup, ReconCost, ReconDate, ReconInvNum, ReconHowPaid, ReconPayCheck
            get
            {
                string sqlStr = "";
                sqlStr += "Update ";
                sqlStr += "tblVehRecon ";
                sqlStr += "Set ";
                // VehID is written as a quoted literal here, while the insert writes it unquoted.
                // The database has to convert the text to the column type.
                sqlStr += " VehID = '" + lVehID + "'";
                sqlStr += ", ReconDesc = '" + EscapeSql(sReconDesc) + "'";
                sqlStr += ", ReconSup = '" + EscapeSql(sReconSup) + "'";
                // Invariant formatting keeps the decimal point, so 1234.5 goes in as 1234.5 rather
                // than 1234,5, which the SQL would read as two values.
                sqlStr += ", ReconCost = " + dReconCost.ToString(System.Globalization.CultureInfo.InvariantCulture);
                // The date goes in as invariant yyyy-MM-dd HH:mm:ss text inside quotes, so the
                // culture cannot change the literal.
                sqlStr += ", ReconDate = '" + dReconDate.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "'";
                sqlStr += ", ReconInvNum = '" + EscapeSql(sReconInvNum) + "'";
                sqlStr += ", ReconHowPaid = '" + EscapeSql(sReconHowPaid) + "'";
                sqlStr += ", ReconPayCheck = '" + EscapeSql(sReconPayCheck) + "'";
                // Every listed column is replaced from the current fields. Call SelectVehRecon
                // first, or any field never set is written as its initial value: empty text, zero
                // cost, or today at midnight for ReconDate.
                sqlStr += " WHERE ReconID = " + lReconID;

                return sqlStr;
            }
        }
        public string ReturnInsertVehReconSQL
        {
            //VehID, ReconDesc, ReconSup, ReconCost, ReconDate, ReconInvNum, ReconHowPaid, ReconPayCheck
            get
            {
                string sqlStr = "";
                sqlStr += "Insert Into ";
                sqlStr += "tblVehRecon ";
                sqlStr += "( ";
                sqlStr += "VehID ";
                sqlStr += ",ReconDesc ";
                sqlStr += ",ReconSup ";
                sqlStr += ",ReconCost ";
                sqlStr += ",ReconDate ";
                sqlStr += ",ReconInvNum ";
                sqlStr += ",ReconHowPaid ";
                sqlStr += ",ReconPayCheck ";
                sqlStr += ")  ";
                sqlStr += "Values ";
                sqlStr += "( ";
                // ReconID is omitted so the database assigns it. InsertVehRecon reads it back from
                // the last row of DataOut.
                sqlStr += lVehID;
                sqlStr += ", '" + EscapeSql(sReconDesc) + "' ";
                sqlStr += ", '" + EscapeSql(sReconSup) + "' ";
                sqlStr += ", " + dReconCost.ToString(System.Globalization.CultureInfo.InvariantCulture);
                // Uses the same yyyy-MM-dd HH:mm:ss text as the update, so any time of day in
                // ReconDate is kept. The default of Today stores 00:00:00.
                sqlStr += ", '" + dReconDate.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "' ";
                sqlStr += ", '" + EscapeSql(sReconInvNum) + "' ";
                sqlStr += ", '" + EscapeSql(sReconHowPaid) + "' ";
                sqlStr += ", '" + EscapeSql(sReconPayCheck) + "' ";
                sqlStr += ") ";
                return sqlStr;
            }
        }
        public string ReturnDeleteVehReconSQL
        {
            get
            {
                string sqlStr = "";
                sqlStr += "Delete ";
                sqlStr += "FROM tblVehRecon ";
                // Only ReconID is matched, so with a ReconID still at zero this deletes only a row
                // whose key is zero.
                sqlStr += "WHERE ReconID = " + lReconID;
                return sqlStr;
            }
        }
        #endregion
        /// <summary>
        /// Doubles single quotes so text stays inside its quoted literal, e.g. it's becomes it''s.
        /// A null becomes empty text, so update and insert never write NULL into these columns.
        /// </summary>
        private static string EscapeSql(string value)
        {
            return value == null ? "" : value.Replace("'", "''");
        }
        /// <summary>
        /// Loads the row whose ReconID matches into the fields. If no row matches, the fields keep
        /// their values, but DataOut still becomes the empty result table.
        /// </summary>
        public void SelectVehRecon()
        {
            string sqlStr = ReturnSelectVehReconSQL;
            // A new csGlobal and csData are created on every call, and no helper or connection
            // object is kept between calls in this class.
            csGlobal clsGlobs = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            DataRow dr = null;

            clsData.ConnVistaDB = clsGlobs.Conn;
            clsData.SQL = sqlStr;
            clsData.FillDataTableVistaDB();

            if (clsData.ErrorReturn == "")
            {
                dtDataOut = clsData.DataOut;

                if (dtDataOut.Rows.Count != 0)
                {
                    dr = dtDataOut.Rows[0];

                    // A column whose text is empty, such as a DBNull, leaves its field unchanged.
                    // For strings this also means a stored empty string cannot clear a field that
                    // already holds text from an earlier load.
                    if (dr["ReconID"].ToString() != "") { ReconID = Convert.ToInt64(dr["ReconID"].ToString()); }
                    if (dr["VehID"].ToString() != "") { VehID = Convert.ToInt64(dr["VehID"].ToString()); }
                    if (dr["ReconDesc"].ToString() != "") { ReconDesc = dr["ReconDesc"].ToString(); }
                    if (dr["ReconSup"].ToString() != "") { ReconSup = dr["ReconSup"].ToString(); }
                    if (dr["ReconCost"].ToString() != "") { ReconCost = Convert.ToDouble(dr["ReconCost"].ToString()); }
                    // The date round-trips through its string form, so parsing uses the current
                    // culture and must match how the value was formatted.
                    if (dr["ReconDate"].ToString() != "") { ReconDate = Convert.ToDateTime(dr["ReconDate"].ToString()); }
                    if (dr["ReconInvNum"].ToString() != "") { ReconInvNum = dr["ReconInvNum"].ToString(); }
                    if (dr["ReconHowPaid"].ToString() != "") { ReconHowPaid = dr["ReconHowPaid"].ToString(); }
                    if (dr["ReconPayCheck"].ToString() != "") { ReconPayCheck = dr["ReconPayCheck"].ToString(); }
                }
            }
            else
            {
                this.ErrorReturn = clsData.ErrorReturn;
            }

            // As in csDealAccessories, a select failure here is copied into ErrorReturn.
            // DataOut and the fields stay unchanged.
            clsData = null;
        }
        /// <summary>
        /// Fills DataOut with every recon row for VehID, with display aliases on the description,
        /// supplier, cost and date columns. The fields themselves are not changed.
        /// </summary>
        public void SelectAllVehRecon()
        {
            string sqlStr = ReturnSelectAllVehReconSQL;
            csGlobal clsGlobs = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();

            clsData.ConnVistaDB = clsGlobs.Conn;
            clsData.SQL = sqlStr;
            clsData.FillDataTableVistaDB();

            if (clsData.ErrorReturn == "")
            {
                // On failure DataOut keeps whatever table the last successful call left in it.
                dtDataOut = clsData.DataOut;
            }
            else
            {
                this.ErrorReturn = clsData.ErrorReturn;
            }

            clsData = null;
        }
        /// <summary>
        /// Sums ReconCost for VehID into ReconTotal. For example, costs of 100 and 50.25 give
        /// 150.25. A vehicle with no rows gives a null sum, which sets ReconTotal to 0. On failure
        /// ReconTotal keeps its previous value.
        /// </summary>
        public void SelectVehReconTotal()
        {
            string sqlStr = ReturnSelectTotalVehReconSQL;
            csGlobal clsGlobs = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            DataRow dr = null;

            clsData.ConnVistaDB = clsGlobs.Conn;
            clsData.SQL = sqlStr;
            clsData.FillDataTableVistaDB();

            if (clsData.ErrorReturn == "")
            {
                dtDataOut = clsData.DataOut;

                if (dtDataOut.Rows.Count != 0)
                {
                    dr = dtDataOut.Rows[0];

                    if (dr["ReconTotal"].ToString() != "") { ReconTotal = Convert.ToDouble(dr["ReconTotal"].ToString()); }
                    else { ReconTotal = 0; }
                }
            }
            else
            {
                this.ErrorReturn = clsData.ErrorReturn;
            }

            clsData = null;
        }
        /// <summary>
        /// Runs the UPDATE for the current ReconID through UpdateDataVistaDB. This method does not
        /// itself check how many rows changed, and it leaves the fields and DataOut as they were.
        /// </summary>
        public void UpdateVehRecon()
        {
            string sqlStr = ReturnUpdateVehReconSQL;
            csGlobal clsGlobs = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();

            clsData.ConnVistaDB = clsGlobs.Conn;
            clsData.SQL = sqlStr;
            clsData.UpdateDataVistaDB();

            if (clsData.ErrorReturn != "")
            {
                this.ErrorReturn = clsData.ErrorReturn;
            }

            clsData = null;
        }
        /// <summary>
        /// Inserts a row from the current fields. When the helper returns rows, the first column of
        /// the last row is stored as ReconID. With no rows returned, ReconID keeps its old value,
        /// so a later update or delete would target that earlier key.
        /// </summary>
        public void InsertVehRecon()
        {
            string sqlStr = ReturnInsertVehReconSQL;
            csGlobal clsGlobs = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            DataRow dr = null;

            clsData.ConnVistaDB = clsGlobs.Conn;
            clsData.SQL = sqlStr;
            clsData.InsertDataVistaDB();

            if (clsData.ErrorReturn != "")
            {
                this.ErrorReturn = clsData.ErrorReturn;
            }
            else
            {
                dtDataOut = clsData.DataOut;

                if (dtDataOut.Rows.Count != 0)
                {
                    dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];

                    // The new ID is taken from the first column of the last row returned by the
                    // insert helper.
                    lReconID = Convert.ToInt64(dr[0].ToString());
                }
            }

            clsData = null;
        }
        /// <summary>
        /// Deletes by ReconID through UpdateDataVistaDB, the same helper call used for updates.
        /// Afterwards the fields and DataOut keep their values, so ReconID still holds the removed
        /// key.
        /// </summary>
        public void DeleteVehRecon()
        {
            string sqlStr = ReturnDeleteVehReconSQL;
            csGlobal clsGlobs = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();

            clsData.ConnVistaDB = clsGlobs.Conn;
            clsData.SQL = sqlStr;
            clsData.UpdateDataVistaDB();

            if (clsData.ErrorReturn != "")
            {
                this.ErrorReturn = clsData.ErrorReturn;
            }

            clsData = null;
        }
    }
}
