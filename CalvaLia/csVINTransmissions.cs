/*
 * Holds one row of tblVINTransmissions, keyed by TransCode and carrying LWTrans, and reads,
 * updates, inserts or deletes it through PrilaNia.csData. Callers set TransCode and/or LWTrans
 * first. Each data method reads the matching Return...SQL property, which builds its statement
 * from the current field values at that moment. It then hands that statement, cGlobal.Conn and the
 * database name to a new csData and calls one of its run methods. Results come back through
 * DataOut and, after a select or insert, through the TransCode field. The methods return nothing
 * and report a failure by copying csData's ErrorReturn text.
 */
using System;
using System.Data;

namespace CalvaLia
{
    public class csVINTransmissions
    {
        #region Class Members

        /// <summary>
        /// Written only when csData reports an error and never cleared, so an error from an earlier
        /// call on the same instance stays until the caller resets ErrorReturn.
        /// </summary>
        string sErrorReturn = "";
        string sTransCode = "";
        string sLWTrans = "";
        
        #endregion

        #region Class Properties
        
        public DataTable DataOut
        {
            get { return dtDataOut; }
            set { dtDataOut = value; }
        }

        /// <summary>
        /// Null until a select, or an insert without an error, assigns csData's table.
        /// </summary>
        DataTable dtDataOut;

        public string ErrorReturn
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }
              

        public string TransCode
        {
            get { return sTransCode; }
            set { sTransCode = value; }
        }        


        public string LWTrans
        {
            get { return sLWTrans; }
            set { sLWTrans = value; }
        }                


        /// <summary>
        /// Each of these getters rebuilds its text from the fields on every read, so setting
        /// TransCode or LWTrans changes the SQL the next data method runs.
        /// </summary>
        public string ReturnSelectVINTransmissionsSQL
        {
            get
            {
                string sSQL = "";
                
                sSQL = sSQL + "SELECT ";
                sSQL = sSQL + "TransCode ";
                sSQL = sSQL + ",LWTrans ";
                sSQL = sSQL + "FROM tblVINTransmissions ";
                sSQL = sSQL + "WHERE TransCode = '" + EscapeSql(sTransCode) + "'";
                
                return sSQL;
            }
        }


        public string ReturnUpdateVINTransmissionsSQL
        {
            get
            {
                string sSQL = "";
                
                sSQL = sSQL + "Update ";
                sSQL = sSQL + "tblVINTransmissions ";
                sSQL = sSQL + "Set ";
                sSQL = sSQL + "LWTrans = '" + EscapeSql(sLWTrans) + "'";
                sSQL = sSQL + " WHERE TransCode = '" + EscapeSql(sTransCode) + "'";

                return sSQL;
            }
        }


        /// <summary>
        /// Only LWTrans is written. TransCode is not part of the insert and is read back afterwards
        /// in InsertVINTransmissions.
        /// </summary>
        public string ReturnInsertVINTransmissionsSQL
        {
            get
            {
                string sSQL = "";
                                
                sSQL = sSQL + "Insert Into ";
                sSQL = sSQL + "tblVINTransmissions ";
                sSQL = sSQL + "( ";
                sSQL = sSQL + "LWTrans ";                
                sSQL = sSQL + ")  ";
                sSQL = sSQL + "Values ";
                sSQL = sSQL + "( ";
                sSQL = sSQL + "'" + EscapeSql(sLWTrans) + "'";             
                sSQL = sSQL + ") ";

                return sSQL;
            }
        }


        public string ReturnDeleteVINTransmissionsSQL
        {
            get
            {
                string sSQL = "";
                
                sSQL = sSQL + "Delete ";
                sSQL = sSQL + "FROM tblVINTransmissions ";
                sSQL = sSQL + "WHERE TransCode = '" + EscapeSql(sTransCode) + "'";

                return sSQL;
            }
        }
                

        #endregion

        #region Data Methods


