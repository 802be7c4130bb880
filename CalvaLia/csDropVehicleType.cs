/*
 * Reads, updates, inserts and deletes rows of tblDropVehicleType through PrilaNia.csData, running
 * one statement per method call. Each public method takes its SQL from the matching Return...SQL
 * property. Those properties build the text from the current VehicleTypeID and VehicleTypeDesc
 * fields, so the fields must be set before the call. Select and Insert write results back into the
 * fields and DataOut. Every method copies a data-layer error into ErrorReturn, which nothing here
 * clears.
 */
namespace CalvaLia
{
    using System.Data; 
    public class csDropVehicleType
    {
        #region declarations
        private DataTable dtDataOut;
        private long lVehicleTypeID;
		private string sVehicleTypeDesc = "";
		private string sErrorReturn = "";
        #endregion
		#region properties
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
        public long VehicleTypeID 
        { 
            get { return lVehicleTypeID ; } 
            set { lVehicleTypeID = value; } 
        } 
        public string VehicleTypeDesc 
        { 
            get { return sVehicleTypeDesc ; } 
            set { sVehicleTypeDesc = value; } 
        } 
		#endregion 
		#region "SQL"
		/// <summary>
		/// Doubles each single quote so the text can sit inside a SQL string literal, so it's
		/// becomes it''s. Null becomes an empty string, so the SQL gets '' instead of failing.
		/// </summary>
		private static string SqlQuote(string sValue)
		{
			if (sValue == null) return "";
			return sValue.Replace("'", "''");
		}
		/// <summary>
		/// The SQL text properties are public and read the fields each time they are read, so
		/// changing VehicleTypeID afterwards changes the next statement built.
		/// </summary>
		public string ReturnSelectDropVehicleTypeSQL
		{
		    get	
		{ 
			    string sReturn = ""; 
			    sReturn = sReturn + "SELECT " ;
			    sReturn = sReturn + "VehicleTypeID " ;
			    sReturn = sReturn + ",VehicleTypeDesc " ;
			    sReturn = sReturn + "FROM tblDropVehicleType " ;
				sReturn = sReturn + "WHERE VehicleTypeID = " + lVehicleTypeID;
				return sReturn;}
		}
		public string ReturnUpdateDropVehicleTypeSQL
		{
		    get
			{ 
			  string sReturn = "";  
			  sReturn = sReturn + "Update " ;
			    sReturn = sReturn + "tblDropVehicleType " ;
				sReturn = sReturn + "Set " ;
				sReturn = sReturn + "VehicleTypeDesc = '" + SqlQuote(sVehicleTypeDesc) + "' " ;
	      sReturn = sReturn + " WHERE VehicleTypeID = " + lVehicleTypeID;
			  return sReturn;}
		}
		/// <summary>
		/// The column list names only VehicleTypeDesc and leaves VehicleTypeID out, so this
		/// statement never writes the ID field; the ID is read back after the insert instead.
		/// </summary>
		public string ReturnInsertDropVehicleTypeSQL
		{
		    get
			{ 
			  string sReturn = "";  
			  sReturn = sReturn + "Insert Into " ;
			    sReturn = sReturn + "tblDropVehicleType " ;
				sReturn = sReturn + "( " ;
				sReturn = sReturn + "VehicleTypeDesc " ;
				sReturn = sReturn + ")  " ;
				sReturn = sReturn + "Values " ;
				sReturn = sReturn + "( " ;
				sReturn = sReturn + " '" + SqlQuote(sVehicleTypeDesc) + "' " ;
				sReturn = sReturn + ") ";
			  return sReturn;}
		}
		/// <summary>
		/// Deletes by VehicleTypeID alone; with the field's default of 0, the statement targets the
		/// row whose ID is 0.
		/// </summary>
		public string ReturnDeleteDropVehicleTypeSQL
		{
		    get
			{ 
			  string sReturn = "";  
			  sReturn = sReturn + "Delete " ;
			    sReturn = sReturn + "FROM tblDropVehicleType " ;
				sReturn = sReturn + "WHERE VehicleTypeID = " + lVehicleTypeID;
			  return sReturn;}
		}
		#endregion
		#region "constructors"
		#endregion
        #region methods
		public void SelectDropVehicleType()
		{
			string sSql = ReturnSelectDropVehicleTypeSQL;
            csGlobal global = new csGlobal();
            PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = global.Conn ;
			dd.SQL = sSql;
			dd.FillDataTableVistaDB();
			if (dd.ErrorReturn == "")
			{
			  dtDataOut = dd.DataOut;
			  if (dtDataOut.Rows.Count == 0)
			  {
                  //nothing  
			  }
			  else
			  {
			    
                  DataRow drDataRow;
			    drDataRow = dtDataOut.Rows[0] ;

				// An empty string here means the column was DBNull, whose ToString gives "". Such
				// columns are skipped, so the property keeps its earlier value and Convert never
				// sees empty text.
				if (drDataRow["VehicleTypeID"].ToString() != "")
				{
				  VehicleTypeID = System.Convert.ToInt64(drDataRow["VehicleTypeID"].ToString());
				}
				if (drDataRow["VehicleTypeDesc"].ToString() != "")
				{
				  VehicleTypeDesc = drDataRow["VehicleTypeDesc"].ToString();
				}
			  }
			}
			else
			{
			  ErrorReturn = dd.ErrorReturn;
			}
			dd = null;
		}
		public void UpdateDropVehicleType()
		{
			string sSql = ReturnUpdateDropVehicleTypeSQL;
            csGlobal global = new csGlobal();
            PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = global.Conn  ;
			dd.SQL = sSql;
			dd.UpdateDataVistaDB();
			if (dd.ErrorReturn != "")
			{
			  ErrorReturn = dd.ErrorReturn;
			}
			dd = null;
		}
		public void InsertDropVehicleType()
		{
            string sSql = ReturnInsertDropVehicleTypeSQL;
            csGlobal global = new csGlobal();
            PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = global.Conn  ;
			dd.SQL = sSql;
			dd.InsertDataVistaDB();
			if (dd.ErrorReturn != "")
			{
			  ErrorReturn = dd.ErrorReturn;
			}
			else
			{
			  dtDataOut = dd.DataOut;
			  if (dtDataOut.Rows.Count == 0)
			  {
                  //nothing  
			  }
			  else
			  {
			    
                  DataRow drDataRow;
			    // The new ID is taken from the first column of the last row the data layer returns
			    // in DataOut. If that table is empty, the ID field keeps its previous value.
			    drDataRow = dtDataOut.Rows[dtDataOut.Rows.Count - 1] ;

				lVehicleTypeID = System.Convert.ToInt64(drDataRow[0].ToString());
                
			  }
			}
			dd = null;
		}
		public void DeleteDropVehicleType()
		{
			string sSql = ReturnDeleteDropVehicleTypeSQL;
            csGlobal global = new csGlobal();
            PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = global.Conn  ;
			dd.SQL = sSql;
			// The DELETE text runs through UpdateDataVistaDB, the same call the update uses, and
			// only its error text is checked; DataOut is left as it was.
			dd.UpdateDataVistaDB();
			if (dd.ErrorReturn != "")
			{
			  ErrorReturn = dd.ErrorReturn;
			}
			dd = null;
		}
		#endregion
	} 
}
