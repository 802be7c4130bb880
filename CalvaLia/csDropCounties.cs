/*
 * Maps one row of tblDropCounties to the CountyID, CountyName and CountyTaxRate properties and
 * runs select, insert, update and delete against it. Each public method builds its statement from
 * a private SQL property that reads the current fields, and hands it to a new csData with the
 * connection string from csGlobal. Failure is reported only by copying csData's ErrorReturn.
 * Select copies the first matching row back into the properties, and insert reads the new key into
 * CountyID. The tax rate is kept and written as text.
 */
using System;
using System.Data;

namespace CalvaLia
{
    public class csDropCounties
    {
        /// <summary>
        /// Only written on failure and never reset, so clear it before a call if you test it
        /// afterwards.
        /// </summary>
        string sErrorReturn = "";
        System.Data.DataTable dtDataOut;
        /// <summary>
        /// This key is 0 until it is set or until an insert succeeds, and select, update and delete
        /// all filter on it.
        /// </summary>
        long lCountyID;
        string sCountyName = "";
        /// <summary>
        /// It is stored as a quoted string literal, so any text is accepted without a numeric
        /// check.
        /// </summary>
        string sCountyTaxRate = "";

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

        //------------------------------------------------------------------
        //	Main Table Get/Let's
        //------------------------------------------------------------------
        public long CountyID
        {
            get { return lCountyID; }
            set { lCountyID = value; }
        }
        public string CountyName
        {
            get { return sCountyName; }
            set { sCountyName = value; }
        }
        public string CountyTaxRate
        {
            get { return sCountyTaxRate; }
            set { sCountyTaxRate = value; }
        }

        //------------------------------------------------------------------
        //  Main Table SQL Methods
        //------------------------------------------------------------------
        private string ReturnSelectDropCountiesSQL
        {
            get
            {
                string sSQL = "";
                sSQL += "SELECT ";
                sSQL += "CountyID ";
                sSQL += ",CountyName ";
                sSQL += ",CountyTaxRate ";
                sSQL += "FROM tblDropCounties ";
                // The long is concatenated directly and appears as plain digits.
                sSQL += "WHERE CountyID = " + lCountyID;
                return sSQL;
            }
        }

        private string ReturnUpdateDropCountiesSQL
        {
            get
            {
                string sSQL = "";
                sSQL += "Update ";
                sSQL += "tblDropCounties ";
                sSQL += "Set ";
                // The ?? turns a null property into an empty string so Replace cannot throw, and
                // apostrophes are doubled to stay inside the literal.
                sSQL += "CountyName = '" + (sCountyName ?? "").Replace("'", "''") + "' ";
                sSQL += ", CountyTaxRate = '" + (sCountyTaxRate ?? "").Replace("'", "''") + "'";
                // The WHERE clause matches only the key, so with CountyID 0 the statement targets
                // key 0.
                sSQL += " WHERE CountyID = " + lCountyID;
                return sSQL;
            }
        }

        private string ReturnInsertDropCountiesSQL
        {
            get
            {
                string sSQL = "";
                sSQL += "Insert Into ";
                sSQL += "tblDropCounties ";
                // CountyID is left out, and InsertDropCounties reads the key the database assigns
                // back from the returned table.
                sSQL += "( ";
                sSQL += "CountyName ";
                sSQL += ",CountyTaxRate ";
                sSQL += ")  ";
                sSQL += "Values ";
                sSQL += "( ";
                sSQL += " '" + (sCountyName ?? "").Replace("'", "''") + "' ";
                sSQL += ", '" + (sCountyTaxRate ?? "").Replace("'", "''") + "' ";
                sSQL += ") ";
                return sSQL;
            }
        }

        private string ReturnDeleteDropCountiesSQL
        {
            get
            {
                string sSQL = "";
                sSQL += "Delete ";
                sSQL += "FROM tblDropCounties ";
                sSQL += "WHERE CountyID = " + lCountyID;
                return sSQL;
            }
        }

        //------------------------------------------------------------------
        //  Main Table Select/Update/Insert/Delete Methods
        //------------------------------------------------------------------
        public void SelectDropCounties()
        {
            // ErrorReturn is set when the select fails, and a failed read leaves the properties
            // unchanged and DataOut as it was.
            string sSQL = ReturnSelectDropCountiesSQL;
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            DataRow dr = null;
            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = sSQL;
            clsData.FillDataTableVistaDB();
            if (clsData.ErrorReturn == "")
            {
                dtDataOut = clsData.DataOut;
                // With no matching row, the properties keep their earlier values.
                if (dtDataOut.Rows.Count != 0)
                {
                    dr = dtDataOut.Rows[0];
                    // Only non-empty values are copied, so a NULL column leaves the previous
                    // property value.
                    if (dr["CountyID"].ToString() != "") { CountyID = Convert.ToInt64(dr["CountyID"].ToString()); }
                    if (dr["CountyName"].ToString() != "") { CountyName = (dr["CountyName"].ToString()); }
                    if (dr["CountyTaxRate"].ToString() != "") { CountyTaxRate = (dr["CountyTaxRate"].ToString()); }
                }
            }
            else
            {
                ErrorReturn = clsData.ErrorReturn;
            }
            clsData = null;
        }

        public void UpdateDropCounties()
        {
            // Both columns are written from the properties, so load the row or set both properties
            // first.
            string sSQL = ReturnUpdateDropCountiesSQL;
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = sSQL;
            clsData.UpdateDataVistaDB();
            if (clsData.ErrorReturn != "") { ErrorReturn = clsData.ErrorReturn; }
            clsData = null;
        }

        public void InsertDropCounties()
        {
            string sSQL = ReturnInsertDropCountiesSQL;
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
                // The new key is taken from the first column of the last row returned; an empty
                // table leaves lCountyID unchanged.
                dtDataOut = clsData.DataOut;
                if (dtDataOut.Rows.Count != 0)
                {
                    dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    lCountyID = Convert.ToInt64(dr[0].ToString());
                }
            }
            clsData = null;
        }

        public void DeleteDropCounties()
        {
            string sSQL = ReturnDeleteDropCountiesSQL;
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = sSQL;
            // Delete goes through the same csData call as update.
            clsData.UpdateDataVistaDB();
            if (clsData.ErrorReturn != "") { ErrorReturn = clsData.ErrorReturn; }
            clsData = null;
        }
    }
}
