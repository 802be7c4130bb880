/*
 * Maps one row of tblListInsCompanies onto a set of properties and moves it to and from the
 * database through PrilaNia.csData. Each public method builds SQL text from the current field
 * values with one of the private Return...SQL builders, then passes it, with the connection from a
 * new CalvaLia.csGlobal, to a new csData. It then copies the outcome back: loaded columns into the
 * properties, the result table into DataOut, or csData's message into ErrorReturn. InsCompanyID
 * ties the calls together: Select, Update and Delete filter on it, so it must be set first, while
 * Insert leaves it out of the statement and refreshes it from the returned table.
 */
using System;
using System.Data;
using System.Globalization;


namespace CalvaLia
{
	/// <summary>
	/// Summary description for csListInsCompanies.
	/// </summary>
	public class csListInsCompanies
	{
		#region Properties
		/// <summary>
		/// Holds the last table csData returned from a select or insert; it is null until one of
		/// those succeeds, and Update and Delete never touch it.
		/// </summary>
		private DataTable dtDataOut;
		public DataTable DataOut
		{
			get{return dtDataOut;}
			set{dtDataOut = value;}
		}
		/// <summary>
		/// Empty means no error recorded. The methods assign it only when csData reports a message
		/// and never reset it, so a message from an earlier call stays visible after a later
		/// successful one.
		/// </summary>
		private string sErrorReturn = "";
		public string ErrorReturn
		{
			get{return sErrorReturn;}
			set{sErrorReturn = value;}
		}
		/// <summary>
		/// Key spliced into the WHERE clause of the single-row select, update and delete; it is 0
		/// until set by the caller, by SelectListInsCompanies from the loaded row, or by
		/// InsertListInsCompanies.
		/// </summary>
		private long lInsCompanyID = 0;
		public long InsCompanyID
		{
			get{return lInsCompanyID;}
			set{lInsCompanyID = value;}
		}
		private string sCompanyName = "";
		public string CompanyName
		{
			get{return sCompanyName;}
			set{sCompanyName = value;}
		}
		private string sFirstName = "";
		public string FirstName
		{
			get{return sFirstName;}
			set{sFirstName = value;}
		}
		private string sMiddleIN = "";
		public string MiddleIN
		{
			get{return sMiddleIN;}
			set{sMiddleIN = value;}
		}
		private string sLastName = "";
		public string LastName
		{
			get{return sLastName;}
			set{sLastName = value;}
		}
		private string sJrSr = "";
		public string JrSr
		{
			get{return sJrSr;}
			set{sJrSr = value;}
		}
		private string sAddr1 = "";
		public string Addr1
		{
			get{return sAddr1;}
			set{sAddr1 = value;}
		}
		private string sAddr2 = "";
		public string Addr2
		{
			get{return sAddr2;}
			set{sAddr2 = value;}
		}
		private string sCity = "";
		public string City
		{
			get{return sCity;}
			set{sCity = value;}
		}
		private string sState = "";
		public string State
		{
			get{return sState;}
			set{sState = value;}
		}
		private string sZip = "";
		public string Zip
		{
			get{return sZip;}
			set{sZip = value;}
		}
		private string sPhone = "";
		public string Phone
		{
			get{return sPhone;}
			set{sPhone = value;}
		}
		private string sFax = "";
		public string Fax
		{
			get{return sFax;}
			set{sFax = value;}
		}
		private string sEmail = "";
		public string Email
		{
			get{return sEmail;}
			set{sEmail = value;}
		}
		private string sWebsite = "";
		public string Website
		{
			get{return sWebsite;}
			set{sWebsite = value;}
		}
		private string sContractNumber = "";
		public string ContractNumber
		{
			get{return sContractNumber;}
			set{sContractNumber = value;}
		}
		private long lContractMiles = 0;
		public long ContractMiles
		{
			get{return lContractMiles;}
			set{lContractMiles = value;}
		}
		private long lContractTerm = 0;
		public long ContractTerm
		{
			get{return lContractTerm;}
			set{lContractTerm = value;}
		}
		private double dContractCost = 0;
		public double ContractCost
		{
			get{return dContractCost;}
			set{dContractCost = value;}
		}
		private double dContractPrice = 0;
		public double ContractPrice
		{
			get{return dContractPrice;}
			set{dContractPrice = value;}
		}
		private double dContractDeductable = 0;
		public double ContractDeductable
		{
			get{return dContractDeductable;}
			set{dContractDeductable = value;}
		}
		private string sFedTaxNum = "";
		public string FedTaxNum
		{
			get{return sFedTaxNum;}
			set{sFedTaxNum = value;}
		}
		private string sStateTaxNum = "";
		public string StateTaxNum
		{
			get{return sStateTaxNum;}
			set{sStateTaxNum = value;}
		}
		private string sNotes = "";
		public string Notes
		{
			get{return sNotes;}
			set{sNotes = value;}
		}

