/*
 * Maps single rows of two tables, tblListReconSupplier and tblDropAfterMarket, onto plain fields,
 * and builds SQL text for reading, updating, inserting and deleting those rows from the current
 * field values. Every public method follows the same path: build the SQL from a property getter,
 * create a csGlobal for its connection, hand connection and SQL to a new PrilaNia.csData, run one
 * fill, update or insert call, then copy any error text into ErrorReturn. The ID field is the
 * shared key: it must be set before select, update or delete, and a successful insert writes the
 * new ID back into it. DataOut holds whatever table the most recent successful select or insert
 * produced.
 */
using System;
using System.Data;
using System.Globalization;

namespace CalvaLia
{
	/// <summary>
	/// One reconditioning supplier row in tblListReconSupplier. Load it by setting ReconSupID and
	/// calling SelectListReconSupplier; the properties then feed Update, Insert and Delete.
	/// </summary>
	public class csListReconSupplier
	{
		#region variables
				
	/// <summary>
	/// Empty means no error has been recorded; the methods below only ever assign it on failure, so
	/// it keeps an earlier message until the caller clears it.
	/// </summary>
	private    string  sErrorReturn = "";
	/// <summary>
	/// Key used in the WHERE clause of the select, update and delete SQL; the insert SQL ignores it
	/// and the insert method overwrites it.
	/// </summary>
	private    long  lReconSupID = 0;
	private    string  sPaytermsID = "";
	private    long  lAcctID = 0;
	private    string  sLookupCode = "";
	private    string  sCompanyName = "";
	private    string  sFirstName = "";
	private    string  sLastName = "";
	private    string  sAddress = "";
	private    string  sCity = "";
	private    string  sState = "";
	private    string  sZip = "";
	private    string  sPhone = "";
	private    string  sFax = "";
	private    string  semail = "";
	private    string  sWebSite = "";
	/// <summary>
	/// The three dates default to today at 00:00:00, so an insert made without setting them stores
	/// the current date with a zero time.
	/// </summary>
	private    DateTime  dDateStarted = DateTime.Today;
	/// <summary>
	/// Tax numbers are held as long and written unquoted, so only whole-number values can pass
	/// through these properties.
	/// </summary>
	private    long  lFedTaxNo = 0;
	private    long  lStateTaxNo = 0;
	private    DateTime  dLastCrg = DateTime.Today;
	/// <summary>
	/// Amounts are double and are written with the invariant culture in the update and insert SQL.
	/// </summary>
	private    double  dAmtLastCrg = 0;
	private    DateTime  dLastPayment = DateTime.Today;
	private    double  dAmtLastPayment = 0;
	private    double  dCreditLimit = 0;
	private    string  sComments = "";
	/// <summary>
	/// Replaced by select, select-all and a successful insert; it is not read by any SQL builder.
	/// </summary>
	private DataTable dtDataOut;

		#endregion

		#region Properties

		/// <summary>
		/// The setter lets a caller swap in its own table, but no method here reads it back, so
		/// setting it has no effect on the SQL.
		/// </summary>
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
		/// <summary>
		/// Settable so a caller can reset it to empty before an update, insert or delete, since
		/// those calls never clear it.
		/// </summary>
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

	
	/// <summary>
	/// Must hold the target row's ID before SelectListReconSupplier, UpdateListReconSupplier or
	/// DeleteListReconSupplier is called.
	/// </summary>
	public long ReconSupID
	{
		get
		{
			return lReconSupID;
		}
		set
		{
			lReconSupID = value;
		}
	}

	/// <summary>
	/// Held and written as quoted text, unlike AcctID, which is a number.
	/// </summary>
	public string PaytermsID
	{
		get
		{
			return sPaytermsID;
		}
		set
		{
			sPaytermsID = value;
		}
	}

	public long AcctID
	{
		get
		{
			return lAcctID;
		}
		set
		{
			lAcctID = value;
		}
	}

	public string LookupCode
	{
		get
		{
			return sLookupCode;
		}
		set
		{
			sLookupCode = value;
		}
	}

	public string CompanyName
	{
		get
		{
			return sCompanyName;
		}
		set
		{
			sCompanyName = value;
		}
	}

	public string FirstName
	{
		get
		{
			return sFirstName;
		}
		set
		{
			sFirstName = value;
		}
	}

	public string LastName
	{
		get
		{
			return sLastName;
		}
		set
		{
			sLastName = value;
		}
	}

	public string Address
	{
		get
		{
			return sAddress;
		}
		set
		{
			sAddress = value;
		}
	}

	public string City
	{
		get
		{
			return sCity;
		}
		set
		{
			sCity = value;
		}
	}

	public string State
	{
		get
		{
			return sState;
		}
		set
		{
			sState = value;
		}
	}

