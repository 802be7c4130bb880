/*
 * Keeps one tblListOthers row in memory as fields and moves it to and from the database through
 * PrilaNia.csData. Select, update and delete work on the row named by OtherID. Insert writes every
 * other column and reads the new OtherID back, and SelectAllListOthers loads the whole table into
 * DataOut without touching the fields. Each method builds its SQL from a private property that
 * reads the current fields, gets a connection from a new csGlobal, runs one statement and copies
 * any data-layer error into ErrorReturn, which nothing in the class clears.
 */
namespace CalvaLia
{
    using System.Data; 
    /// <summary>
    /// Text fields start as empty strings, numbers as zero and dates as today, so a fresh instance
    /// already has a value for every column that the insert and update statements write.
    /// </summary>
    public class csListOthers
    {
        #region declarations
        private DataTable dtDataOut;
        private long lOtherID;
		/// <summary>
		/// PaytermsID is held as text and quoted in the SQL, unlike AcctID, FedTaxNo and
		/// StateTaxNo, which are longs written as bare numbers.
		/// </summary>
		private string sPaytermsID = "";
        private long lAcctID;
		private string sLookupCode = "";
		private string sCompanyName = "";
		private string sFirstName = "";
		private string sLastName = "";
		private string sAddress = "";
		private string sCity = "";
		private string sState = "";
		private string sZip = "";
		private string sPhone = "";
		private string sFax = "";
		private string semail = "";
		private string sWebSite = "";
		/// <summary>
		/// DateTime.Today carries a midnight time, so an unset date is written as today's date
		/// followed by 00:00:00 under the yyyy-MM-dd HH:mm:ss format.
		/// </summary>
		private System.DateTime dDateStarted = System.DateTime.Today;
        private long lFedTaxNo;
        private long lStateTaxNo;
		private System.DateTime dLastCrg = System.DateTime.Today;
        private double dAmtLastCrg;
		private System.DateTime dLastPayment = System.DateTime.Today;
        private double dAmtLastPayment;
        private double dCreditLimit;
		private string sComments = "";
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
        public long OtherID 
        { 
            get { return lOtherID ; } 
            set { lOtherID = value; } 
        } 
        public string PaytermsID 
        { 
            get { return sPaytermsID ; } 
            set { sPaytermsID = value; } 
        } 
        public long AcctID 
        { 
            get { return lAcctID ; } 
            set { lAcctID = value; } 
        } 
        public string LookupCode 
        { 
            get { return sLookupCode ; } 
            set { sLookupCode = value; } 
        } 
        public string CompanyName 
        { 
            get { return sCompanyName ; } 
            set { sCompanyName = value; } 
        } 
        public string FirstName 
        { 
            get { return sFirstName ; } 
            set { sFirstName = value; } 
        } 
        public string LastName 
        { 
            get { return sLastName ; } 
            set { sLastName = value; } 
        } 
        public string Address 
        { 
            get { return sAddress ; } 
            set { sAddress = value; } 
        } 
        public string City 
        { 
            get { return sCity ; } 
            set { sCity = value; } 
        } 
        public string State 
        { 
            get { return sState ; } 
            set { sState = value; } 
        } 
        public string Zip 
        { 
            get { return sZip ; } 
            set { sZip = value; } 
        } 
        public string Phone 
        { 
            get { return sPhone ; } 
            set { sPhone = value; } 
        } 
        public string Fax 
        { 
            get { return sFax ; } 
            set { sFax = value; } 
        } 
		 public string email 
        { 
            get { return semail ; } 
            set { semail = value; } 
        } 
        public string WebSite 
        { 
            get { return sWebSite ; } 
            set { sWebSite = value; } 
        } 
		 public System.DateTime DateStarted 
        { 
            get { return dDateStarted ; } 
            set { dDateStarted = value; } 
        } 
        public long FedTaxNo 
        { 
            get { return lFedTaxNo ; } 
            set { lFedTaxNo = value; } 
        } 
        public long StateTaxNo 
        { 
            get { return lStateTaxNo ; } 
            set { lStateTaxNo = value; } 
        } 
        public System.DateTime LastCrg 
        { 
            get { return dLastCrg ; } 
            set { dLastCrg = value; } 
        } 
        public double AmtLastCrg 
        { 
            get { return dAmtLastCrg ; } 
            set { dAmtLastCrg = value; } 
        } 
        public System.DateTime LastPayment 
        { 
            get { return dLastPayment ; } 
            set { dLastPayment = value; } 
        } 
        public double AmtLastPayment 
        { 
            get { return dAmtLastPayment ; } 
            set { dAmtLastPayment = value; } 
        } 
        public double CreditLimit 
        { 
            get { return dCreditLimit ; } 
            set { dCreditLimit = value; } 
        } 
        public string Comments 
        { 
            get { return sComments ; } 
            set { sComments = value; } 
        } 
		#endregion 
		#region "SQL"
		/// <summary>
		/// Doubles each single quote for use inside a SQL string literal, so it's becomes it''s,
		/// and turns null into an empty string. Every quoted text column in the insert and update
		/// passes through it, while numbers and dates do not.
		/// </summary>
		private static string SqlQuote(string sValue)
		{
			if (sValue == null) return "";
			return sValue.Replace("'", "''");
		}
		