		#endregion

		#region SQL
		/// <summary>
		/// Lets a value sit inside a single-quoted SQL literal by doubling each apostrophe, so it's
		/// becomes it''s; null turns into an empty string, which the callers then write as ''.
		/// </summary>
		private static string EscapeSql(string sValue)
		{
			return sValue == null ? "" : sValue.Replace("'", "''");
		}

		/// <summary>
		/// Builds the single-row SELECT. Every column listed here is read back by name in
		/// SelectListInsCompanies, so a rename must be made in both places. The key is appended as
		/// bare digits: InsCompanyID 42 gives ...WHERE InsCompanyID = 42, and the default 0 matches
		/// only a row keyed 0.
		/// </summary>
		private string ReturnSelectListInsCompaniesSQL()
		{
			//No Inserting of data for security...
			string sReturn = "";
			sReturn = sReturn + "SELECT ";
			sReturn = sReturn + "InsCompanyID ";
			sReturn = sReturn + ",CompanyName ";
			sReturn = sReturn + ",FirstName ";
			sReturn = sReturn + ",MiddleIN ";
			sReturn = sReturn + ",LastName ";
			sReturn = sReturn + ",JrSr ";
			sReturn = sReturn + ",Addr1 ";
			sReturn = sReturn + ",Addr2 ";
			sReturn = sReturn + ",City ";
			sReturn = sReturn + ",State ";
			sReturn = sReturn + ",Zip ";
			sReturn = sReturn + ",Phone ";
			sReturn = sReturn + ",Fax ";
			sReturn = sReturn + ",Email ";
			sReturn = sReturn + ",Website ";
			sReturn = sReturn + ",ContractNumber ";
			sReturn = sReturn + ",ContractMiles ";
			sReturn = sReturn + ",ContractTerm ";
			sReturn = sReturn + ",ContractCost ";
			sReturn = sReturn + ",ContractPrice ";
			sReturn = sReturn + ",ContractDeductable ";
			sReturn = sReturn + ",FedTaxNum ";
			sReturn = sReturn + ",StateTaxNum ";
			sReturn = sReturn + ",Notes ";
			sReturn = sReturn + "FROM tblListInsCompanies ";
			sReturn = sReturn + "WHERE InsCompanyID = " + lInsCompanyID ;

			return sReturn;
		}

