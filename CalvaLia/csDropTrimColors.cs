/*
 * Maps one row of tblDropTrimColors to TrimColorID and TrimColorDesc and runs select, insert,
 * update and delete against it. Each action builds its statement from an SQL property reading the
 * current fields, and runs it through a new csData using csGlobal's connection string. Failure is
 * reported only through ErrorReturn. The SQL properties are public, so a caller can read the
 * statement text without running it.
 */
using System;
using System.Data;

namespace CalvaLia
{
    public class csDropTrimColors
    {
        /// <summary>
        /// Set only when a csData call fails and never cleared by this class.
        /// </summary>
        string sErrorReturn = "";
        System.Data.DataTable dtDataOut;
        /// <summary>
        /// Select, update and delete match on this key, and a successful insert replaces it with
        /// the new key.
        /// </summary>
        long lTrimColorID;
        string sTrimColorDesc = "";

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
        public long TrimColorID
        {
            get { return lTrimColorID; }
            set { lTrimColorID = value; }
        }

        public string TrimColorDesc
        {
            get { return sTrimColorDesc; }
            set { sTrimColorDesc = value; }
        }

        //------------------------------------------------------------------
        //  Main Table SQL Methods
        //------------------------------------------------------------------
        public string ReturnSelectDropTrimColorsSQL
        {
            get
            {
                string sSQL = "";
                sSQL += "SELECT ";
                sSQL += "TrimColorID ";
                sSQL += ",TrimColorDesc ";
                sSQL += "FROM tblDropTrimColors ";
                // The long key is appended as plain digits.
                sSQL += "WHERE TrimColorID = " + lTrimColorID;
                return sSQL;
            }
        }

        public string ReturnUpdateDropTrimColorsSQL
        {
            get
            {
                string sSQL = "";
                sSQL += "Update ";
                sSQL += "tblDropTrimColors ";
                sSQL += "Set ";
                // A null description becomes empty, and apostrophes are doubled, so Bob's becomes
                // 'Bob''s'.
                sSQL += "TrimColorDesc = '" + (sTrimColorDesc ?? "").Replace("'", "''") + "' ";
                sSQL += " WHERE TrimColorID = " + lTrimColorID;
                return sSQL;
            }
        }

        public string ReturnInsertDropTrimColorsSQL
        {
            get
            {
                string sSQL = "";
                sSQL += "Insert Into ";
                sSQL += "tblDropTrimColors ";
                sSQL += "( ";
                // Only the description is inserted, and the database assigns TrimColorID.
                sSQL += "TrimColorDesc ";
                sSQL += ")  ";
                sSQL += "Values ";
                sSQL += "( ";
                sSQL += "'" + (sTrimColorDesc ?? "").Replace("'", "''") + "'";
                sSQL += ") ";
                return sSQL;
            }
        }

        public string ReturnDeleteDropTrimColorsSQL
        {
            get
            {
                string sSQL = "";
                sSQL += "Delete ";
                sSQL += "FROM tblDropTrimColors ";
                sSQL += "WHERE TrimColorID = " + lTrimColorID;
                return sSQL;
            }
        }

        //------------------------------------------------------------------
        //  Main Table Select/Update/Insert/Delete Methods
        //------------------------------------------------------------------
        public void SelectDropTrimColors()
        {
            // A failed select leaves the properties and DataOut unchanged and sets ErrorReturn.
            string sSQL = ReturnSelectDropTrimColorsSQL;
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            DataRow dr = null;
            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = sSQL;
            clsData.FillDataTableVistaDB();
            if (clsData.ErrorReturn == "")
            {
                dtDataOut = clsData.DataOut;
                // When no row matches, the properties keep their values while DataOut holds the
                // empty table.
                if (dtDataOut.Rows.Count != 0)
                {
                    dr = dtDataOut.Rows[0];
                    // A NULL column gives "" and is skipped, so the earlier value survives.
                    if (dr["TrimColorID"].ToString() != "") { TrimColorID = Convert.ToInt64(dr["TrimColorID"].ToString()); }
                    if (dr["TrimColorDesc"].ToString() != "") { TrimColorDesc = dr["TrimColorDesc"].ToString(); }
                }
            }
            else
            {
                ErrorReturn = clsData.ErrorReturn;
            }
            clsData = null;
        }

        public void UpdateDropTrimColors()
        {
            // The description is written from the current field, so set or load it before
            // updating.
            string sSQL = ReturnUpdateDropTrimColorsSQL;
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = sSQL;
            clsData.UpdateDataVistaDB();
            if (clsData.ErrorReturn != "") { ErrorReturn = clsData.ErrorReturn; }
            clsData = null;
        }

        public void InsertDropTrimColors()
        {
            string sSQL = ReturnInsertDropTrimColorsSQL;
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
                // The first column of the last returned row becomes the new key; an empty table
                // leaves lTrimColorID as it was.
                dtDataOut = clsData.DataOut;
                if (dtDataOut.Rows.Count != 0)
                {
                    dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    lTrimColorID = Convert.ToInt64(dr[0].ToString());
                }
            }
            clsData = null;
        }

        public void DeleteDropTrimColors()
        {
            string sSQL = ReturnDeleteDropTrimColorsSQL;
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = sSQL;
            // Delete uses the same csData call as update.
            clsData.UpdateDataVistaDB();
            if (clsData.ErrorReturn != "") { ErrorReturn = clsData.ErrorReturn; }
            clsData = null;
        }
    }
}
