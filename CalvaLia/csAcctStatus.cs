/*
 * Reads account statuses from tblAcctStatus through the PrilaNia.csData layer, with a connection
 * taken from a new csGlobal on each call. LoadStatus needs AcctStatusID set first and copies the
 * matching row back into the properties. LoadStatusAll only fills DataOut. Both methods share
 * DataOut and ErrorReturn, and ErrorReturn is assigned only on failure and never cleared here.
 */
namespace CalvaLia
{
    using System.Data; 
    /// <summary>
    /// Looks up account statuses by ID. This class only reads; errors are copied to ErrorReturn.
    /// </summary>
    public class csAcctStatus
    {
        #region declarations
        private DataTable dtDataOut;
        private long lAcctStatusID;
		private string sAcctStatus = "";
		private string sErrorReturn = "";
        #endregion
		#region properties
        public long AcctStatusID 
        { 
            get { return lAcctStatusID ; } 
            set { lAcctStatusID = value; } 
        } 
        public string AcctStatus 
        { 
            get { return sAcctStatus ; } 
            set { sAcctStatus = value; } 
        } 
        public DataTable DataOut
        {
            get { return dtDataOut; }
            set { dtDataOut = value; }
        }		
		public string ErrorReturn
		{
			get { return sErrorReturn; }
			set{ sErrorReturn = value; }
		}
		#endregion 
		#region methods

		public void LoadStatus()
		{
            // The ID is a long joined straight into the WHERE clause, so only a plain number
            // reaches the SQL; an ID of 7 gives "... Where AcctStatusID = 7".
            string sSql = "Select AcctStatusID, AcctStatus From tblAcctStatus Where AcctStatusID = " + lAcctStatusID;
            csGlobal global = new csGlobal();
            PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = global.Conn ;
			dd.SQL = sSql;
			dd.FillDataTableVistaDB();
            if (dd.ErrorReturn == "")
			{
			  dtDataOut = dd.DataOut;
			  // With no matching row, DataOut holds an empty table and both properties keep their
			  // earlier values, so AcctStatus is not cleared for an unknown ID.
			  if (dtDataOut.Rows.Count == 0)
			  {
                  //nothing  
			  }
			  else
			  {
                  DataRow drDataRow;
			    drDataRow = dtDataOut.Rows[0] ;
                AcctStatusID = System.Convert.ToInt64(drDataRow["AcctStatusID"].ToString());
                AcctStatus = drDataRow["AcctStatus"].ToString();
				
			  }
			}
			else
			{
			  ErrorReturn = dd.ErrorReturn;
			}
		}

        public void LoadStatusAll()
        {
            // The alias [Account Status] renames the column in DataOut only, and no properties are
            // set, so this table suits a display list rather than a single lookup.
            string sSql = "Select AcctStatusID, AcctStatus as [Account Status] From tblAcctStatus";
            csGlobal global = new csGlobal();
            PrilaNia.csData dd = new PrilaNia.csData();
            dd.ConnVistaDB = global.Conn;
            dd.SQL = sSql;
            dd.FillDataTableVistaDB();
            if (dd.ErrorReturn == "")
            {
                dtDataOut = dd.DataOut;
            }
            else
            {
                ErrorReturn = dd.ErrorReturn;
            }
        }

		#endregion 
        
	} 
}