	public string Zip
	{
		get
		{
			return sZip;
		}
		set
		{
			sZip = value;
		}
	}

	public string Phone
	{
		get
		{
			return sPhone;
		}
		set
		{
			sPhone = value;
		}
	}

	public string Fax
	{
		get
		{
			return sFax;
		}
		set
		{
			sFax = value;
		}
	}

	/// <summary>
	/// Lower-case name matches the column name used in every SQL builder and in the row reader.
	/// </summary>
	public string email
	{
		get
		{
			return semail;
		}
		set
		{
			semail = value;
		}
	}

	public string WebSite
	{
		get
		{
			return sWebSite;
		}
		set
		{
			sWebSite = value;
		}
	}

	public DateTime DateStarted
	{
		get
		{
			return dDateStarted;
		}
		set
		{
			dDateStarted = value;
		}
	}

	/// <summary>
	/// Written into SQL as a plain integer through long's default formatting.
	/// </summary>
	public long FedTaxNo
	{
		get
		{
			return lFedTaxNo;
		}
		set
		{
			lFedTaxNo = value;
		}
	}

	public long StateTaxNo
	{
		get
		{
			return lStateTaxNo;
		}
		set
		{
			lStateTaxNo = value;
		}
	}

	public DateTime LastCrg
	{
		get
		{
			return dLastCrg;
		}
		set
		{
			dLastCrg = value;
		}
	}

	public double AmtLastCrg
	{
		get
		{
			return dAmtLastCrg;
		}
		set
		{
			dAmtLastCrg = value;
		}
	}

	public DateTime LastPayment
	{
		get
		{
			return dLastPayment;
		}
		set
		{
			dLastPayment = value;
		}
	}

	public double AmtLastPayment
	{
		get
		{
			return dAmtLastPayment;
		}
		set
		{
			dAmtLastPayment = value;
		}
	}

	/// <summary>
	/// Written with the invariant culture, so 2500.75 becomes 2500.75 in the SQL even where the
	/// machine uses a comma for decimals.
	/// </summary>
	public double CreditLimit
	{
		get
		{
			return dCreditLimit;
		}
		set
		{
			dCreditLimit = value;
		}
	}

	public string Comments
	{
		get
		{
			return sComments;
		}
		set
		{
			sComments = value;
		}
	}

		#endregion

		#region Return SQL

		/// <summary>
		/// Doubles single quotes so text can sit inside a '...' literal, e.g. Joe's becomes Joe''s.
		/// Null becomes an empty literal instead of throwing.
		/// </summary>
		private static string EscapeSqlText(string value)
		{
			// A null string property would otherwise make Replace throw; this turns it into '' in
			// the SQL.
			if (value == null)
			{
				return "";
			}
			// Only single quotes are touched; all other characters, including backslashes, go into
			// the literal as they are.
			return value.Replace("'", "''");
		}

		/// <summary>
		/// Column order here matches the select-all query; the names must also match the ones
		/// SelectListReconSupplier reads from the row.
		/// </summary>
		private string ReturnSelectListReconSupplierSQL
		{
			get
			{
			
				string sSQL = "";
				
				// Each fragment ends in a space so the pieces stay separated once joined, e.g.
				// SELECT ReconSupID ,PaytermsID ,AcctID.
				sSQL = sSQL + "SELECT ";
				sSQL = sSQL + "ReconSupID ";
				sSQL = sSQL + ",PaytermsID ";
				sSQL = sSQL + ",AcctID ";
				sSQL = sSQL + ",LookupCode ";
				sSQL = sSQL + ",CompanyName ";
				sSQL = sSQL + ",FirstName ";
				sSQL = sSQL + ",LastName ";
				sSQL = sSQL + ",Address ";
				sSQL = sSQL + ",City ";
				sSQL = sSQL + ",State ";
				sSQL = sSQL + ",Zip ";
				sSQL = sSQL + ",Phone ";
				sSQL = sSQL + ",Fax ";
				sSQL = sSQL + ",email ";
				sSQL = sSQL + ",WebSite ";
				sSQL = sSQL + ",DateStarted ";
				sSQL = sSQL + ",FedTaxNo ";
				sSQL = sSQL + ",StateTaxNo ";
				sSQL = sSQL + ",LastCrg ";
				sSQL = sSQL + ",AmtLastCrg ";
				sSQL = sSQL + ",LastPayment ";
				sSQL = sSQL + ",AmtLastPayment ";
				sSQL = sSQL + ",CreditLimit ";
				sSQL = sSQL + ",Comments ";
				sSQL = sSQL + "FROM tblListReconSupplier ";
				// The long is concatenated straight in, so an unset ID of 0 selects whatever row
				// has ID 0, usually none.
				sSQL = sSQL + "WHERE ReconSupID = " + lReconSupID ;
				return sSQL;
			}
		}