		/// <summary>
		/// Lists the 24 columns that SelectListOthers reads. Rows are read by column name rather
		/// than position, so the order here does not matter, but each name must exist in
		/// tblListOthers.
		/// </summary>
		private string ReturnSelectListOthersSQL
		{
		    get	
			{ 
			  string sReturn = ""; 
			  sReturn = sReturn + "SELECT " ;
				sReturn = sReturn + "OtherID " ;
				sReturn = sReturn + ",PaytermsID " ;
				sReturn = sReturn + ",AcctID " ;
				sReturn = sReturn + ",LookupCode " ;
				sReturn = sReturn + ",CompanyName " ;
				sReturn = sReturn + ",FirstName " ;
				sReturn = sReturn + ",LastName " ;
				sReturn = sReturn + ",Address " ;
				sReturn = sReturn + ",City " ;
				sReturn = sReturn + ",State " ;
				sReturn = sReturn + ",Zip " ;
				sReturn = sReturn + ",Phone " ;
				sReturn = sReturn + ",Fax " ;
				sReturn = sReturn + ",email " ;
				sReturn = sReturn + ",WebSite " ;
				sReturn = sReturn + ",DateStarted " ;
        sReturn = sReturn + ",FedTaxNo " ;
        sReturn = sReturn + ",StateTaxNo " ;
				sReturn = sReturn + ",LastCrg " ;
        sReturn = sReturn + ",AmtLastCrg " ;
				sReturn = sReturn + ",LastPayment " ;
        sReturn = sReturn + ",AmtLastPayment " ;
        sReturn = sReturn + ",CreditLimit ";
				sReturn = sReturn + ",Comments ";  
			    sReturn = sReturn + "FROM tblListOthers " ;
				// OtherID is a long and goes into the WHERE clause as a bare number; with the
				// default 0, the select looks for the row whose ID is 0.
				sReturn = sReturn + "WHERE OtherID = " + lOtherID;
				return sReturn;}
		}
		/// <summary>
		/// Uses the same column list with no WHERE clause, so it returns every row of the table;
		/// only SelectAllListOthers uses it.
		/// </summary>
		private string ReturnSelectALLListOthersSQL
		{
		    get	
			{ 
			  string sReturn = ""; 
			  sReturn = sReturn + "SELECT " ;
				sReturn = sReturn + "OtherID " ;
				sReturn = sReturn + ",PaytermsID " ;
				sReturn = sReturn + ",AcctID " ;
				sReturn = sReturn + ",LookupCode " ;
				sReturn = sReturn + ",CompanyName " ;
				sReturn = sReturn + ",FirstName " ;
				sReturn = sReturn + ",LastName " ;
				sReturn = sReturn + ",Address " ;
				sReturn = sReturn + ",City " ;
				sReturn = sReturn + ",State " ;
				sReturn = sReturn + ",Zip " ;
				sReturn = sReturn + ",Phone " ;
				sReturn = sReturn + ",Fax " ;
				sReturn = sReturn + ",email " ;
				sReturn = sReturn + ",WebSite " ;
				sReturn = sReturn + ",DateStarted " ;
        sReturn = sReturn + ",FedTaxNo " ;
        sReturn = sReturn + ",StateTaxNo " ;
				sReturn = sReturn + ",LastCrg " ;
        sReturn = sReturn + ",AmtLastCrg " ;
				sReturn = sReturn + ",LastPayment " ;
        sReturn = sReturn + ",AmtLastPayment " ;
        sReturn = sReturn + ",CreditLimit ";
				sReturn = sReturn + ",Comments ";  
			    sReturn = sReturn + "FROM tblListOthers " ;
				return sReturn;}
		}
		/// <summary>
		/// Writes all 23 non-key columns from the fields at once, so the instance must hold the
		/// row's full current values before UpdateListOthers, usually loaded by SelectListOthers.
		/// Any field left unset overwrites its column with an empty string, zero or today's date.
		/// </summary>
		private string ReturnUpdateListOthersSQL
		{
		    get
			{ 
			  string sReturn = "";  
			  sReturn = sReturn + "Update " ;
				sReturn = sReturn + "tblListOthers " ;
				sReturn = sReturn + "Set " ;
				sReturn = sReturn + "PaytermsID = '" + SqlQuote(sPaytermsID) + "' " ;
        // AcctID, FedTaxNo and StateTaxNo are longs and go in unquoted; the leading comma on each
        // clause after the first keeps the Set list valid.
        sReturn = sReturn + ", AcctID = " + lAcctID  ;
				sReturn = sReturn + ", LookupCode = '" + SqlQuote(sLookupCode) + "'" ;
				sReturn = sReturn + ", CompanyName = '" + SqlQuote(sCompanyName) + "'" ;
				sReturn = sReturn + ", FirstName = '" + SqlQuote(sFirstName) + "'" ;
				sReturn = sReturn + ", LastName = '" + SqlQuote(sLastName) + "'" ;
				sReturn = sReturn + ", Address = '" + SqlQuote(sAddress) + "'" ;
				sReturn = sReturn + ", City = '" + SqlQuote(sCity) + "'" ;
				sReturn = sReturn + ", State = '" + SqlQuote(sState) + "'" ;
				sReturn = sReturn + ", Zip = '" + SqlQuote(sZip) + "'" ;
				sReturn = sReturn + ", Phone = '" + SqlQuote(sPhone) + "'" ;
				sReturn = sReturn + ", Fax = '" + SqlQuote(sFax) + "'" ;
				sReturn = sReturn + ", email = '" + SqlQuote(semail) + "'" ;
				sReturn = sReturn + ", WebSite = '" + SqlQuote(sWebSite) + "'" ;
				// Dates are turned into invariant yyyy-MM-dd HH:mm:ss text; doubles use the
				// invariant culture so the decimal separator is always a point.
				sReturn = sReturn + ", DateStarted = '" + dDateStarted.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "'" ;
        sReturn = sReturn + ", FedTaxNo = " + lFedTaxNo  ;
        sReturn = sReturn + ", StateTaxNo = " + lStateTaxNo  ;
				sReturn = sReturn + ", LastCrg = '" + dLastCrg.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "'" ;
        sReturn = sReturn + ", AmtLastCrg = " + dAmtLastCrg.ToString(System.Globalization.CultureInfo.InvariantCulture)  ;
				sReturn = sReturn + ", LastPayment = '" + dLastPayment.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "'" ;
        sReturn = sReturn + ", AmtLastPayment = " + dAmtLastPayment.ToString(System.Globalization.CultureInfo.InvariantCulture)  ;
        sReturn = sReturn + ", CreditLimit = " + dCreditLimit.ToString(System.Globalization.CultureInfo.InvariantCulture)  ;
				sReturn = sReturn + ", Comments = '" + SqlQuote(sComments) + "'" ;
	      // The leading space keeps WHERE apart from the closing quote of Comments, as in
	      // ...Comments = 'x' WHERE OtherID = 12.
	      sReturn = sReturn + " WHERE OtherID = " + lOtherID;
			  return sReturn;}
		}
		/// <summary>
		/// OtherID is left out of both lists, so the insert writes the other 23 columns. The column
		/// list and the Values list must stay in the same order, one value per column, or data
		/// lands in the wrong column.
		/// </summary>
		private string ReturnInsertListOthersSQL
		{
		    get
			{ 
			  string sReturn = "";  
			  sReturn = sReturn + "Insert Into " ;
				sReturn = sReturn + "tblListOthers " ;
				sReturn = sReturn + "( " ;
				sReturn = sReturn + "PaytermsID " ;
				sReturn = sReturn + ",AcctID " ;
				sReturn = sReturn + ",LookupCode " ;
				sReturn = sReturn + ",CompanyName " ;
				sReturn = sReturn + ",FirstName " ;
				sReturn = sReturn + ",LastName " ;
				sReturn = sReturn + ",Address " ;
				sReturn = sReturn + ",City " ;
				sReturn = sReturn + ",State " ;
				sReturn = sReturn + ",Zip " ;
				sReturn = sReturn + ",Phone " ;
				sReturn = sReturn + ",Fax " ;
				sReturn = sReturn + ",email " ;
				sReturn = sReturn + ",WebSite " ;
				sReturn = sReturn + ",DateStarted " ;
        sReturn = sReturn + ",FedTaxNo " ;
        sReturn = sReturn + ",StateTaxNo " ;
				sReturn = sReturn + ",LastCrg " ;
        sReturn = sReturn + ",AmtLastCrg " ;
				sReturn = sReturn + ",LastPayment " ;
        sReturn = sReturn + ",AmtLastPayment " ;
        sReturn = sReturn + ",CreditLimit " ;   
				sReturn = sReturn + ",Comments " ;   
				sReturn = sReturn + ")  " ;
				sReturn = sReturn + "Values " ;
				sReturn = sReturn + "( " ;
				// The first value has no leading comma; each later value adds ", " before itself,
				// matching the column list above.
				sReturn = sReturn + " '" + SqlQuote(sPaytermsID) + "' " ;
        sReturn = sReturn + ", " + lAcctID  ;
				sReturn = sReturn + ", '" + SqlQuote(sLookupCode) + "' " ;
				sReturn = sReturn + ", '" + SqlQuote(sCompanyName) + "' " ;
				sReturn = sReturn + ", '" + SqlQuote(sFirstName) + "' " ;
				sReturn = sReturn + ", '" + SqlQuote(sLastName) + "' " ;
				sReturn = sReturn + ", '" + SqlQuote(sAddress) + "' " ;
				sReturn = sReturn + ", '" + SqlQuote(sCity) + "' " ;
				sReturn = sReturn + ", '" + SqlQuote(sState) + "' " ;
				sReturn = sReturn + ", '" + SqlQuote(sZip) + "' " ;
				sReturn = sReturn + ", '" + SqlQuote(sPhone) + "' " ;
				sReturn = sReturn + ", '" + SqlQuote(sFax) + "' " ;
				sReturn = sReturn + ", '" + SqlQuote(semail) + "' " ;
				sReturn = sReturn + ", '" + SqlQuote(sWebSite) + "' " ;
				sReturn = sReturn + ", '" + dDateStarted.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "' " ;
        // Longs are written unquoted by plain string concatenation, so a FedTaxNo of 0 goes in as
        // 0.
        sReturn = sReturn + ", " + lFedTaxNo  ;
        sReturn = sReturn + ", " + lStateTaxNo  ;
				sReturn = sReturn + ", '" + dLastCrg.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "' " ;
        sReturn = sReturn + ", " + dAmtLastCrg.ToString(System.Globalization.CultureInfo.InvariantCulture)  ;
				sReturn = sReturn + ", '" + dLastPayment.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "' " ;
        sReturn = sReturn + ", " + dAmtLastPayment.ToString(System.Globalization.CultureInfo.InvariantCulture)  ;
        sReturn = sReturn + ", " + dCreditLimit.ToString(System.Globalization.CultureInfo.InvariantCulture)  ;
				sReturn = sReturn + ", '" + SqlQuote(sComments) + "' " ;  
				sReturn = sReturn + ") ";
			  return sReturn;}
		}
		/// <summary>
		/// Removes only the row whose OtherID matches the field; nothing else in the instance
		/// changes.
		/// </summary>
		private string ReturnDeleteListOthersSQL
		{
		    get
			{ 
			  string sReturn = "";  
			  sReturn = sReturn + "Delete " ;
			    sReturn = sReturn + "FROM tblListOthers " ;
				sReturn = sReturn + "WHERE OtherID = " + lOtherID;
			  return sReturn;}
		}
		#endregion
		#region "constructors"
		#endregion
        #region methods
		/// <summary>
		/// Needs OtherID set first. On success, DataOut holds the result table and the first row's
		/// values are copied into the properties. With no row, the fields keep what they held, so a
		/// missing row shows only in DataOut.Rows.Count, not in the fields.
		/// </summary>
		public void SelectListOthers()
		{
			string sSql = ReturnSelectListOthersSQL;
            csGlobal global = new csGlobal();
            PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = global.Conn ;
			dd.SQL = sSql;
			dd.FillDataTableVistaDB();
			// On failure DataOut keeps whatever it held before and ErrorReturn is set from the
			// data layer, so a failed select can be told apart from a missing row.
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

				// Each column is copied only when its text is non-empty. DBNull gives "", and
				// skipping it keeps Convert away from empty text and leaves the property at its
				// earlier or default value; a column holding an empty string is skipped the same
				// way.
				if (drDataRow["OtherID"].ToString() != "")
				{
				  OtherID = System.Convert.ToInt64(drDataRow["OtherID"].ToString());
				}
				if (drDataRow["PaytermsID"].ToString() != "")
				{
				  PaytermsID = drDataRow["PaytermsID"].ToString();
				}
				if (drDataRow["AcctID"].ToString() != "")
				{
				  AcctID = System.Convert.ToInt64(drDataRow["AcctID"].ToString());
				}
				if (drDataRow["LookupCode"].ToString() != "")
				{
				  LookupCode = drDataRow["LookupCode"].ToString();
				}
				if (drDataRow["CompanyName"].ToString() != "")
				{
				  CompanyName = drDataRow["CompanyName"].ToString();
				}
				if (drDataRow["FirstName"].ToString() != "")
				{
				  FirstName = drDataRow["FirstName"].ToString();
				}
				if (drDataRow["LastName"].ToString() != "")
				{
				  LastName = drDataRow["LastName"].ToString();
				}
				if (drDataRow["Address"].ToString() != "")
				{
				  Address = drDataRow["Address"].ToString();
				}
				if (drDataRow["City"].ToString() != "")
				{
				  City = drDataRow["City"].ToString();
				}
				if (drDataRow["State"].ToString() != "")
				{
				  State = drDataRow["State"].ToString();
				}
				if (drDataRow["Zip"].ToString() != "")
				{
				  Zip = drDataRow["Zip"].ToString();
				}
				if (drDataRow["Phone"].ToString() != "")
				{
				  Phone = drDataRow["Phone"].ToString();
				}
				if (drDataRow["Fax"].ToString() != "")
				{
				  Fax = drDataRow["Fax"].ToString();
				}
				if (drDataRow["email"].ToString() != "")
				{
				  email = drDataRow["email"].ToString();
				}
				if (drDataRow["WebSite"].ToString() != "")
				{
				  WebSite = drDataRow["WebSite"].ToString();
				}
				if (drDataRow["DateStarted"].ToString() != "")
				{
				  DateStarted = System.Convert.ToDateTime(drDataRow["DateStarted"].ToString());
				}
				if (drDataRow["FedTaxNo"].ToString() != "")
				{
				  FedTaxNo = System.Convert.ToInt64(drDataRow["FedTaxNo"].ToString());
				}
				if (drDataRow["StateTaxNo"].ToString() != "")
				{
				  StateTaxNo = System.Convert.ToInt64(drDataRow["StateTaxNo"].ToString());
				}
				if (drDataRow["LastCrg"].ToString() != "")
				{
				  LastCrg = System.Convert.ToDateTime(drDataRow["LastCrg"].ToString());
				}
				if (drDataRow["AmtLastCrg"].ToString() != "")
				{
				  AmtLastCrg = System.Convert.ToDouble(drDataRow["AmtLastCrg"].ToString());
				}
				if (drDataRow["LastPayment"].ToString() != "")
				{
				  LastPayment = System.Convert.ToDateTime(drDataRow["LastPayment"].ToString());
				}
				if (drDataRow["AmtLastPayment"].ToString() != "")
				{
				  AmtLastPayment = System.Convert.ToDouble(drDataRow["AmtLastPayment"].ToString());
				}
				if (drDataRow["CreditLimit"].ToString() != "")
				{
				  CreditLimit = System.Convert.ToDouble(drDataRow["CreditLimit"].ToString());
				}
				if (drDataRow["Comments"].ToString() != "")
				{
				  Comments = drDataRow["Comments"].ToString();
				}
			  }
			}
			else
			{
			  ErrorReturn = dd.ErrorReturn;
			}
			dd = null;
		}
		/// <summary>
		/// Runs the statement from ReturnUpdateListOthersSQL through UpdateDataVistaDB; only an
		/// error is recorded, and DataOut and the fields are left unchanged.
		/// </summary>
		public void UpdateListOthers()
		{
			string sSql = ReturnUpdateListOthersSQL;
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
		/// <summary>
		/// Builds the INSERT from the current fields, so set every property first; the statement
		/// ignores OtherID, which is replaced afterwards from the data layer's result.
		/// </summary>
		public void InsertListOthers()
		{
            string sSql = ReturnInsertListOthersSQL;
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
			  // DataOut is replaced with the table the data layer returns after the insert, so any
			  // earlier select result is gone.
			  dtDataOut = dd.DataOut;
			  if (dtDataOut.Rows.Count == 0)
			  {
                  //nothing  
			  }
			  else
			  {
			    
                  DataRow drDataRow;
			    drDataRow = dtDataOut.Rows[dtDataOut.Rows.Count - 1] ;

				// The new key is taken from the first column of the last row: if that cell reads
				// 42, lOtherID becomes 42, and a following UpdateListOthers or DeleteListOthers
				// targets that row. With no rows, OtherID keeps its old value.
				lOtherID = System.Convert.ToInt64(drDataRow[0].ToString());
                
			  }
			}
			dd = null;
		}
		/// <summary>
		/// The DELETE is run through UpdateDataVistaDB like the update. The fields still hold the
		/// deleted row's values afterwards, so a later InsertListOthers would write them again as a
		/// new row.
		/// </summary>
		public void DeleteListOthers()
		{
			string sSql = ReturnDeleteListOthersSQL;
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
		/// <summary>
		/// Fills DataOut with every row and column of tblListOthers and leaves the single-row
		/// fields and OtherID unchanged; on error, DataOut keeps its previous table.
		/// </summary>
		public void SelectAllListOthers()
		{
			string sSql = ReturnSelectALLListOthersSQL;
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
			dd = null;
		}
		#endregion
	} 
}