		/// <summary>
		/// Builds an UPDATE that overwrites every non-key column with the current property values,
		/// so fields the caller never set are written as '' or 0 rather than left alone. Strings
		/// are quoted after EscapeSql, while the two longs and three doubles go in unquoted.
		/// </summary>
		private string ReturnUpdateListInsCompaniesSQL()
		{
			string sReturn = "";
			sReturn = sReturn + "Update ";
			sReturn = sReturn + "tblListInsCompanies ";
			sReturn = sReturn + "Set ";
			sReturn = sReturn + "CompanyName = '" + EscapeSql(sCompanyName) + "' ";
			sReturn = sReturn + ", FirstName = '" + EscapeSql(sFirstName) + "'";
			sReturn = sReturn + ", MiddleIN = '" + EscapeSql(sMiddleIN) + "'";
			sReturn = sReturn + ", LastName = '" + EscapeSql(sLastName) + "'";
			sReturn = sReturn + ", JrSr = '" + EscapeSql(sJrSr) + "'";
			sReturn = sReturn + ", Addr1 = '" + EscapeSql(sAddr1) + "'";
			sReturn = sReturn + ", Addr2 = '" + EscapeSql(sAddr2) + "'";
			sReturn = sReturn + ", City = '" + EscapeSql(sCity) + "'";
			sReturn = sReturn + ", State = '" + EscapeSql(sState) + "'";
			sReturn = sReturn + ", Zip = '" + EscapeSql(sZip) + "'";
			sReturn = sReturn + ", Phone = '" + EscapeSql(sPhone) + "'";
			sReturn = sReturn + ", Fax = '" + EscapeSql(sFax) + "'";
			sReturn = sReturn + ", Email = '" + EscapeSql(sEmail) + "'";
			sReturn = sReturn + ", Website = '" + EscapeSql(sWebsite) + "'";
			sReturn = sReturn + ", ContractNumber = '" + EscapeSql(sContractNumber) + "'";
			// Longs are concatenated as plain digits with no quotes, for example ContractMiles =
			// 36000.
			sReturn = sReturn + ", ContractMiles = " + lContractMiles;
			sReturn = sReturn + ", ContractTerm = " + lContractTerm;
			// Each double is written with the invariant culture, so 99.95 keeps its point even
			// where the comma is the decimal separator.
			sReturn = sReturn + ", ContractCost = " + dContractCost.ToString(CultureInfo.InvariantCulture);
			sReturn = sReturn + ", ContractPrice = " + dContractPrice.ToString(CultureInfo.InvariantCulture);
			sReturn = sReturn + ", ContractDeductable = " + dContractDeductable.ToString(CultureInfo.InvariantCulture);
			sReturn = sReturn + ", FedTaxNum = '" + EscapeSql(sFedTaxNum) + "'";
			sReturn = sReturn + ", StateTaxNum = '" + EscapeSql(sStateTaxNum) + "'";
			sReturn = sReturn + ", Notes = '" + EscapeSql(sNotes) + "'";
			// The leading space keeps WHERE apart from the closing quote of the Notes value, which
			// is appended without a trailing space.
			sReturn = sReturn + " WHERE InsCompanyID = " + lInsCompanyID ;
			return sReturn;
		}