        /// <summary>
        /// Loads the row whose TransCode equals the current TransCode into DataOut and copies its
        /// values back into the fields.
        /// </summary>
        public void SelectVINTransmissions()
        {
            //set SQL
            string sSQL = ReturnSelectVINTransmissionsSQL;

            //Set the default database connection string.
            csGlobal cGlobal = new csGlobal();

            //create an instance of the DataAccess class
            PrilaNia.csData cData = new PrilaNia.csData();
                                    
            DataRow drHold = null;                        
                        
            cData.ConnVistaDB = cGlobal.Conn;
            cData.DatabaseName = "DDVins.vdb3";
            cData.SQL = sSQL;
            cData.FillDataTableVistaDB();

            // On a failed read DataOut is left as it was and ErrorReturn is copied, like the
            // other data methods.
            if (cData.ErrorReturn == "")
            {
                dtDataOut = cData.DataOut;

                // With no matching row, DataOut becomes an empty table and both fields keep their
                // values.
                if (dtDataOut.Rows.Count > 0)
                {
                    drHold = dtDataOut.Rows[0];

                    // An empty column value leaves the field unchanged. If LWTrans was "X" and the
                    // row holds "" or DBNull, whose ToString gives "", LWTrans stays "X".
                    if (drHold["TransCode"].ToString() != "")
                        TransCode = drHold["TransCode"].ToString();

                    if (drHold["LWTrans"].ToString() != "")
                        LWTrans = drHold["LWTrans"].ToString();
                }
            }
            else
                ErrorReturn = cData.ErrorReturn;

            cData = null;
        }


        /// <summary>
        /// Sets LWTrans on every row whose TransCode matches. Both values are taken from the fields
        /// as they stand at the call.
        /// </summary>
        public void UpdateVINTransmissions()
        {
            //set sql
            string sSQL = ReturnUpdateVINTransmissionsSQL;

            //Set the default database connection string.
            csGlobal cGlobal = new csGlobal();

            //create an instance of the DataAccess class
            PrilaNia.csData cData = new PrilaNia.csData();

            cData.ConnVistaDB = cGlobal.Conn;
            cData.DatabaseName = "DDVins.vdb3";
            cData.SQL = sSQL;
            cData.UpdateDataVistaDB();

            if (cData.ErrorReturn != "")
                ErrorReturn = cData.ErrorReturn;

            cData = null;
         }


        /// <summary>
        /// On success, TransCode is replaced by a value taken from csData's returned table. On
        /// failure, TransCode and DataOut keep their old values.
        /// </summary>
        public void InsertVINTransmissions()
        {
            //set sql
            string sSQL = ReturnInsertVINTransmissionsSQL;

            //Set the default database connection string.
            csGlobal cGlobal = new csGlobal();

            //create an instance of the DataAccess class
            PrilaNia.csData cData = new PrilaNia.csData();

            //Variables
            DataRow drHold = null;

            cData.ConnVistaDB = cGlobal.Conn;
            cData.DatabaseName = "DDVins.vdb3";
            cData.SQL = sSQL;
            cData.InsertDataVistaDB();

            if (cData.ErrorReturn != "")
                ErrorReturn = cData.ErrorReturn;
            else
            {
                //retrieve new key
                dtDataOut = cData.DataOut;                                        

                if (dtDataOut.Rows.Count > 0)
                {
                    // Takes the first column of the last returned row. If DataOut comes back with
                    // three rows whose first column is 7, 8 and 9, TransCode becomes "9".
                    drHold = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    
                    sTransCode = drHold[0].ToString();
                }
            }

            cData = null;
        }


        /// <summary>
        /// Runs through UpdateDataVistaDB, the same csData call as the update, with the delete
        /// statement as its SQL.
        /// </summary>
        public void DeleteVINTransmissions()
        {
            //set SQL
            string sSQL = ReturnDeleteVINTransmissionsSQL;

            //Set the default database connection string.
            csGlobal cGlobal = new csGlobal();

            //create an instance of the DataAccess class
            PrilaNia.csData cData = new PrilaNia.csData();

            cData.ConnVistaDB = cGlobal.Conn;
            cData.DatabaseName = "DDVins.vdb3";
            cData.SQL = sSQL;
            cData.UpdateDataVistaDB();

            if (cData.ErrorReturn != "")
                ErrorReturn = cData.ErrorReturn;

            cData = null;
        }

        #endregion

        #region Helpers

        /// <summary>
        /// Makes a value fit inside the single-quoted literals these statements build.
        /// </summary>
        private static string EscapeSql(string sValue)
        {
            // A null value becomes "", so the statement compares or stores an empty string.
            if (sValue == null)
                return "";

            // Doubling each quote keeps it part of the literal, so "a'b" is written as 'a''b' and
            // the literal does not end early.
            return sValue.Replace("'", "''");
        }

        #endregion
    }
}