		/// <summary>
		/// No WHERE and no ORDER BY, so every row comes back in whatever order the database returns
		/// them.
		/// </summary>
		private string ReturnSelectALLListReconSupplierSQL
		{
			get
			{

				string sSQL = "";
				
				sSQL = sSQL + "SELECT ";
				sSQL = sSQL + "ReconSupID ";
				sSQL = sSQL + ",PaytermsID ";
				sSQL = sSQL + ",AcctID ";
				sSQL = sSQL + ",LookupCode ";
				sSQL = sSQL + ",CompanyName ";
				sSQL = sSQL + ",FirstName ";
				sSQL = sSQL + ",LastName ";
				sSQL = sSQL + ",Address ";
				sSQL = sSQL + ",City ";
				sSQL = sSQL + ",State ";
				sSQL = sSQL + ",Zip ";
				sSQL = sSQL + ",Phone ";
				sSQL = sSQL + ",Fax ";
				sSQL = sSQL + ",email ";
				sSQL = sSQL + ",WebSite ";
				sSQL = sSQL + ",DateStarted ";
				sSQL = sSQL + ",FedTaxNo ";
				sSQL = sSQL + ",StateTaxNo ";
				sSQL = sSQL + ",LastCrg ";
				sSQL = sSQL + ",AmtLastCrg ";
				sSQL = sSQL + ",LastPayment ";
				sSQL = sSQL + ",AmtLastPayment ";
				sSQL = sSQL + ",CreditLimit ";
				sSQL = sSQL + ",Comments ";
				sSQL = sSQL + "FROM tblListReconSupplier ";
				return sSQL;
			}
		}

		/// <summary>
		/// Sets every column except ReconSupID from the current properties, so any property left at
		/// its default overwrites the stored value.
		/// </summary>
		private string ReturnUpdateListReconSupplierSQL
		{
			get
			{
			
				string sSQL = "";
				
				sSQL = sSQL + "Update ";
				sSQL = sSQL + "tblListReconSupplier ";
				sSQL = sSQL + "Set ";
				// Each text value is quote-doubled by EscapeSqlText before it is wrapped in single
				// quotes.
				sSQL = sSQL + "PaytermsID = '" + EscapeSqlText(sPaytermsID) + "' ";
				// Numeric values go in without quotes; a long has no group separators in its
				// default text form.
				sSQL = sSQL + ", AcctID = " + lAcctID ;
				sSQL = sSQL + ", LookupCode = '" + EscapeSqlText(sLookupCode) + "'";
				sSQL = sSQL + ", CompanyName = '" + EscapeSqlText(sCompanyName) + "'";
				sSQL = sSQL + ", FirstName = '" + EscapeSqlText(sFirstName) + "'";
				sSQL = sSQL + ", LastName = '" + EscapeSqlText(sLastName) + "'";
				sSQL = sSQL + ", Address = '" + EscapeSqlText(sAddress) + "'";
				sSQL = sSQL + ", City = '" + EscapeSqlText(sCity) + "'";
				sSQL = sSQL + ", State = '" + EscapeSqlText(sState) + "'";
				sSQL = sSQL + ", Zip = '" + EscapeSqlText(sZip) + "'";
				sSQL = sSQL + ", Phone = '" + EscapeSqlText(sPhone) + "'";
				sSQL = sSQL + ", Fax = '" + EscapeSqlText(sFax) + "'";
				sSQL = sSQL + ", email = '" + EscapeSqlText(semail) + "'";
				sSQL = sSQL + ", WebSite = '" + EscapeSqlText(sWebSite) + "'";
				// DateTime values are written as invariant yyyy-MM-dd HH:mm:ss text; amounts use the
				// invariant culture.
				sSQL = sSQL + ", DateStarted = '" + dDateStarted.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
				// FedTaxNo and StateTaxNo are unquoted, matching their long type.
				sSQL = sSQL + ", FedTaxNo = " + lFedTaxNo ;
				sSQL = sSQL + ", StateTaxNo = " + lStateTaxNo ;
				// The same fixed four-digit-year, 24-hour pattern is used for all three dates in
				// both update and insert, so the text does not depend on the machine's date
				// settings.
				sSQL = sSQL + ", LastCrg = '" + dLastCrg.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
				// Without the invariant culture, a comma-decimal culture would write 12,5 and the
				// comma would split the value into two list items.
				sSQL = sSQL + ", AmtLastCrg = " + dAmtLastCrg.ToString(CultureInfo.InvariantCulture) ;
				sSQL = sSQL + ", LastPayment = '" + dLastPayment.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
				sSQL = sSQL + ", AmtLastPayment = " + dAmtLastPayment.ToString(CultureInfo.InvariantCulture) ;
				sSQL = sSQL + ", CreditLimit = " + dCreditLimit.ToString(CultureInfo.InvariantCulture) ;
				sSQL = sSQL + ", Comments = '" + EscapeSqlText(sComments) + "'";
				// Without this WHERE every supplier row would be overwritten; ReconSupID must be
				// set to the target row before calling.
				sSQL = sSQL + " WHERE ReconSupID = " + lReconSupID ;
				return sSQL;
			}
		}

