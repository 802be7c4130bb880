/*
 * Reads, rewrites, adds and removes one row of tblDropRepairItems, which has a numeric
 * RepairItemID and a text description. Each public method takes its statement from the matching
 * Return...SQL property at the moment of the call, so RepairItemID, and RepairItemDesc for writes,
 * must be set first. The statement goes to a new csData whose ConnVistaDB comes from a new
 * csGlobal. Select and insert read their results back from that object's DataOut. Any error text
 * it reports is copied into ErrorReturn. Between calls, the only state kept is the instance's own
 * fields.
 */
using System;
using System.Data;
using PrilaNia;
namespace CalvaLia
{
    /// <summary>
    /// One repair item lookup row, with the same Select, Update, Insert and Delete pattern as the
    /// dealer class: set RepairItemID first, then read the properties and ErrorReturn.
    /// </summary>
    public class csDropRepairItems
    {
        /// <summary>
        /// This is only ever assigned when csData reports an error, and no method here clears it. A
        /// failure therefore stays visible through later successful calls on the same instance.
        /// </summary>
        private string sErrorReturn = "";
        /// <summary>
        /// Starts as an empty string, so an insert made before the description is set writes ''
        /// into the column rather than NULL.
        /// </summary>
        private string sRepairItemDesc = "";
        /// <summary>
        /// Null until a select or insert succeeds. After that, it holds the table from the most
        /// recent of those calls.
        /// </summary>
        private DataTable dtDataOut;
        private long lRepairItemID;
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
        public long RepairItemID
        {
            get
            {
                return lRepairItemID;
            }
            set
            {
                lRepairItemID = value;
            }
        }
        public string RepairItemDesc
        {
            get
            {
                return sRepairItemDesc;
            }
            set
            {
                sRepairItemDesc = value;
            }
        }
        /// <summary>
        /// Doubles single quotes so the description stays a single SQL literal. A null description
        /// is stored as an empty string.
        /// </summary>
        private static string SqlText(string sValue)
        {
            if (sValue == null)
            {
                return "";
            }
            // For example, Bob's becomes Bob''s. Inside the quoted literal the database reads that
            // back as Bob's.
            return sValue.Replace("'", "''");
        }
        public string ReturnSelectDropRepairItemsSQL
        {
            get
            {
                string sSql = "";
                sSql = sSql + "SELECT ";
                sSql = sSql + "RepairItemID ";
                sSql = sSql + ",RepairItemDesc ";
                sSql = sSql + "FROM tblDropRepairItems ";
                // RepairItemID defaults to 0, so calling this before setting the ID selects item
                // 0.
                sSql = sSql + "WHERE RepairItemID = " + lRepairItemID;
                return sSql;
            }

        }
        public string ReturnUpdateDropRepairItemsSQL
        {
            get
            {
                string sSql = "";
                sSql = sSql + "Update ";
                sSql = sSql + "tblDropRepairItems ";
                sSql = sSql + "Set ";
                // With RepairItemDesc set to Left arm and RepairItemID set to 7, this builds
                // Update tblDropRepairItems Set RepairItemDesc = 'Left arm'  WHERE RepairItemID =
                // 7. The doubled space before WHERE has no effect on the SQL.
                sSql = sSql + "RepairItemDesc = '" + SqlText(sRepairItemDesc) + "' ";
                sSql = sSql + " WHERE RepairItemID = " + lRepairItemID;
                return sSql;
            }

        }
        public string ReturnInsertDropRepairItemsSQL
        {
            get
            {
                string sSql = "";
                sSql = sSql + "Insert Into ";
                sSql = sSql + "tblDropRepairItems ";
                sSql = sSql + "( ";
                // Only the description is inserted; RepairItemID is read back from the data
                // layer's result in InsertDropRepairItems.
                sSql = sSql + "RepairItemDesc ";
                sSql = sSql + ")  ";
                sSql = sSql + "Values ";
                sSql = sSql + "( ";
                sSql = sSql + " '" + SqlText(sRepairItemDesc) + "' ";
                sSql = sSql + ") ";
                return sSql;
            }

        }
        public string ReturnDeleteDropRepairItemsSQL
        {
            get
            {
                string sSql = "";
                sSql = sSql + "Delete ";
                sSql = sSql + "FROM tblDropRepairItems ";
                // While RepairItemID still holds its default of 0, this targets row 0, so set the
                // ID before calling DeleteDropRepairItems.
                sSql = sSql + "WHERE RepairItemID = " + lRepairItemID;
                return sSql;
            }

        }
        public void SelectDropRepairItems()
        {
            string sSql = ReturnSelectDropRepairItemsSQL;
            csGlobal myGlobal = new csGlobal();
            csData myData = new csData();
            DataRow dtRow = null;
            myData.ConnVistaDB = myGlobal.Conn;
            myData.SQL = sSql;
            // Success is judged only by csData's ErrorReturn being empty. On failure, DataOut and
            // both properties keep their earlier values.
            myData.FillDataTableVistaDB();
            if (myData.ErrorReturn == "")
            {
                dtDataOut = myData.DataOut;
                if (dtDataOut.Rows.Count != 0)
                {
                    dtRow = dtDataOut.Rows[0];
                    // Both columns are read by name, so these names must match the SELECT column
                    // list. Convert.ToInt64 throws on text that is not a whole number, and nothing
                    // here catches it.
                    if (dtRow["RepairItemID"].ToString() != "")
                    {
                        this.RepairItemID = System.Convert.ToInt64(dtRow["RepairItemID"].ToString());
                    }
                    // An empty description in the row leaves the previous RepairItemDesc unchanged
                    // rather than clearing it.
                    if (dtRow["RepairItemDesc"].ToString() != "")
                    {
                        this.RepairItemDesc = dtRow["RepairItemDesc"].ToString();
                    }
                }
            }
            else
            {
                ErrorReturn = myData.ErrorReturn;
            }
            myData = null;
        }
        public void UpdateDropRepairItems()
        {
            string sSql = ReturnUpdateDropRepairItemsSQL;
            csGlobal myGlobal = new csGlobal();
            csData myData = new csData();
            myData.ConnVistaDB = myGlobal.Conn;
            myData.SQL = sSql;
            // No affected-row count is read, so an update whose RepairItemID matches no row leaves
            // ErrorReturn untouched.
            myData.UpdateDataVistaDB();
            if (myData.ErrorReturn != "")
            {
                ErrorReturn = myData.ErrorReturn;
            }
            myData = null;
        }
        public void InsertDropRepairItems()
        {
            string sSql = ReturnInsertDropRepairItemsSQL;
            csGlobal myGlobal = new csGlobal();
            csData myData = new csData();
            DataRow dtRow = null;
            myData.ConnVistaDB = myGlobal.Conn;
            myData.SQL = sSql;
            // Unlike the update and delete paths, insert reads DataOut after the call, so the new
            // key depends on what InsertDataVistaDB returns.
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
                    // The new ID is taken from column 0 of the last returned row. If no rows come
                    // back, RepairItemID is left unchanged.
                    dtRow = dtDataOut.Rows[(dtDataOut.Rows.Count) - 1];
                    this.RepairItemID = System.Convert.ToInt64(dtRow[0].ToString());
                }
            }
            myData = null;
        }
        public void DeleteDropRepairItems()
        {
            string sSql = ReturnDeleteDropRepairItemsSQL;
            csGlobal myGlobal = new csGlobal();
            csData myData = new csData();
            myData.ConnVistaDB = myGlobal.Conn;
            myData.SQL = sSql;
            // The DELETE runs through UpdateDataVistaDB, the same call the update path uses.
            myData.UpdateDataVistaDB();
            if (myData.ErrorReturn != "")
            {
                ErrorReturn = myData.ErrorReturn;
            }
            myData = null;
        }
    }
}
