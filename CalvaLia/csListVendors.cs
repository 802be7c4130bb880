/*
 * Maps one row of tblListVendors onto properties and moves it to and from the database through
 * PrilaNia.csData, in the same way for select, update, insert and delete. Each public method turns
 * the current fields into SQL text with a private builder and passes it, with the connection from
 * a fresh CalvaLia.csGlobal, to a fresh csData. It then copies back the result table, the loaded
 * columns, a new key or an error message. VendorID is the filter for the single-row select, update
 * and delete, so it must be set before those calls, and InsertListVendors refreshes it afterwards.
 * Strings go through EscapeSql, dates use a fixed invariant pattern and doubles use the invariant
 * culture.
 */
using System;
using System.Data;
using System.Globalization;


namespace CalvaLia
{
	/// <summary>
	/// Summary description for csListVendors.
	/// </summary>
	public class csListVendors
	{
		#region Properties
		/// <summary>
		/// Holds the last table from a successful select or insert; it is null before then, and
		/// update and delete never touch it.
		/// </summary>
		private DataTable dtDataOut;
		public DataTable DataOut
		{
			get{return dtDataOut;}
			set{dtDataOut = value;}
		}
		/// <summary>
		/// Set only when csData reports a message. No method here resets it to empty, so it can
		/// still show an earlier failure after a later call succeeds.
		/// </summary>
		private string sErrorReturn = "";
		public string ErrorReturn
		{
			get{return sErrorReturn;}
			set{sErrorReturn = value;}
		}
		/// <summary>
		/// Key used in the WHERE clause of the single-row select, update and delete; it is 0 until
		/// assigned by the caller, by SelectListVendors or by InsertListVendors.
		/// </summary>
		private long lVendorID = 0;
		public long VendorID
		{
			get{return lVendorID;}
			set{lVendorID = value;}
		}
		/// <summary>
		/// Held and written as quoted text, unlike AcctID, which is a long written without quotes.
		/// </summary>
		private string sPaytermsID = "";
		public string PaytermsID
		{
			get{return sPaytermsID;}
			set{sPaytermsID = value;}
		}
		private long lAcctID = 0;
		public long AcctID
		{
			get{return lAcctID;}
			set{lAcctID = value;}
		}
		private string sLookupCode = "";
		public string LookupCode
		{
			get{return sLookupCode;}
			set{sLookupCode = value;}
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
		private string sLastName = "";
		public string LastName
		{
			get{return sLastName;}
			set{sLastName = value;}
		}
		private string sAddress = "";
		public string Address
		{
			get{return sAddress;}
			set{sAddress = value;}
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
		private string semail = "";
		public string email
		{
			get{return semail;}
			set{semail = value;}
		}
		private string swebsite = "";
		public string website
		{
			get{return swebsite;}
			set{swebsite = value;}
		}
		/// <summary>
		/// The date fields default to the date the object was created, at midnight, so an insert or
		/// update that never sets them stores that date rather than a blank.
		/// </summary>
		private DateTime dDateStarted = DateTime.Today;
		public DateTime DateStarted
		{
			get{return dDateStarted;}
			set{dDateStarted = value;}
		}
		/// <summary>
		/// Held as a long and written without quotes, so a value with leading zeros such as 0123
		/// round-trips as 123.
		/// </summary>
		private long lFedTaxNo = 0;
		public long FedTaxNo
		{
			get{return lFedTaxNo;}
			set{lFedTaxNo = value;}
		}
		private long lStateTaxNo = 0;
		public long StateTaxNo
		{
			get{return lStateTaxNo;}
			set{lStateTaxNo = value;}
		}
		private DateTime dLastCrg = DateTime.Today;
		public DateTime LastCrg
		{
			get{return dLastCrg;}
			set{dLastCrg = value;}
		}
		private double dAmtLastCrg = 0;
		public double AmtLastCrg
		{
			get{return dAmtLastCrg;}
			set{dAmtLastCrg = value;}
		}
		private DateTime dLastPayment = DateTime.Today;
		public DateTime LastPayment
		{
			get{return dLastPayment;}
			set{dLastPayment = value;}
		}
		private double dAmtLastPayment = 0;
		public double AmtLastPayment
		{
			get{return dAmtLastPayment;}
			set{dAmtLastPayment = value;}
		}
		private double dCreditLimit = 0;
		public double CreditLimit
		{
			get{return dCreditLimit;}
			set{dCreditLimit = value;}
		}
		private string sComments = "";
		public string Comments
		{
			get{return sComments;}
			set{sComments = value;}
		}
		private string sUserID = "";
		public string UserID
		{
			get{return sUserID;}
			set{sUserID = value;}
		}

		#endregion

		#region SQL
		/// <summary>
		/// Doubles each apostrophe so the value can sit between single quotes, so it's becomes
		/// it''s; null is turned into an empty string.
		/// </summary>
		private static string EscapeSql(string sValue)
		{
			return sValue == null ? "" : sValue.Replace("'", "''");
		}

		/// <summary>
		/// Builds the single-row SELECT. Its column names must stay in step with the names
		/// SelectListVendors reads from the row. With VendorID 15 the text ends ...WHERE VendorID =
		/// 15.
		/// </summary>
		private string ReturnSelectListVendorsSQL()
		{
			//No Inserting of data for security...
			string sReturn = "";
      sReturn = sReturn + "SELECT ";
      sReturn = sReturn + "VendorID ";
      sReturn = sReturn + ",PaytermsID ";
      sReturn = sReturn + ",AcctID ";
      sReturn = sReturn + ",LookupCode ";
      sReturn = sReturn + ",CompanyName ";
      sReturn = sReturn + ",FirstName ";
      sReturn = sReturn + ",LastName ";
      sReturn = sReturn + ",Address ";
      sReturn = sReturn + ",City ";
      sReturn = sReturn + ",State ";
      sReturn = sReturn + ",Zip ";
      sReturn = sReturn + ",Phone ";
      sReturn = sReturn + ",Fax ";
      sReturn = sReturn + ",email ";
      sReturn = sReturn + ",website ";
      sReturn = sReturn + ",DateStarted ";
      sReturn = sReturn + ",FedTaxNo ";
      sReturn = sReturn + ",StateTaxNo ";
      sReturn = sReturn + ",LastCrg ";
      sReturn = sReturn + ",AmtLastCrg ";
      sReturn = sReturn + ",LastPayment ";
      sReturn = sReturn + ",AmtLastPayment ";
      sReturn = sReturn + ",CreditLimit ";
      sReturn = sReturn + ",Comments ";
      sReturn = sReturn + ",UserID ";
      sReturn = sReturn + "FROM tblListVendors ";
      sReturn = sReturn + "WHERE VendorID = " + lVendorID ;

			return sReturn;
		}

		/// <summary>
		/// Uses the same column list as the single-row query with no WHERE and no ORDER BY, so
		/// every vendor row comes back in the database's own order.
		/// </summary>
		private string ReturnSelectALLListVendorsSQL()
		{
			//No Inserting of data for security...
			string sReturn = "";
      sReturn = sReturn + "SELECT ";
      sReturn = sReturn + "VendorID ";
      sReturn = sReturn + ",PaytermsID ";
      sReturn = sReturn + ",AcctID ";
      sReturn = sReturn + ",LookupCode ";
      sReturn = sReturn + ",CompanyName ";
      sReturn = sReturn + ",FirstName ";
      sReturn = sReturn + ",LastName ";
      sReturn = sReturn + ",Address ";
      sReturn = sReturn + ",City ";
      sReturn = sReturn + ",State ";
      sReturn = sReturn + ",Zip ";
      sReturn = sReturn + ",Phone ";
      sReturn = sReturn + ",Fax ";
      sReturn = sReturn + ",email ";
      sReturn = sReturn + ",website ";
      sReturn = sReturn + ",DateStarted ";
      sReturn = sReturn + ",FedTaxNo ";
      sReturn = sReturn + ",StateTaxNo ";
      sReturn = sReturn + ",LastCrg ";
      sReturn = sReturn + ",AmtLastCrg ";
      sReturn = sReturn + ",LastPayment ";
      sReturn = sReturn + ",AmtLastPayment ";
      sReturn = sReturn + ",CreditLimit ";
      sReturn = sReturn + ",Comments ";
      sReturn = sReturn + ",UserID ";
      sReturn = sReturn + "FROM tblListVendors ";

			return sReturn;
		}


		/// <summary>
		/// Builds an UPDATE that rewrites every non-key column from the current properties, so any
		/// field left at its default is stored as '', 0 or the default date. AcctID, FedTaxNo and
		/// StateTaxNo are spliced in without quotes, and the dates inside quotes.
		/// </summary>
		private string ReturnUpdateListVendorsSQL()
		{
			string sReturn = "";
      sReturn = sReturn + "Update ";
      sReturn = sReturn + "tblListVendors ";
      sReturn = sReturn + "Set ";
      sReturn = sReturn + "PaytermsID = '" + EscapeSql(sPaytermsID) + "' ";
      sReturn = sReturn + ", AcctID = " + lAcctID;
      sReturn = sReturn + ", LookupCode = '" + EscapeSql(sLookupCode) + "'";
      sReturn = sReturn + ", CompanyName = '" + EscapeSql(sCompanyName) + "'";
      sReturn = sReturn + ", FirstName = '" + EscapeSql(sFirstName) + "'";
      sReturn = sReturn + ", LastName = '" + EscapeSql(sLastName) + "'";
      sReturn = sReturn + ", Address = '" + EscapeSql(sAddress) + "'";
      sReturn = sReturn + ", City = '" + EscapeSql(sCity) + "'";
      sReturn = sReturn + ", State = '" + EscapeSql(sState) + "'";
      sReturn = sReturn + ", Zip = '" + EscapeSql(sZip) + "'";
      sReturn = sReturn + ", Phone = '" + EscapeSql(sPhone) + "'";
      sReturn = sReturn + ", Fax = '" + EscapeSql(sFax) + "'";
      sReturn = sReturn + ", email = '" + EscapeSql(semail) + "'";
      sReturn = sReturn + ", website = '" + EscapeSql(swebsite) + "'";
      // A DateTime is written as invariant yyyy-MM-dd HH:mm:ss text, e.g. 2021-03-04 00:00:00.
      sReturn = sReturn + ", DateStarted = '" + dDateStarted.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
      sReturn = sReturn + ", FedTaxNo = " + lFedTaxNo;
      sReturn = sReturn + ", StateTaxNo = " + lStateTaxNo;
      sReturn = sReturn + ", LastCrg = '" + dLastCrg.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
      // Doubles are written with the invariant culture, so 1234.5 always prints as 1234.5
      // whatever the current culture's decimal separator is.
      sReturn = sReturn + ", AmtLastCrg = " + dAmtLastCrg.ToString(CultureInfo.InvariantCulture);
      sReturn = sReturn + ", LastPayment = '" + dLastPayment.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
      sReturn = sReturn + ", AmtLastPayment = " + dAmtLastPayment.ToString(CultureInfo.InvariantCulture);
      sReturn = sReturn + ", CreditLimit = " + dCreditLimit.ToString(CultureInfo.InvariantCulture);
      sReturn = sReturn + ", Comments = '" + EscapeSql(sComments) + "'";
      sReturn = sReturn + ", UserID = '" + EscapeSql(sUserID) + "'";
      // The leading space separates WHERE from the closing quote of the UserID value, which is
      // appended without a trailing space.
      sReturn = sReturn + " WHERE VendorID = " + lVendorID ;
			return sReturn;
		}

		/// <summary>
		/// Builds an INSERT whose column list and Values list pair up by position, so a column
		/// added or moved in one half must be mirrored in the other. VendorID is absent from both,
		/// and InsertListVendors reads the new key back from the returned table.
		/// </summary>
		private string ReturnInsertListVendorsSQL()
		{
			string sReturn = "";
			sReturn = sReturn + "Insert Into ";
			sReturn = sReturn + "tblListVendors ";
			sReturn = sReturn + "( ";
      sReturn = sReturn + "PaytermsID ";
      sReturn = sReturn + ",AcctID ";
      sReturn = sReturn + ",LookupCode ";
      sReturn = sReturn + ",CompanyName ";
      sReturn = sReturn + ",FirstName ";
      sReturn = sReturn + ",LastName ";
      sReturn = sReturn + ",Address ";
      sReturn = sReturn + ",City ";
      sReturn = sReturn + ",State ";
      sReturn = sReturn + ",Zip ";
      sReturn = sReturn + ",Phone ";
      sReturn = sReturn + ",Fax ";
      sReturn = sReturn + ",email ";
      sReturn = sReturn + ",website ";
      sReturn = sReturn + ",DateStarted ";
      sReturn = sReturn + ",FedTaxNo ";
      sReturn = sReturn + ",StateTaxNo ";
      sReturn = sReturn + ",LastCrg ";
      sReturn = sReturn + ",AmtLastCrg ";
      sReturn = sReturn + ",LastPayment ";
      sReturn = sReturn + ",AmtLastPayment ";
      sReturn = sReturn + ",CreditLimit ";
      sReturn = sReturn + ",Comments ";
      sReturn = sReturn + ",UserID ";
			sReturn = sReturn + ")  ";
			sReturn = sReturn + "Values ";
			sReturn = sReturn + "( ";
      sReturn = sReturn + " '" + EscapeSql(sPaytermsID) + "' ";
      sReturn = sReturn + ", " + lAcctID;
      sReturn = sReturn + ", '" + EscapeSql(sLookupCode) + "' ";
      sReturn = sReturn + ", '" + EscapeSql(sCompanyName) + "' ";
      sReturn = sReturn + ", '" + EscapeSql(sFirstName) + "' ";
      sReturn = sReturn + ", '" + EscapeSql(sLastName) + "' ";
      sReturn = sReturn + ", '" + EscapeSql(sAddress) + "' ";
      sReturn = sReturn + ", '" + EscapeSql(sCity) + "' ";
      sReturn = sReturn + ", '" + EscapeSql(sState) + "' ";
      sReturn = sReturn + ", '" + EscapeSql(sZip) + "' ";
      sReturn = sReturn + ", '" + EscapeSql(sPhone) + "' ";
      sReturn = sReturn + ", '" + EscapeSql(sFax) + "' ";
      sReturn = sReturn + ", '" + EscapeSql(semail) + "' ";
      sReturn = sReturn + ", '" + EscapeSql(swebsite) + "' ";
      // Dates are quoted like strings but skip EscapeSql, since the fixed pattern yields only
      // digits, dashes, colons and a space.
      sReturn = sReturn + ", '" + dDateStarted.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
      sReturn = sReturn + ", " + lFedTaxNo;
      sReturn = sReturn + ", " + lStateTaxNo;
      sReturn = sReturn + ", '" + dLastCrg.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
      sReturn = sReturn + ", " + dAmtLastCrg.ToString(CultureInfo.InvariantCulture);
      sReturn = sReturn + ", '" + dLastPayment.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
      sReturn = sReturn + ", " + dAmtLastPayment.ToString(CultureInfo.InvariantCulture);
      sReturn = sReturn + ", " + dCreditLimit.ToString(CultureInfo.InvariantCulture);
      sReturn = sReturn + ", '" + EscapeSql(sComments) + "' ";
      sReturn = sReturn + ", '" + EscapeSql(sUserID) + "' ";
			sReturn = sReturn + ") ";
			return sReturn;
		}


		/// <summary>
		/// Builds a DELETE limited to the current VendorID; at the default 0 it affects only a row
		/// with key 0.
		/// </summary>
		private string ReturnDeleteListVendorsSQL()
		{
			string sReturn = "";
			sReturn = sReturn + "Delete ";
			sReturn = sReturn + "FROM tblListVendors ";
			sReturn = sReturn + "WHERE VendorID = " + lVendorID;
			return sReturn;
		}
		#endregion

		#region Methods
		/// <summary>
		/// Loads one vendor by VendorID into the properties from the first row of the result. An
		/// empty result still replaces DataOut but leaves every property as it was.
		/// </summary>
		public void SelectListVendors()
		{
			string sSQL = ReturnSelectListVendorsSQL();
			CalvaLia.csGlobal oGlobal = new CalvaLia.csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			DataRow r = null;
			//Set the properties
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			oData.FillDataTableVistaDB();
            
			// DataOut and the properties are replaced only when csData reports no error. Otherwise
			// they keep their earlier values and ErrorReturn carries the error.
			if (oData.ErrorReturn == "")
			{
				this.dtDataOut = oData.DataOut;
				if (dtDataOut.Rows.Count > 0)
				{
					r = dtDataOut.Rows[0];			
					// DBNull.ToString() yields "", so NULL columns are skipped and their
					// properties keep any earlier value instead of being reset.
					if (r["VendorID"].ToString() != "") 
					{
						// Convert.ToInt64 throws FormatException for text that is not a whole
						// number, and this method does not catch it.
						this.VendorID = Convert.ToInt64(r["VendorID"].ToString()); 
					}
					if (r["PaytermsID"].ToString() != "") 
					{
						this.PaytermsID = r["PaytermsID"].ToString(); 
					}
					if (r["AcctID"].ToString() != "") 
					{
						this.AcctID = Convert.ToInt64(r["AcctID"].ToString()); 
					}
					if (r["LookupCode"].ToString() != "") 
					{
						this.LookupCode = r["LookupCode"].ToString(); 
					}
					if (r["CompanyName"].ToString() != "") 
					{
						this.CompanyName = r["CompanyName"].ToString(); 
					}
					if (r["FirstName"].ToString() != "") 
					{
						this.FirstName = r["FirstName"].ToString(); 
					}
					if (r["LastName"].ToString() != "") 
					{
						this.LastName = r["LastName"].ToString(); 
					}
					if (r["Address"].ToString() != "") 
					{
						this.Address = r["Address"].ToString(); 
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
					if (r["email"].ToString() != "") 
					{
						this.email = r["email"].ToString(); 
					}
					if (r["website"].ToString() != "") 
					{
						this.website = r["website"].ToString(); 
					}
					if (r["DateStarted"].ToString() != "") 
					{
						// The DateTime column is turned into text and parsed back with
						// Convert.ToDateTime, both under the current culture. The default text has
						// no fractions of a second, so anything below a second is lost on the way.
						this.DateStarted = Convert.ToDateTime(r["DateStarted"].ToString()); 
					}
					if (r["FedTaxNo"].ToString() != "") 
					{
						this.FedTaxNo = Convert.ToInt64(r["FedTaxNo"].ToString()); 
					}
					if (r["StateTaxNo"].ToString() != "") 
					{
						this.StateTaxNo = Convert.ToInt64(r["StateTaxNo"].ToString()); 
					}
					if (r["LastCrg"].ToString() != "") 
					{
						this.LastCrg = Convert.ToDateTime(r["LastCrg"].ToString()); 
					}
					if (r["AmtLastCrg"].ToString() != "") 
					{
						this.AmtLastCrg = Convert.ToDouble(r["AmtLastCrg"].ToString()); 
					}
					if (r["LastPayment"].ToString() != "") 
					{
						this.LastPayment = Convert.ToDateTime(r["LastPayment"].ToString()); 
					}
					if (r["AmtLastPayment"].ToString() != "") 
					{
						this.AmtLastPayment = Convert.ToDouble(r["AmtLastPayment"].ToString()); 
					}
					if (r["CreditLimit"].ToString() != "") 
					{
						this.CreditLimit = Convert.ToDouble(r["CreditLimit"].ToString()); 
					}
					if (r["Comments"].ToString() != "") 
					{
						this.Comments = r["Comments"].ToString(); 
					}
					if (r["UserID"].ToString() != "") 
					{
						this.UserID = r["UserID"].ToString(); 
					}
				}
			}		
			else
			{
				this.ErrorReturn = oData.ErrorReturn;
			}
			oData = null;	
		}

		/// <summary>
		/// Runs the UPDATE through csData.UpdateDataVistaDB. Nothing on the object changes on
		/// success, so ErrorReturn is the only result to check. Because every column is rewritten,
		/// load the vendor with SelectListVendors before editing a few fields.
		/// </summary>
		public void UpdateListVendors()
		{
			string sSQL = ReturnUpdateListVendorsSQL();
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
		/// Runs the INSERT. On success DataOut becomes csData's table and, when it has rows,
		/// VendorID is parsed from the first cell of the last row, so 88 there gives VendorID = 88.
		/// On failure VendorID and DataOut keep their prior values.
		/// </summary>
		public void InsertListVendors()
		{
			string sSQL = ReturnInsertListVendorsSQL();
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
					this.lVendorID = Convert.ToInt64(r[0].ToString()); 
				}
			}			
			oData = null;	
		}

		/// <summary>
		/// Sends the DELETE through UpdateDataVistaDB, the same call used for updates. The
		/// properties still describe the removed vendor afterwards, and only ErrorReturn can
		/// change.
		/// </summary>
		public void DeleteListVendors()
		{
			string sSQL = ReturnDeleteListVendorsSQL();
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
		/// Fills DataOut with every vendor row and leaves the single-row properties untouched.
		/// </summary>
		public void SelectAllListVendors()
		{
			string sSQL = ReturnSelectALLListVendorsSQL();
			CalvaLia.csGlobal oGlobal = new CalvaLia.csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			//Set the properties
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			oData.FillDataTableVistaDB();
			// When the query fails, DataOut keeps its previous table and ErrorReturn carries the
			// error.
			if (oData.ErrorReturn == "")
			{
				this.dtDataOut = oData.DataOut;
			}
			else
			{
				this.ErrorReturn = oData.ErrorReturn;
			}
			oData = null;	
		}
		#endregion

	}
}