		/// <summary>
		/// Column list and value list must stay in the same order; adding a field means adding it
		/// at the same position in both. ReconSupID is left out so the database assigns it.
		/// </summary>
		private string ReturnInsertListReconSupplierSQL
		{
			get
			{
			
				string sSQL = "";
				
				// Twenty-three columns are listed and twenty-three values follow; a count mismatch
				// makes the database reject the statement.
				sSQL = sSQL + "Insert Into ";
				sSQL = sSQL + "tblListReconSupplier ";
				sSQL = sSQL + "( ";
				sSQL = sSQL + "PaytermsID ";
				sSQL = sSQL + ",AcctID ";
				sSQL = sSQL + ",LookupCode ";
				sSQL = sSQL + ",CompanyName ";
				sSQL = sSQL + ",FirstName ";
				sSQL = sSQL + ",LastName ";
				sSQL = sSQL + ",Address ";
				sSQL = sSQL + ",City ";
				sSQL = sSQL + ",State ";
				sSQL = sSQL + ",Zip ";
				sSQL = sSQL + ",Phone ";
				sSQL = sSQL + ",Fax ";
				sSQL = sSQL + ",email ";
				sSQL = sSQL + ",WebSite ";
				sSQL = sSQL + ",DateStarted ";
				sSQL = sSQL + ",FedTaxNo ";
				sSQL = sSQL + ",StateTaxNo ";
				sSQL = sSQL + ",LastCrg ";
				sSQL = sSQL + ",AmtLastCrg ";
				sSQL = sSQL + ",LastPayment ";
				sSQL = sSQL + ",AmtLastPayment ";
				sSQL = sSQL + ",CreditLimit ";
				sSQL = sSQL + ",Comments ";
				sSQL = sSQL + ")  ";
				sSQL = sSQL + "Values ";
				sSQL = sSQL + "( ";
				// First value pairs with PaytermsID, the first column in the list above.
				sSQL = sSQL + " '" + EscapeSqlText(sPaytermsID) +"' ";
				sSQL = sSQL + ", " + lAcctID ;
				sSQL = sSQL + ", '" + EscapeSqlText(sLookupCode) + "' ";
				sSQL = sSQL + ", '" + EscapeSqlText(sCompanyName) + "' ";
				sSQL = sSQL + ", '" + EscapeSqlText(sFirstName) + "' ";
				sSQL = sSQL + ", '" + EscapeSqlText(sLastName) + "' ";
				sSQL = sSQL + ", '" + EscapeSqlText(sAddress) + "' ";
				sSQL = sSQL + ", '" + EscapeSqlText(sCity) + "' ";
				sSQL = sSQL + ", '" + EscapeSqlText(sState) + "' ";
				sSQL = sSQL + ", '" + EscapeSqlText(sZip) + "' ";
				sSQL = sSQL + ", '" + EscapeSqlText(sPhone) + "' ";
				sSQL = sSQL + ", '" + EscapeSqlText(sFax) + "' ";
				sSQL = sSQL + ", '" + EscapeSqlText(semail) + "' ";
				sSQL = sSQL + ", '" + EscapeSqlText(sWebSite) + "' ";
				// DateStarted, LastCrg and LastPayment are quoted text in the fixed format; the
				// amounts around them are unquoted.
				sSQL = sSQL + ", '" + dDateStarted.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
				sSQL = sSQL + ", " + lFedTaxNo ;
				sSQL = sSQL + ", " + lStateTaxNo ;
				sSQL = sSQL + ", '" + dLastCrg.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
				sSQL = sSQL + ", " + dAmtLastCrg.ToString(CultureInfo.InvariantCulture) ;
				sSQL = sSQL + ", '" + dLastPayment.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
				sSQL = sSQL + ", " + dAmtLastPayment.ToString(CultureInfo.InvariantCulture) ;
				sSQL = sSQL + ", " + dCreditLimit.ToString(CultureInfo.InvariantCulture) ;
				sSQL = sSQL + ", '" + EscapeSqlText(sComments) + "' ";
				// No statement is appended to fetch the new ID; the ID comes from whatever
				// InsertDataVistaDB puts in DataOut.
				sSQL = sSQL + ") ";
				return sSQL;
			}
		}

