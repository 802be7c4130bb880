/*
 * Maps one row of tblDealOffialFees to eight double fee properties and back. Four private builders
 * turn the current field values into select, update, insert and delete text, with the key and
 * amounts written straight into the SQL. Each public method builds its statement, hands it to a
 * new PrilaNia.csData on the global connection, runs it, then copies results into the properties
 * or the message into ErrorReturn. Select, update and delete target the row whose key equals
 * DealOfficeID, so set it first. Insert sets DealOfficeID from the returned table instead.
 */
namespace CalvaLia
{
    using System.Data; 
    /// <summary>
    /// Holds one row of official fees for a deal, keyed by DealOfficeID. Table and method names use
    /// the spelling "Offial" as the database does, so a rename must change both. Errors go to
    /// ErrorReturn and are never cleared.
    /// </summary>
    public class csDealOfficialFees
    {
        #region declarations
        /// <summary>
        /// Holds the table from the last successful select or insert; update, delete and any failed
        /// call leave it as it was.
        /// </summary>
        private DataTable dtDataOut;
        /// <summary>
        /// Defaults to 0, so calling select, update or delete before setting it targets a row whose
        /// key is 0.
        /// </summary>
        private long lDealOfficeID;
        private double dLicenseFee;
        private double dRegistrationFee;
        private double dWeightFee;
        private double dTitleFee;
        private double dFilingFee;
        private double dTireWasteFee;
        private double dSmogExemptFee;
        /// <summary>
        /// FeeTotal is stored as given; nothing here adds up the separate fees, so the caller must
        /// set it to match them.
        /// </summary>
        private double dFeeTotal;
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
        public long DealOfficeID 
        { 
            get { return lDealOfficeID ; } 
            set { lDealOfficeID = value; } 
        } 
        public double LicenseFee 
        { 
            get { return dLicenseFee ; } 
            set { dLicenseFee = value; } 
        } 
        public double RegistrationFee 
        { 
            get { return dRegistrationFee ; } 
            set { dRegistrationFee = value; } 
        } 
        public double WeightFee 
        { 
            get { return dWeightFee ; } 
            set { dWeightFee = value; } 
        } 
        public double TitleFee 
        { 
            get { return dTitleFee ; } 
            set { dTitleFee = value; } 
        } 
        public double FilingFee 
        { 
            get { return dFilingFee ; } 
            set { dFilingFee = value; } 
        } 
        public double TireWasteFee 
        { 
            get { return dTireWasteFee ; } 
            set { dTireWasteFee = value; } 
        } 
        public double SmogExemptFee 
        { 
            get { return dSmogExemptFee ; } 
            set { dSmogExemptFee = value; } 
        } 
        public double FeeTotal 
        { 
            get { return dFeeTotal ; } 
            set { dFeeTotal = value; } 
        } 
		#endregion 
		#region "SQL"
		/// <summary>
		/// The column names here must match the names read in SelectDealOffialFees, or the lookup
		/// by name throws. The key is appended as plain digits, so ID 42 gives "Where DealOfficeID
		/// = 42".
		/// </summary>
		private string ReturnSelectDealOffialFees
		{
		    get	
		{ 
			    string sReturn = ""; 
			    sReturn = sReturn + "Select ";
				sReturn = sReturn + " DealOfficeID ";
				sReturn = sReturn + ", LicenseFee ";
				sReturn = sReturn + ", RegistrationFee ";
				sReturn = sReturn + ", WeightFee ";
				sReturn = sReturn + ", TitleFee ";
				sReturn = sReturn + ", FilingFee ";
				sReturn = sReturn + ", TireWasteFee ";
				sReturn = sReturn + ", SmogExemptFee ";
				sReturn = sReturn + ", FeeTotal ";
				sReturn = sReturn + "FROM tblDealOffialFees ";
				sReturn = sReturn + "Where DealOfficeID = " + lDealOfficeID;
				return sReturn;}
		}
		/// <summary>
		/// Writes every fee, so any fee not set on this object overwrites the stored amount with 0.
		/// </summary>
		private string ReturnUpdateDealOffialFees
		{
		    get
			{ 
			  string sReturn = "";  
			  sReturn = sReturn + "Update ";
				sReturn = sReturn + "tblDealOffialFees ";
				sReturn = sReturn + "Set ";
				// Doubles go in unquoted with the invariant culture's format, so 12.5 is always
				// written as "12.5".
				sReturn = sReturn + " LicenseFee = " + LicenseFee.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				sReturn = sReturn + ", RegistrationFee = " + RegistrationFee.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				sReturn = sReturn + ", WeightFee = " + WeightFee.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				sReturn = sReturn + ", TitleFee = " + TitleFee.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				sReturn = sReturn + ", FilingFee = " + FilingFee.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				sReturn = sReturn + ", TireWasteFee = " + TireWasteFee.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				sReturn = sReturn + ", SmogExemptFee = " + SmogExemptFee.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				sReturn = sReturn + ", FeeTotal = " + FeeTotal.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				// The key is the only filter, so exactly the rows with this DealOfficeID are
				// rewritten; nothing checks that such a row exists.
				sReturn = sReturn + " Where DealOfficeID = " + lDealOfficeID ;
	      return sReturn;}
		}
		/// <summary>
		/// DealOfficeID is left out so the database assigns it; the value list must stay in the
		/// same order as the column list.
		/// </summary>
		private string ReturnInsertDealOffialFees
		{
		    get
			{ 
			  string sReturn = "";  
			  sReturn = sReturn + "Insert Into ";
				sReturn = sReturn + "tblDealOffialFees ";
				sReturn = sReturn + "( ";
				sReturn = sReturn + " LicenseFee ";
				sReturn = sReturn + ", RegistrationFee ";
				sReturn = sReturn + ", WeightFee ";
				sReturn = sReturn + ", TitleFee ";
				sReturn = sReturn + ", FilingFee ";
				sReturn = sReturn + ", TireWasteFee ";
				sReturn = sReturn + ", SmogExemptFee ";
				sReturn = sReturn + ", FeeTotal ";
				sReturn = sReturn + ") ";
				sReturn = sReturn + " Values ";
				sReturn = sReturn + "( ";
				// Each amount is written with the invariant culture, so the SQL always uses a
				// point as the decimal separator whatever the machine's locale.
				sReturn = sReturn + LicenseFee.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				sReturn = sReturn + ", " + RegistrationFee.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				sReturn = sReturn + ", " + WeightFee.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				sReturn = sReturn + ", " + TitleFee.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				sReturn = sReturn + ", " + FilingFee.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				sReturn = sReturn + ", " + TireWasteFee.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				sReturn = sReturn + ", " + SmogExemptFee.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				sReturn = sReturn + ", " + FeeTotal.ToString(System.Globalization.CultureInfo.InvariantCulture) ;
				sReturn = sReturn + ") ";
			  return sReturn;}
		}
		/// <summary>
		/// Deletes by key alone; a key with no row runs without error and removes nothing.
		/// </summary>
		private string ReturnDeleteDealOffialFees
		{
		    get
			{ 
			  string sReturn = "";  
			  sReturn = sReturn + "Delete ";
				sReturn = sReturn + "FROM tblDealOffialFees ";
				sReturn = sReturn + "Where DealOfficeID = " + lDealOfficeID ;
			  return sReturn;}
		}
		#endregion
		#region "constructors"
		#endregion
        #region methods
		/// <summary>
		/// Reads the first row for DealOfficeID into the properties; empty columns leave their fee
		/// unchanged and a missing row changes nothing.
		/// </summary>
		public void SelectDealOffialFees()
		{
			string sSql = ReturnSelectDealOffialFees;
            csGlobal global = new csGlobal();
            PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = global.Conn ;
			dd.SQL = sSql;
			// FillDataTableVistaDB leaves its result in dd.DataOut, and success is judged only by
			// dd.ErrorReturn being empty.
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

				// A null column gives empty text from ToString, so it is skipped and the property
				// keeps its old value. If TitleFee was 15 and the stored TitleFee is null,
				// TitleFee stays 15 after the select.
				if (drDataRow["DealOfficeID"].ToString() != "")
				{
				  DealOfficeID = System.Convert.ToInt64(drDataRow["DealOfficeID"].ToString());
				}
				if (drDataRow["LicenseFee"].ToString() != "")
				{
				  LicenseFee = System.Convert.ToDouble(drDataRow["LicenseFee"].ToString());
				}
				if (drDataRow["RegistrationFee"].ToString() != "")
				{
				  RegistrationFee = System.Convert.ToDouble(drDataRow["RegistrationFee"].ToString());
				}
				if (drDataRow["WeightFee"].ToString() != "")
				{
				  WeightFee = System.Convert.ToDouble(drDataRow["WeightFee"].ToString());
				}
				if (drDataRow["TitleFee"].ToString() != "")
				{
				  TitleFee = System.Convert.ToDouble(drDataRow["TitleFee"].ToString());
				}
				if (drDataRow["FilingFee"].ToString() != "")
				{
				  FilingFee = System.Convert.ToDouble(drDataRow["FilingFee"].ToString());
				}
				if (drDataRow["TireWasteFee"].ToString() != "")
				{
				  TireWasteFee = System.Convert.ToDouble(drDataRow["TireWasteFee"].ToString());
				}
				if (drDataRow["SmogExemptFee"].ToString() != "")
				{
				  SmogExemptFee = System.Convert.ToDouble(drDataRow["SmogExemptFee"].ToString());
				}
				if (drDataRow["FeeTotal"].ToString() != "")
				{
				  FeeTotal = System.Convert.ToDouble(drDataRow["FeeTotal"].ToString());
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
		/// Runs the full-row update built above and only reports failure; DataOut and the
		/// properties are not touched.
		/// </summary>
		public void UpdateDealOffialFees()
		{
			string sSql = ReturnUpdateDealOffialFees;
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
		/// On success the new DealOfficeID is taken from the first column of the last returned row,
		/// so later update and delete calls use it.
		/// </summary>
		public void InsertDealOffialFees()
		{
            string sSql = ReturnInsertDealOffialFees;
            csGlobal global = new csGlobal();
            PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = global.Conn  ;
			dd.SQL = sSql;
			// InsertDataVistaDB both runs the insert and fills dd.DataOut, which is where the new
			// key is read from.
			dd.InsertDataVistaDB();
			if (dd.ErrorReturn != "")
			{
			  ErrorReturn = dd.ErrorReturn;
			}
			else
			{
			  dtDataOut = dd.DataOut;
			  // If no rows come back, DealOfficeID keeps whatever value it had before the insert.
			  if (dtDataOut.Rows.Count == 0)
			  {
                  //nothing  
			  }
			  else
			  {
			    
                  DataRow drDataRow;
			    // The last row is used, so if several rows come back the final one supplies the
			    // key.
			    drDataRow = dtDataOut.Rows[dtDataOut.Rows.Count - 1] ;

				// The key is read by position, not by name. An empty first column makes
				// Convert.ToInt64 throw rather than set ErrorReturn.
				lDealOfficeID = System.Convert.ToInt64(drDataRow[0].ToString());
                
			  }
			}
			dd = null;
		}
		/// <summary>
		/// The properties keep the deleted row's values afterwards, so calling insert next would
		/// store them again under a new key.
		/// </summary>
		public void DeleteDealOffialFees()
		{
			string sSql = ReturnDeleteDealOffialFees;
            csGlobal global = new csGlobal();
            PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = global.Conn  ;
			dd.SQL = sSql;
			// Delete goes through UpdateDataVistaDB because it returns no rows.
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
