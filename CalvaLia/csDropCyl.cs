/*
 * Maps one row of tblDropCyl, keyed by CylID with a numeric CylDesc, onto an object. The two
 * fields feed the Return...SQL properties, which build SQL text. The four operation methods each
 * run that text through a fresh csData on the connection from csGlobal.Conn. Callers set CylID,
 * plus CylDesc for insert or update, before calling. Failures are not thrown but copied into
 * ErrorReturn.
 */
using System;
using System.Data;
using PrilaNia;
namespace CalvaLia
{
    public class csDropCyl
    {
        /// <summary>
        /// Empty means no error. The methods only write here on failure, so a message from an
        /// earlier call stays after a later success.
        /// </summary>
        private string sErrorReturn = "";
        /// <summary>
        /// Replaced by Select on success and by Insert on success, with whatever table csData
        /// returns.
        /// </summary>
        private DataTable dtDataOut;
        private long lCylID;
        private long lCylDesc;
        public DataTable DataOut
        {
            get
            {
                return dtDataOut;
            }
            set
            {
                dtDataOut = value; 
            }
        }
        public string ErrorReturn
        {
            get
            {
                return sErrorReturn;
            }
            set
            {
                sErrorReturn = value;
            }
        }
        public long CylID
        {
            get
            {
                return lCylID;
            }
            set
            {
                lCylID = value;
            }
        }
        public long CylDesc
        {
            get
            {
                return lCylDesc;
            }
            set
            {
                lCylDesc = value;
            }
        }
        public string ReturnSelectDropCylSQL
        {
            get
            {
                string sSql = "";
                sSql = sSql + "SELECT ";
                sSql = sSql + "CylID ";
                sSql = sSql + ",CylDesc ";
                sSql = sSql + "FROM tblDropCyl ";
                // Both values are longs and are appended as plain digits, e.g. CylID 5 gives
                // "SELECT CylID ,CylDesc FROM tblDropCyl WHERE CylID = 5".
                sSql = sSql + "WHERE CylID = " + lCylID;
                return sSql;
            }

        }
        public string ReturnUpdateDropCylSQL
        {
            get
            {
                string sSql = "";
                sSql = sSql + "Update ";
                sSql = sSql + "tblDropCyl ";
                sSql = sSql + "Set ";
                sSql = sSql + "CylDesc = " + lCylDesc;
                // The leading space keeps WHERE apart from the number, e.g. CylDesc 12 and CylID 5
                // give "Set CylDesc = 12 WHERE CylID = 5".
                sSql = sSql + " WHERE CylID = " + lCylID;
                return sSql;
            }

        }
        public string ReturnInsertDropCylSQL
        {
            get
            {
                string sSql = "";
                sSql = sSql + "Insert Into ";
                sSql = sSql + "tblDropCyl ";
                sSql = sSql + "( ";
                // CylID is left out of the column list; InsertDropCyl reads the new key back from
                // csData afterwards.
                sSql = sSql + "CylDesc ";
                sSql = sSql + ")  ";
                sSql = sSql + "Values ";
                sSql = sSql + "( ";
                sSql = sSql + lCylDesc;
                sSql = sSql + ") ";
                return sSql;
            }

        }
        public string ReturnDeleteDropCylSQL
        {
            get
            {
                string sSql = "";
                sSql = sSql + "Delete ";
                sSql = sSql + "FROM tblDropCyl ";
                sSql = sSql + "WHERE CylID = " + lCylID;
                return sSql;
            }

        }
        /// <summary>
        /// Only the first result row is read. If no row matches, CylID and CylDesc keep the values
        /// they had.
        /// </summary>
        public void SelectDropCyl()
        {
            string sSql = ReturnSelectDropCylSQL;
            csGlobal myGlobal = new csGlobal();
            csData myData = new csData();
            DataRow dtRow = null;
            myData.ConnVistaDB = myGlobal.Conn;
            myData.SQL = sSql;
            myData.FillDataTableVistaDB();
            if (myData.ErrorReturn == "")
            {
                dtDataOut = myData.DataOut;
                if (dtDataOut.Rows.Count != 0)
                {
                    dtRow = dtDataOut.Rows[0];
                    // A cell whose text is empty leaves the matching property unchanged instead of
                    // failing in Convert.ToInt64.
                    if (dtRow["CylID"].ToString() != "")
                    {
                        this.CylID = System.Convert.ToInt64(dtRow["CylID"].ToString());
                    }
                    if (dtRow["CylDesc"].ToString() != "")
                    {
                        this.CylDesc = System.Convert.ToInt64(dtRow["CylDesc"].ToString());
                    }
                }
            }
            else
            {
                ErrorReturn = myData.ErrorReturn;
            }
            myData = null;
        }
        /// <summary>
        /// Writes the current CylDesc to the row whose key is the current CylID.
        /// </summary>
        public void UpdateDropCyl()
        {
            string sSql = ReturnUpdateDropCylSQL;
            csGlobal myGlobal = new csGlobal();
            csData myData = new csData();
            myData.ConnVistaDB = myGlobal.Conn;
            myData.SQL = sSql;
            myData.UpdateDataVistaDB();
            if (myData.ErrorReturn != "")
            {
                ErrorReturn = myData.ErrorReturn;
            }
            myData = null;
        }
        public void InsertDropCyl()
        {
            string sSql = ReturnInsertDropCylSQL;
            csGlobal myGlobal = new csGlobal();
            csData myData = new csData();
            DataRow dtRow = null;
            myData.ConnVistaDB = myGlobal.Conn;
            myData.SQL = sSql;
            // If csData reports no error, its DataOut is expected to hold the new key.
            myData.InsertDataVistaDB();
            if (myData.ErrorReturn != "")
            {
                ErrorReturn = myData.ErrorReturn;
            }
            else
            {
                dtDataOut = myData.DataOut;
                if (dtDataOut.Rows.Count != 0)
                {
                    // Takes the last row csData returned and converts its first column to the new
                    // CylID. With no rows, CylID keeps its old value.
                    dtRow = dtDataOut.Rows[(dtDataOut.Rows.Count) - 1];
                    this.CylID = System.Convert.ToInt64(dtRow[0].ToString());
                }
            }
            myData = null;
        }
        public void DeleteDropCyl()
        {
            string sSql = ReturnDeleteDropCylSQL;
            csGlobal myGlobal = new csGlobal();
            csData myData = new csData();
            myData.ConnVistaDB = myGlobal.Conn;
            myData.SQL = sSql;
            // Delete goes through the same UpdateDataVistaDB path as Update, with only the SQL
            // text differing.
            myData.UpdateDataVistaDB();
            if (myData.ErrorReturn != "")
            {
                ErrorReturn = myData.ErrorReturn;
            }
            myData = null;
        }
    }
}