		/// <summary>
		/// Removes rows by ID alone; nothing here checks whether the row is referenced elsewhere.
		/// </summary>
		private string ReturnDeleteListReconSupplierSQL
		{
			get
			{
			
				string sSQL = "";
				
				sSQL = sSQL + "Delete ";
				sSQL = sSQL + "FROM tblListReconSupplier ";
				// Deletes only the row matching ReconSupID; with ID 0 typically nothing is removed
				// and no error is reported.
				sSQL = sSQL + "WHERE ReconSupID = " + lReconSupID ;
				return sSQL;
			}
		}
		#endregion
		#region Methods

		/// <summary>
		/// Fills the properties from the first row returned. A column that comes back empty or null
		/// leaves the current property value in place, so stale values from an earlier load can
		/// survive.
		/// </summary>
		public void SelectListReconSupplier()
		{
			// The SQL is captured from the current ReconSupID before any query runs.
			string sSQL = ReturnSelectListReconSupplierSQL;
			DataRow retDataRow = null;
			// A fresh csGlobal per call supplies the connection; nothing is shared between calls
			// on this object.
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oRead = new PrilaNia.csData();
			oRead.ConnVistaDB = oGlobal.Conn;
			oRead.SQL = sSQL;
			// An empty ErrorReturn on the data object afterwards is the only success signal
			// checked here.
			oRead.FillDataTableVistaDB();
			if (oRead.ErrorReturn == "")
			{
				// DataOut is replaced even when the table has no rows, so a failed lookup leaves
				// an empty table rather than the previous one.
				dtDataOut = oRead.DataOut;
				// Zero rows means no such ID; properties stay as they were and no error is raised.
				if (dtDataOut.Rows.Count != 0)
				{
					// Only the first row is read; if several rows matched the ID the rest are
					// ignored apart from sitting in DataOut.
					retDataRow = dtDataOut.Rows[0];
					// DBNull.ToString() returns an empty string, so a null column takes the same
					// skip path as empty text.
					if(retDataRow["ReconSupID"].ToString() != "")
					{
						// Converting through the row's text means a value such as 12.0 would make
						// Convert.ToInt64 throw a FormatException.
						ReconSupID = Convert.ToInt64(retDataRow["ReconSupID"].ToString());
					}
					if(retDataRow["PaytermsID"].ToString() != "")
					{
						PaytermsID = retDataRow["PaytermsID"].ToString();
					}
					if(retDataRow["AcctID"].ToString() != "")
					{
						AcctID = Convert.ToInt64(retDataRow["AcctID"].ToString());
					}
					if(retDataRow["LookupCode"].ToString() != "")
					{
						LookupCode = retDataRow["LookupCode"].ToString();
					}
					if(retDataRow["CompanyName"].ToString() != "")
					{
						CompanyName = retDataRow["CompanyName"].ToString();
					}
					if(retDataRow["FirstName"].ToString() != "")
					{
						FirstName = retDataRow["FirstName"].ToString();
					}
					if(retDataRow["LastName"].ToString() != "")
					{
						LastName = retDataRow["LastName"].ToString();
					}
					if(retDataRow["Address"].ToString() != "")
					{
						Address = retDataRow["Address"].ToString();
					}
					if(retDataRow["City"].ToString() != "")
					{
						City = retDataRow["City"].ToString();
					}
					if(retDataRow["State"].ToString() != "")
					{
						State = retDataRow["State"].ToString();
					}
					if(retDataRow["Zip"].ToString() != "")
					{
						Zip = retDataRow["Zip"].ToString();
					}
					if(retDataRow["Phone"].ToString() != "")
					{
						Phone = retDataRow["Phone"].ToString();
					}
					if(retDataRow["Fax"].ToString() != "")
					{
						Fax = retDataRow["Fax"].ToString();
					}
					if(retDataRow["email"].ToString() != "")
					{
						email = retDataRow["email"].ToString();
					}
					if(retDataRow["WebSite"].ToString() != "")
					{
						WebSite = retDataRow["WebSite"].ToString();
					}
					if(retDataRow["DateStarted"].ToString() != "")
					{
						// The row's DateTime is turned into text and parsed back with the current
						// culture, so both steps use the same culture settings.
						DateStarted = Convert.ToDateTime(retDataRow["DateStarted"].ToString());
					}
					if(retDataRow["FedTaxNo"].ToString() != "")
					{
						FedTaxNo = Convert.ToInt64(retDataRow["FedTaxNo"].ToString());
					}
					if(retDataRow["StateTaxNo"].ToString() != "")
					{
						StateTaxNo = Convert.ToInt64(retDataRow["StateTaxNo"].ToString());
					}
					if(retDataRow["LastCrg"].ToString() != "")
					{
						LastCrg = Convert.ToDateTime(retDataRow["LastCrg"].ToString());
					}
					if(retDataRow["AmtLastCrg"].ToString() != "")
					{
						AmtLastCrg = Convert.ToDouble(retDataRow["AmtLastCrg"].ToString());
					}
					if(retDataRow["LastPayment"].ToString() != "")
					{
						LastPayment = Convert.ToDateTime(retDataRow["LastPayment"].ToString());
					}
					if(retDataRow["AmtLastPayment"].ToString() != "")
					{
						AmtLastPayment = Convert.ToDouble(retDataRow["AmtLastPayment"].ToString());
					}
					if(retDataRow["CreditLimit"].ToString() != "")
					{
						CreditLimit = Convert.ToDouble(retDataRow["CreditLimit"].ToString());
					}
					if(retDataRow["Comments"].ToString() != "")
					{
						Comments = retDataRow["Comments"].ToString();
					}
				}

			}
			else
			{
				// On error neither DataOut nor any property is changed.
				this.ErrorReturn = oRead.ErrorReturn;
			}
			// Dropping the local reference does not close anything explicitly; the data object's
			// lifetime is left to the garbage collector.
			oRead = null;
		}