		/// <summary>
		/// Builds an INSERT whose column list and Values list pair up by position, so adding,
		/// removing or reordering a column needs the same change in both halves. InsCompanyID is in
		/// neither list; InsertListInsCompanies takes the new key from the returned table instead.
		/// </summary>
		private string ReturnInsertListInsCompaniesSQL()
		{
			string sReturn = "";
			sReturn = sReturn + "Insert Into ";
			sReturn = sReturn + "tblListInsCompanies ";
			sReturn = sReturn + "( ";
			sReturn = sReturn + "CompanyName ";
			sReturn = sReturn + ",FirstName ";
			sReturn = sReturn + ",MiddleIN ";
			sReturn = sReturn + ",LastName ";
			sReturn = sReturn + ",JrSr ";
			sReturn = sReturn + ",Addr1 ";
			sReturn = sReturn + ",Addr2 ";
			sReturn = sReturn + ",City ";
			sReturn = sReturn + ",State ";
			sReturn = sReturn + ",Zip ";
			sReturn = sReturn + ",Phone ";
			sReturn = sReturn + ",Fax ";
			sReturn = sReturn + ",Email ";
			sReturn = sReturn + ",Website ";
			sReturn = sReturn + ",ContractNumber ";
			sReturn = sReturn + ",ContractMiles ";
			sReturn = sReturn + ",ContractTerm ";
			sReturn = sReturn + ",ContractCost ";
			sReturn = sReturn + ",ContractPrice ";
			sReturn = sReturn + ",ContractDeductable ";
			sReturn = sReturn + ",FedTaxNum ";
			sReturn = sReturn + ",StateTaxNum ";
			sReturn = sReturn + ",Notes ";
			sReturn = sReturn + ")  ";
			sReturn = sReturn + "Values ";
			sReturn = sReturn + "( ";
			sReturn = sReturn + " '" + EscapeSql(sCompanyName) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sFirstName) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sMiddleIN) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sLastName) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sJrSr) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sAddr1) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sAddr2) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sCity) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sState) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sZip) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sPhone) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sFax) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sEmail) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sWebsite) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sContractNumber) + "' ";
			sReturn = sReturn + ", " + lContractMiles;
			sReturn = sReturn + ", " + lContractTerm;
			sReturn = sReturn + ", " + dContractCost.ToString(CultureInfo.InvariantCulture);
			sReturn = sReturn + ", " + dContractPrice.ToString(CultureInfo.InvariantCulture);
			sReturn = sReturn + ", " + dContractDeductable.ToString(CultureInfo.InvariantCulture);
			sReturn = sReturn + ", '" + EscapeSql(sFedTaxNum) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sStateTaxNum) + "' ";
			sReturn = sReturn + ", '" + EscapeSql(sNotes) + "' ";
			sReturn = sReturn + ") ";

			return sReturn;
		}

		/// <summary>
		/// Builds a DELETE limited to the current InsCompanyID; with the default 0 it targets only
		/// a row keyed 0.
		/// </summary>
		private string ReturnDeleteListInsCompaniesSQL()
		{
			string sReturn = "";
			sReturn = sReturn + "Delete ";
			sReturn = sReturn + "FROM tblListInsCompanies ";
			sReturn = sReturn + "WHERE InsCompanyID = " + lInsCompanyID;
			return sReturn;
		}

		/// <summary>
		/// Uses the same column list as the single-row select but adds no WHERE and no ORDER BY, so
		/// every row of tblListInsCompanies comes back in whatever order the database gives.
		/// </summary>
		private string ReturnSelectAllListInsCompaniesSQL()
		{
			string sReturn = "";
			sReturn = sReturn + "SELECT ";
			sReturn = sReturn + "InsCompanyID ";
			sReturn = sReturn + ",CompanyName ";
			sReturn = sReturn + ",FirstName ";
			sReturn = sReturn + ",MiddleIN ";
			sReturn = sReturn + ",LastName ";
			sReturn = sReturn + ",JrSr ";
			sReturn = sReturn + ",Addr1 ";
			sReturn = sReturn + ",Addr2 ";
			sReturn = sReturn + ",City ";
			sReturn = sReturn + ",State ";
			sReturn = sReturn + ",Zip ";
			sReturn = sReturn + ",Phone ";
			sReturn = sReturn + ",Fax ";
			sReturn = sReturn + ",Email ";
			sReturn = sReturn + ",Website ";
			sReturn = sReturn + ",ContractNumber ";
			sReturn = sReturn + ",ContractMiles ";
			sReturn = sReturn + ",ContractTerm ";
			sReturn = sReturn + ",ContractCost ";
			sReturn = sReturn + ",ContractPrice ";
			sReturn = sReturn + ",ContractDeductable ";
			sReturn = sReturn + ",FedTaxNum ";
			sReturn = sReturn + ",StateTaxNum ";
			sReturn = sReturn + ",Notes ";
			sReturn = sReturn + "FROM tblListInsCompanies ";
			return sReturn;
		}
		#endregion

		#region Methods
		/// <summary>
		/// Loads one company into the properties by InsCompanyID. On success DataOut is replaced by
		/// the result table even when that table is empty, and with no rows the properties keep
		/// their old values. When there are rows, only the first is read.
		/// </summary>
		public void SelectListInsCompanies()
		{
			string sSQL = ReturnSelectListInsCompaniesSQL();
			CalvaLia.csGlobal oGlobal = new CalvaLia.csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			DataRow r = null;
			//Set the properties
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			oData.FillDataTableVistaDB();
			if (oData.ErrorReturn == "")
			{
				this.dtDataOut = oData.DataOut;
				if (dtDataOut.Rows.Count > 0)
				{
					r = dtDataOut.Rows[0];			
					// A DBNull column converts to "" through ToString, so each test skips NULL
					// columns and the matching property keeps its previous value rather than being
					// blanked. An object reused across selects therefore keeps earlier values
					// wherever the new row holds NULL.
					if (r["InsCompanyID"].ToString() != "") 
					{
						// Convert.ToInt64 parses the text with the current culture. Text that is
						// not a whole number, such as 12.5, throws FormatException, and nothing in
						// this method catches it.
						this.InsCompanyID = Convert.ToInt64(r["InsCompanyID"].ToString()); 
					}
					if (r["CompanyName"].ToString() != "") 
					{
						this.CompanyName = r["CompanyName"].ToString(); 
					}
					if (r["FirstName"].ToString() != "") 
					{
						this.FirstName = r["FirstName"].ToString(); 
					}
					if (r["MiddleIN"].ToString() != "") 
					{
						this.MiddleIN = r["MiddleIN"].ToString(); 
					}
					if (r["LastName"].ToString() != "") 
					{
						this.LastName = r["LastName"].ToString(); 
					}
					if (r["JrSr"].ToString() != "") 
					{
						this.JrSr = r["JrSr"].ToString(); 
					}
					if (r["Addr1"].ToString() != "") 
					{
						this.Addr1 = r["Addr1"].ToString(); 
					}
					if (r["Addr2"].ToString() != "") 
					{
						this.Addr2 = r["Addr2"].ToString(); 
					}
					if (r["City"].ToString() != "") 
					{
						this.City = r["City"].ToString(); 
					}
					if (r["State"].ToString() != "") 
					{
						this.State = r["State"].ToString(); 
					}
					if (r["Zip"].ToString() != "") 
					{
						this.Zip = r["Zip"].ToString(); 
					}
					if (r["Phone"].ToString() != "") 
					{
						this.Phone = r["Phone"].ToString(); 
					}
					if (r["Fax"].ToString() != "") 
					{
						this.Fax = r["Fax"].ToString(); 
					}
					if (r["Email"].ToString() != "") 
					{
						this.Email = r["Email"].ToString(); 
					}
					if (r["Website"].ToString() != "") 
					{
						this.Website = r["Website"].ToString(); 
					}
					if (r["ContractNumber"].ToString() != "") 
					{
						this.ContractNumber = r["ContractNumber"].ToString(); 
					}
					if (r["ContractMiles"].ToString() != "") 
					{
						this.ContractMiles = Convert.ToInt64(r["ContractMiles"].ToString()); 
					}
					if (r["ContractTerm"].ToString() != "") 
					{
						this.ContractTerm = Convert.ToInt64(r["ContractTerm"].ToString()); 
					}
					if (r["ContractCost"].ToString() != "") 
					{
						// The amount is parsed with the current culture, matching the format the
						// ToString call above gave it.
						this.ContractCost = Convert.ToDouble(r["ContractCost"].ToString()); 
					}
					if (r["ContractPrice"].ToString() != "") 
					{
						this.ContractPrice = Convert.ToDouble(r["ContractPrice"].ToString()); 
					}
					if (r["ContractDeductable"].ToString() != "") 
					{
						this.ContractDeductable = Convert.ToDouble(r["ContractDeductable"].ToString()); 
					}
					if (r["FedTaxNum"].ToString() != "") 
					{
						this.FedTaxNum = r["FedTaxNum"].ToString(); 
					}
					if (r["StateTaxNum"].ToString() != "") 
					{
						this.StateTaxNum = r["StateTaxNum"].ToString(); 
					}
					if (r["Notes"].ToString() != "") 
					{
						this.Notes = r["Notes"].ToString(); 
					}
				}
			}		
			else
			{
				// Writes the field directly, while the other methods go through the ErrorReturn
				// property; both reach the same field.
				this.sErrorReturn = oData.ErrorReturn;
			}
			// Only drops the local reference; nothing here closes or disposes the csData instance.
			oData = null;	
		}

		/// <summary>
		/// Runs the UPDATE built from all current properties through csData.UpdateDataVistaDB.
		/// Success leaves no trace on this object, so a non-empty ErrorReturn is the only sign of
		/// failure. Because the statement rewrites each column, load the row with
		/// SelectListInsCompanies first or set every property.
		/// </summary>
		public void UpdateListInsCompanies()
		{
			string sSQL = ReturnUpdateListInsCompaniesSQL();
			CalvaLia.csGlobal oGlobal = new CalvaLia.csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			//Set the properties
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			oData.UpdateDataVistaDB();
			if (oData.ErrorReturn != "")
			{
				this.ErrorReturn = oData.ErrorReturn;
			}
			oData = null;				
		}

		/// <summary>
		/// Runs the INSERT. On success it replaces DataOut with csData's table and, if that table
		/// has rows, sets InsCompanyID from the first cell of its last row; a final row whose first
		/// cell is 57 leaves InsCompanyID = 57. That cell must hold whole-number text. On failure
		/// InsCompanyID and DataOut keep their prior values.
		/// </summary>
		public void InsertListInsCompanies()
		{
			string sSQL = ReturnInsertListInsCompaniesSQL();
			CalvaLia.csGlobal oGlobal = new CalvaLia.csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			DataRow r = null;
			//Set the properties
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			oData.InsertDataVistaDB();
			if (oData.ErrorReturn != "")
			{
				this.ErrorReturn = oData.ErrorReturn;
			}
			else
			{
				this.dtDataOut = oData.DataOut;
				if (dtDataOut.Rows.Count > 0)
				{
					r = dtDataOut.Rows[dtDataOut.Rows.Count-1];
					this.lInsCompanyID = Convert.ToInt64(r[0].ToString()); 
				}
			}			
			oData = null;	
		}

		/// <summary>
		/// Deletes by InsCompanyID, sending the DELETE through UpdateDataVistaDB, the same csData
		/// call used for updates. The properties and DataOut are not changed, so the object still
		/// holds the deleted row's values afterwards.
		/// </summary>
		public void DeleteListInsCompanies()
		{
			string sSQL = ReturnDeleteListInsCompaniesSQL();
			CalvaLia.csGlobal oGlobal = new CalvaLia.csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			//Set the properties
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			oData.UpdateDataVistaDB();
			if (oData.ErrorReturn != "")
			{
				this.ErrorReturn = oData.ErrorReturn;
			}
			oData = null;				
		}

		/// <summary>
		/// Fills DataOut with every company row and leaves the single-row properties untouched. On
		/// failure the error goes to ErrorReturn and DataOut keeps its previous table.
		/// </summary>
		public void SelectAllListInsCompanies()
		{
			string sSQL = ReturnSelectAllListInsCompaniesSQL();
			CalvaLia.csGlobal oGlobal = new CalvaLia.csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			//Set the properties
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			oData.FillDataTableVistaDB();
			if (oData.ErrorReturn == "")
			{
				this.dtDataOut = oData.DataOut;
			}
			else
			{
				this.sErrorReturn = oData.ErrorReturn;
			}
			oData = null;	
		}
		#endregion

	}
}