		/// <summary>
		/// Errors from the write are copied into ErrorReturn; success leaves any earlier
		/// ErrorReturn untouched, so clear it before calling if it is checked afterward.
		/// </summary>
		public void UpdateListReconSupplier()
		{
			// SQL is built from the properties as they are at this moment, including ReconSupID
			// for the WHERE clause.
			string sSQL = ReturnUpdateListReconSupplierSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oUpdate = new PrilaNia.csData();
			oUpdate.ConnVistaDB = oGlobal.Conn;
			oUpdate.SQL = sSQL;
			// UpdateDataVistaDB is also the runner for the delete SQL, so it serves both update
			// and delete statements.
			oUpdate.UpdateDataVistaDB();
			if(oUpdate.ErrorReturn != "")
			{
				this.ErrorReturn = oUpdate.ErrorReturn;
			}
			oUpdate = null;
		}

		/// <summary>
		/// After a successful insert the new ID is taken from the first column of the last row in
		/// DataOut, which is what this class expects InsertDataVistaDB to return.
		/// </summary>
		public void InsertListReconSupplier()
		{
			// ReconSupID's current value is not used by the insert SQL; it is only replaced
			// afterwards if rows come back.
			string sSQL = ReturnInsertListReconSupplierSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oUpdate = new PrilaNia.csData();
			DataRow retDataRow = null;
			oUpdate.ConnVistaDB = oGlobal.Conn;
			oUpdate.SQL = sSQL;
			// InsertDataVistaDB is expected to fill DataOut with the new key; nothing here checks
			// that it did.
			oUpdate.InsertDataVistaDB();
			if(oUpdate.ErrorReturn != "")
			{
				this.ErrorReturn = oUpdate.ErrorReturn;
			}
			else
			{
				// DataOut is replaced with the insert result, so any table from an earlier select
				// is gone after a successful insert.
				dtDataOut = oUpdate.DataOut;
				if (dtDataOut.Rows.Count != 0)
				{
					// Last row rather than first, so if several rows come back the most recent one
					// supplies the ID.
					retDataRow = dtDataOut.Rows[dtDataOut.Rows.Count-1];
					// Column index 0 is used rather than a name; the value must be integer text or
					// Convert.ToInt64 throws.
					lReconSupID = Convert.ToInt64(retDataRow[0].ToString());
				}
			}
			oUpdate = null;
		}

		public void DeleteListReconSupplier()
		{
			// The ID must already identify the row; after a delete the properties still hold the
			// removed row's values.
			string sSQL = ReturnDeleteListReconSupplierSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oDelete = new PrilaNia.csData();
			oDelete.ConnVistaDB = oGlobal.Conn;
			oDelete.SQL = sSQL;
			oDelete.UpdateDataVistaDB();
			if(oDelete.ErrorReturn != "")
			{
				this.ErrorReturn = oDelete.ErrorReturn;
			}
			oDelete = null;
		}

		/// <summary>
		/// Loads every supplier into DataOut without touching the single-record properties.
		/// </summary>
		public void SelectAllListReconSupplier()
		{
			// Unlike the single-row select, this never reads a row into the properties, so
			// ReconSupID and the rest keep their values.
			string sSQL = ReturnSelectALLListReconSupplierSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oRead = new PrilaNia.csData();
			oRead.ConnVistaDB = oGlobal.Conn;
			oRead.SQL = sSQL;
			oRead.FillDataTableVistaDB();
			if (oRead.ErrorReturn == "")
			{
				// The whole table replaces DataOut, including the case of zero rows.
				dtDataOut = oRead.DataOut;
			}
			else
			{
				// On error DataOut keeps whatever it held before.
				this.ErrorReturn = oRead.ErrorReturn;
			}
			oRead = null;
		}
		#endregion

	}

	/// <summary>
	/// One aftermarket add-on item in tblDropAfterMarket, with the same load, update, insert and
	/// delete pattern as the supplier class.
	/// </summary>
	public class csDropAfterMarket
	{
		#region variables
		private    string  sErrorReturn = "";
		/// <summary>
		/// Key for select, update and delete; replaced by a successful insert.
		/// </summary>
		private    long  lAfterMarketID = 0;
		private    string  sAfterMarketDesc = "";
		private    double  dAfterMarketCost = 0;
		/// <summary>
		/// Defaults to false, so an insert with this unset writes False.
		/// </summary>
		private    bool  bAfterMarketTaxable = false;
		/// <summary>
		/// Same role as in the supplier class: holds the table from the last successful select or
		/// insert.
		/// </summary>
		private DataTable dtDataOut;
		#endregion
		#region Properties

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

		public long AfterMarketID
		{
			get
			{
				return lAfterMarketID;
			}
			set
			{
				lAfterMarketID = value;
			}
		}

		public string AfterMarketDesc
		{
			get
			{
				return sAfterMarketDesc;
			}
			set
			{
				sAfterMarketDesc = value;
			}
		}

		public double AfterMarketCost
		{
			get
			{
				return dAfterMarketCost;
			}
			set
			{
				dAfterMarketCost = value;
			}
		}

		public bool AfterMarketTaxable
		{
			get
			{
				return bAfterMarketTaxable;
			}
			set
			{
				bAfterMarketTaxable = value;
			}
		}

		#endregion
		#region Return SQL

		/// <summary>
		/// Same behaviour as the supplier class's copy: null becomes empty and each ' becomes ''.
		/// </summary>
		private static string EscapeSqlText(string value)
		{
			if (value == null)
			{
				return "";
			}
			return value.Replace("'", "''");
		}

		/// <summary>
		/// These builders are public here, so callers can read the exact SQL text before running
		/// it.
		/// </summary>
		public string ReturnSelectDropAfterMarketSQL
		{
			get
			{
			
				string sSQL = "";
				
				sSQL = sSQL + "SELECT ";
				sSQL = sSQL + "AfterMarketID ";
				sSQL = sSQL + ",AfterMarketDesc ";
				sSQL = sSQL + ",AfterMarketCost ";
				sSQL = sSQL + ",AfterMarketTaxable ";
				sSQL = sSQL + "FROM tblDropAfterMarket ";
				// With the default ID of 0 this selects only a row whose ID is 0.
				sSQL = sSQL + "WHERE AfterMarketID = " + lAfterMarketID ;
				return sSQL;
			}
		}

		public string ReturnUpdateDropAfterMarketSQL
		{
			get
			{
			
				string sSQL = "";
				
				sSQL = sSQL + "Update ";
				sSQL = sSQL + "tblDropAfterMarket ";
				sSQL = sSQL + "Set ";
				sSQL = sSQL + "AfterMarketDesc = '" + EscapeSqlText(sAfterMarketDesc) + "' ";
				// Invariant culture keeps the decimal point as a dot, e.g. 19.95 stays 19.95.
				sSQL = sSQL + ", AfterMarketCost = " + dAfterMarketCost.ToString(CultureInfo.InvariantCulture) ;
				// The bool is written as the text True or False inside quotes in the update, but
				// unquoted in the insert, so the column must accept both forms.
				sSQL = sSQL + ", AfterMarketTaxable = '" + bAfterMarketTaxable + "' ";
				sSQL = sSQL + " WHERE AfterMarketID = " + lAfterMarketID ;
				return sSQL;
			}
		}

		public string ReturnInsertDropAfterMarketSQL
		{
			get
			{
			
				string sSQL = "";
				
				sSQL = sSQL + "Insert Into ";
				sSQL = sSQL + "tblDropAfterMarket ";
				sSQL = sSQL + "( ";
				sSQL = sSQL + "AfterMarketDesc ";
				sSQL = sSQL + ",AfterMarketCost ";
				sSQL = sSQL + ",AfterMarketTaxable ";
				sSQL = sSQL + ")  ";
				sSQL = sSQL + "Values ";
				sSQL = sSQL + "( ";
				sSQL = sSQL + " '" + EscapeSqlText(sAfterMarketDesc) +"' ";
				sSQL = sSQL + ", " + dAfterMarketCost.ToString(CultureInfo.InvariantCulture) ;
				// The bool turns into True or False with no quotes around it.
				sSQL = sSQL + ", " + bAfterMarketTaxable ;
				sSQL = sSQL + ") ";
				return sSQL;
			}
		}

		public string ReturnDeleteDropAfterMarketSQL
		{
			get
			{
			
				string sSQL = "";
				
				sSQL = sSQL + "Delete ";
				sSQL = sSQL + "FROM tblDropAfterMarket ";
				sSQL = sSQL + "WHERE AfterMarketID = " + lAfterMarketID ;
				return sSQL;
			}
		}
		#endregion
		#region Methods

		/// <summary>
		/// Same flow as the supplier select: one query, first row only, empty or null columns
		/// skipped.
		/// </summary>
		public void SelectDropAfterMarket()
		{
			string sSQL = ReturnSelectDropAfterMarketSQL;
			csGlobal oCsGlobal = new csGlobal();
			PrilaNia.csData oRead = new PrilaNia.csData();
			DataRow retDataRow = null;
			oRead.ConnVistaDB = oCsGlobal.Conn;
			oRead.SQL = sSQL;
			oRead.FillDataTableVistaDB();
			if (oRead.ErrorReturn == "")
			{
				dtDataOut = oRead.DataOut;
				if (dtDataOut.Rows.Count != 0)
				{
					retDataRow = dtDataOut.Rows[0];
					if(retDataRow["AfterMarketID"].ToString() != "")
					{
						// The ID read back is the same one used in the WHERE clause, unless the
						// database returned a different row first.
						AfterMarketID = Convert.ToInt64(retDataRow["AfterMarketID"].ToString());
					}
					if(retDataRow["AfterMarketDesc"].ToString() != "")
					{
						AfterMarketDesc = retDataRow["AfterMarketDesc"].ToString();
					}
					if(retDataRow["AfterMarketCost"].ToString() != "")
					{
						// Parsed with the current culture from the row's text form.
						AfterMarketCost = Convert.ToDouble(retDataRow["AfterMarketCost"].ToString());
					}
					if(retDataRow["AfterMarketTaxable"].ToString() != "")
					{
						// Convert.ToBoolean accepts only True or False text here; a stored 1 or 0
						// would throw.
						AfterMarketTaxable = Convert.ToBoolean(retDataRow["AfterMarketTaxable"].ToString());
					}
				}

			}
			else
			{
				// A failed read leaves all four properties and DataOut as they were.
				this.ErrorReturn = oRead.ErrorReturn;
			}
			oRead = null;
		}

		public void UpdateDropAfterMarket()
		{
			// Writes description, cost and taxable flag for the row named by AfterMarketID.
			string sSQL = ReturnUpdateDropAfterMarketSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oUpdate = new PrilaNia.csData();
			oUpdate.ConnVistaDB = oGlobal.Conn;
			oUpdate.SQL = sSQL;
			oUpdate.UpdateDataVistaDB();
			if(oUpdate.ErrorReturn != "")
			{
				this.ErrorReturn = oUpdate.ErrorReturn;
			}
			oUpdate = null;
		}

		/// <summary>
		/// The new AfterMarketID is read from the first column of the last returned row; if no rows
		/// come back the ID stays at its old value.
		/// </summary>
		public void InsertDropAfterMarket()
		{
			// The insert SQL lists three columns and leaves AfterMarketID to the database.
			string sSQL = ReturnInsertDropAfterMarketSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oUpdate = new PrilaNia.csData();
			DataRow retDataRow = null;
			oUpdate.ConnVistaDB = oGlobal.Conn;
			oUpdate.SQL = sSQL;
			oUpdate.InsertDataVistaDB();
			if(oUpdate.ErrorReturn != "")
			{
				this.ErrorReturn = oUpdate.ErrorReturn;
			}
			else
			{
				dtDataOut = oUpdate.DataOut;
				if (dtDataOut.Rows.Count != 0)
				{
					retDataRow = dtDataOut.Rows[dtDataOut.Rows.Count-1];
					// Written to the field directly, bypassing the property setter, with the same
					// effect.
					lAfterMarketID = Convert.ToInt64(retDataRow[0].ToString());
				}
			}
			oUpdate = null;
		}

		public void DeleteDropAfterMarket()
		{
			// Deletes by the current AfterMarketID; the properties keep the deleted row's values
			// afterwards.
			string sSQL = ReturnDeleteDropAfterMarketSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oDelete = new PrilaNia.csData();
			oDelete.ConnVistaDB = oGlobal.Conn;
			oDelete.SQL = sSQL;
			oDelete.UpdateDataVistaDB();
			if(oDelete.ErrorReturn != "")
			{
				this.ErrorReturn = oDelete.ErrorReturn;
			}
			// Any error text stays in ErrorReturn until the caller resets it.
			oDelete = null;
		}
		#endregion

	}

}
