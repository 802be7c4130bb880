/*
 * Stores one row of tblCustomers and moves it to and from the database through csData, with every
 * value sent as a named parameter. ParamData is the shared step: it creates a csData with the
 * connection, the SQL text and a parameter for CustomerID and for each field. Fill and Execute
 * then run that object and copy any error into ErrorReturn. Insert and Update build their column
 * lists from the Columns array. Set CustomerID before loading, updating, deleting or listing
 * deals, and check ErrorReturn after each call.
 */
using System;
using System.Data;
using PrilaNia;

namespace CalvaLia
{
	/// <summary>
	/// A customer (buyer or co-buyer) in tblCustomers: contact, address, previous addresses,
	/// licence, spouse, income, dependants and personal reference. Its SQL takes every value as a
	/// parameter.
	/// </summary>
	public class csBuyer
	{
		/// <summary>
		/// Holds the table from the last successful Fill. A failed query leaves the previous table
		/// here.
		/// </summary>
		private DataTable dtDataOut;
		/// <summary>
		/// Empty means no error so far. It is only ever assigned on failure, so it keeps the first
		/// error until a caller sets ErrorReturn back to empty.
		/// </summary>
		private string sErrorReturn = "";
		private long lCustomerID;
		private string sContactFirstName = "";
		private string sCustomerMI = "";
		private string sContactLastName = "";
		private string sContactJrSr = "";
		private string sContactSSN = "";
		/// <summary>
		/// Date fields start at today's date. A date that is never set, or that is blank in the
		/// loaded row, is therefore written back as today's date by InsertCustomer or
		/// UpdateCustomer.
		/// </summary>
		private DateTime dContactBDay = DateTime.Today;
		/// <summary>
		/// Stored as given. Nothing in this class works out an age from ContactBDay.
		/// </summary>
		private int iContactAge;
		private string sAddress1 = "";
		private string sAddress2 = "";
		private string sCity = "";
		private string sState = "";
		private string sPostalCode = "";
		private DateTime dAddrSince = DateTime.Today;
		private string sPrevAddress1 = "";
		private string sPrevAddress2 = "";
		private string sPrevCity = "";
		private string sPrevState = "";
		private string sPrevPostalCode = "";
		private DateTime dPrevAddrSince = DateTime.Today;
		private string sContactDLNo = "";
		private string sContactDLNoSt = "";
		private DateTime dContactDLExp = DateTime.Today;
		private string sPhoneNumber = "";
		private string sWorkPhone = "";
		private string sEmailAddr = "";
		private string sSpouseFirstName = "";
		private string sSpouseMI = "";
		private string sSpouseLastName = "";
		private string sSpouseJrSr = "";
		private string sSpouseSSN = "";
		private DateTime dSpouseBDay = DateTime.Today;
		private int iSpouseAge;
		private string sSpouseDLNo = "";
		private string sSpouseDLNoSt = "";
		private DateTime dSpouseDLExp = DateTime.Today;
		private string sPrevAddress3 = "";
		private string sPrevCity3 = "";
		private string sPrevState3 = "";
		private string sPrevPostalCode3 = "";
		private string sPhoneNumber2 = "";
		private string sPhoneNumber3 = "";
		private string sPRName = "";
		private string sPRAddress = "";
		private string sPRCity = "";
		private string sPRState = "";
		private string sPRPostal = "";
		private string sPRPhone = "";
		private string sPRRelationship = "";
		/// <summary>
		/// Months and years at each address are kept as text and saved exactly as entered, with no
		/// range check.
		/// </summary>
		private string sCurAddrMo = "";
		private string sCurAddrYear = "";
		private string sPrev1AddrMo = "";
		private string sPrev1AddrYear = "";
		private string sPrev2AddrMo = "";
		private string sPrev2AddrYear = "";
		private string sDependents = "";
		private string sBankruptcy = "";
		private double dbMonthlyGrossIncome;
		private double dbMonthlyAlimonyIncome;
		private double dbMonthlyOtherIncome;
		/// <summary>
		/// Saved as set. Nothing in this class adds the other incomes to form the total. For
		/// example, a gross of 3000 and other income of 500 do not change this value.
		/// </summary>
		private double dbMonthlyTotalIncome;

		public DataTable DataOut
		{
			get { return dtDataOut; }
			set { dtDataOut = value; }
		}
		public string ErrorReturn
		{
			get { return sErrorReturn; }
			set { sErrorReturn = value; }
		}
		public long CustomerID
		{
			get { return lCustomerID; }
			set { lCustomerID = value; }
		}
		public string ContactFirstName
		{
			get { return sContactFirstName; }
			set { sContactFirstName = value; }
		}
		public string CustomerMI
		{
			get { return sCustomerMI; }
			set { sCustomerMI = value; }
		}
		public string ContactLastName
		{
			get { return sContactLastName; }
			set { sContactLastName = value; }
		}
		public string ContactJrSr
		{
			get { return sContactJrSr; }
			set { sContactJrSr = value; }
		}
		public string ContactSSN
		{
			get { return sContactSSN; }
			set { sContactSSN = value; }
		}
		public DateTime ContactBDay
		{
			get { return dContactBDay; }
			set { dContactBDay = value; }
		}
		public int ContactAge
		{
			get { return iContactAge; }
			set { iContactAge = value; }
		}
		public string Address1
		{
			get { return sAddress1; }
			set { sAddress1 = value; }
		}
		public string Address2
		{
			get { return sAddress2; }
			set { sAddress2 = value; }
		}
		public string City
		{
			get { return sCity; }
			set { sCity = value; }
		}
		public string State
		{
			get { return sState; }
			set { sState = value; }
		}
		public string PostalCode
		{
			get { return sPostalCode; }
			set { sPostalCode = value; }
		}
		public DateTime AddrSince
		{
			get { return dAddrSince; }
			set { dAddrSince = value; }
		}
		public string PrevAddress1
		{
			get { return sPrevAddress1; }
			set { sPrevAddress1 = value; }
		}
		public string PrevAddress2
		{
			get { return sPrevAddress2; }
			set { sPrevAddress2 = value; }
		}
		public string PrevCity
		{
			get { return sPrevCity; }
			set { sPrevCity = value; }
		}
		public string PrevState
		{
			get { return sPrevState; }
			set { sPrevState = value; }
		}
		public string PrevPostalCode
		{
			get { return sPrevPostalCode; }
			set { sPrevPostalCode = value; }
		}
		public DateTime PrevAddrSince
		{
			get { return dPrevAddrSince; }
			set { dPrevAddrSince = value; }
		}
		public string ContactDLNo
		{
			get { return sContactDLNo; }
			set { sContactDLNo = value; }
		}
		public string ContactDLNoSt
		{
			get { return sContactDLNoSt; }
			set { sContactDLNoSt = value; }
		}
		public DateTime ContactDLExp
		{
			get { return dContactDLExp; }
			set { dContactDLExp = value; }
		}
		public string PhoneNumber
		{
			get { return sPhoneNumber; }
			set { sPhoneNumber = value; }
		}
		public string WorkPhone
		{
			get { return sWorkPhone; }
			set { sWorkPhone = value; }
		}
		public string EmailAddr
		{
			get { return sEmailAddr; }
			set { sEmailAddr = value; }
		}
		public string SpouseFirstName
		{
			get { return sSpouseFirstName; }
			set { sSpouseFirstName = value; }
		}
		public string SpouseMI
		{
			get { return sSpouseMI; }
			set { sSpouseMI = value; }
		}
		public string SpouseLastName
		{
			get { return sSpouseLastName; }
			set { sSpouseLastName = value; }
		}
		public string SpouseJrSr
		{
			get { return sSpouseJrSr; }
			set { sSpouseJrSr = value; }
		}
		public string SpouseSSN
		{
			get { return sSpouseSSN; }
			set { sSpouseSSN = value; }
		}
		public DateTime SpouseBDay
		{
			get { return dSpouseBDay; }
			set { dSpouseBDay = value; }
		}
		public int SpouseAge
		{
			get { return iSpouseAge; }
			set { iSpouseAge = value; }
		}
		public string SpouseDLNo
		{
			get { return sSpouseDLNo; }
			set { sSpouseDLNo = value; }
		}
		public string SpouseDLNoSt
		{
			get { return sSpouseDLNoSt; }
			set { sSpouseDLNoSt = value; }
		}
		public DateTime SpouseDLExp
		{
			get { return dSpouseDLExp; }
			set { dSpouseDLExp = value; }
		}
		public string PrevAddress3
		{
			get { return sPrevAddress3; }
			set { sPrevAddress3 = value; }
		}
		public string PrevCity3
		{
			get { return sPrevCity3; }
			set { sPrevCity3 = value; }
		}
		public string PrevState3
		{
			get { return sPrevState3; }
			set { sPrevState3 = value; }
		}
		public string PrevPostalCode3
		{
			get { return sPrevPostalCode3; }
			set { sPrevPostalCode3 = value; }
		}
		public string PhoneNumber2
		{
			get { return sPhoneNumber2; }
			set { sPhoneNumber2 = value; }
		}
		public string PhoneNumber3
		{
			get { return sPhoneNumber3; }
			set { sPhoneNumber3 = value; }
		}
		public string PRName
		{
			get { return sPRName; }
			set { sPRName = value; }
		}
		public string PRAddress
		{
			get { return sPRAddress; }
			set { sPRAddress = value; }
		}
		public string PRCity
		{
			get { return sPRCity; }
			set { sPRCity = value; }
		}
		public string PRState
		{
			get { return sPRState; }
			set { sPRState = value; }
		}
		public string PRPostal
		{
			get { return sPRPostal; }
			set { sPRPostal = value; }
		}
		public string PRPhone
		{
			get { return sPRPhone; }
			set { sPRPhone = value; }
		}
		public string PRRelationship
		{
			get { return sPRRelationship; }
			set { sPRRelationship = value; }
		}
		public string CurAddrMo
		{
			get { return sCurAddrMo; }
			set { sCurAddrMo = value; }
		}
		public string CurAddrYear
		{
			get { return sCurAddrYear; }
			set { sCurAddrYear = value; }
		}
		public string Prev1AddrMo
		{
			get { return sPrev1AddrMo; }
			set { sPrev1AddrMo = value; }
		}
		public string Prev1AddrYear
		{
			get { return sPrev1AddrYear; }
			set { sPrev1AddrYear = value; }
		}
		public string Prev2AddrMo
		{
			get { return sPrev2AddrMo; }
			set { sPrev2AddrMo = value; }
		}
		public string Prev2AddrYear
		{
			get { return sPrev2AddrYear; }
			set { sPrev2AddrYear = value; }
		}
		public string Dependents
		{
			get { return sDependents; }
			set { sDependents = value; }
		}
		public string Bankruptcy
		{
			get { return sBankruptcy; }
			set { sBankruptcy = value; }
		}
		public double MonthlyGrossIncome
		{
			get { return dbMonthlyGrossIncome; }
			set { dbMonthlyGrossIncome = value; }
		}
		public double MonthlyAlimonyIncome
		{
			get { return dbMonthlyAlimonyIncome; }
			set { dbMonthlyAlimonyIncome = value; }
		}
		public double MonthlyOtherIncome
		{
			get { return dbMonthlyOtherIncome; }
			set { dbMonthlyOtherIncome = value; }
		}
		public double MonthlyTotalIncome
		{
			get { return dbMonthlyTotalIncome; }
			set { dbMonthlyTotalIncome = value; }
		}

		/// <summary>
		/// Fills the properties from the tblCustomers row of CustomerID; DataOut holds that row. A
		/// NULL or empty column leaves its property as it was.
		/// </summary>
		public void LoadCustomer()
		{
			// Runs the lookup by the current CustomerID, which puts the row in DataOut or sets the
			// error text.
			FillCustomersTable();
			// Stops on a query error. Because the error text is never cleared here, an error from
			// any earlier call on this object also stops the load.
			if (sErrorReturn != "")
				return;
			// An id that matches nothing is reported as an error, and every property keeps its
			// current value.
			if (dtDataOut.Rows.Count == 0)
			{
				sErrorReturn = "No Customer Information Found";
				return;
			}
			// Only the first row is read, and CustomerID is not read back, because the query
			// already used it.
			DataRow oRow = dtDataOut.Rows[0];
			// DBNull.ToString() gives "", so NULL and empty columns both fail this test and leave
			// the property unchanged.
			if (oRow["ContactFirstName"].ToString() != "") ContactFirstName = oRow["ContactFirstName"].ToString();
			if (oRow["CustomerMI"].ToString() != "") CustomerMI = oRow["CustomerMI"].ToString();
			if (oRow["ContactLastName"].ToString() != "") ContactLastName = oRow["ContactLastName"].ToString();
			if (oRow["ContactJrSr"].ToString() != "") ContactJrSr = oRow["ContactJrSr"].ToString();
			if (oRow["ContactSSN"].ToString() != "") ContactSSN = oRow["ContactSSN"].ToString();
			// Convert.ToDateTime takes the column value itself. A date column converts directly,
			// while text is parsed with the current culture and throws if it is not a date.
			if (oRow["ContactBDay"].ToString() != "") ContactBDay = Convert.ToDateTime(oRow["ContactBDay"]);
			// Convert.ToInt32 throws if the stored value is text that is not a number or does not
			// fit in an int.
			if (oRow["ContactAge"].ToString() != "") ContactAge = Convert.ToInt32(oRow["ContactAge"]);
			if (oRow["Address1"].ToString() != "") Address1 = oRow["Address1"].ToString();
			if (oRow["Address2"].ToString() != "") Address2 = oRow["Address2"].ToString();
			if (oRow["City"].ToString() != "") City = oRow["City"].ToString();
			if (oRow["State"].ToString() != "") State = oRow["State"].ToString();
			if (oRow["PostalCode"].ToString() != "") PostalCode = oRow["PostalCode"].ToString();
			if (oRow["AddrSince"].ToString() != "") AddrSince = Convert.ToDateTime(oRow["AddrSince"]);
			if (oRow["PrevAddress1"].ToString() != "") PrevAddress1 = oRow["PrevAddress1"].ToString();
			if (oRow["PrevAddress2"].ToString() != "") PrevAddress2 = oRow["PrevAddress2"].ToString();
			if (oRow["PrevCity"].ToString() != "") PrevCity = oRow["PrevCity"].ToString();
			if (oRow["PrevState"].ToString() != "") PrevState = oRow["PrevState"].ToString();
			if (oRow["PrevPostalCode"].ToString() != "") PrevPostalCode = oRow["PrevPostalCode"].ToString();
			if (oRow["PrevAddrSince"].ToString() != "") PrevAddrSince = Convert.ToDateTime(oRow["PrevAddrSince"]);
			if (oRow["ContactDLNo"].ToString() != "") ContactDLNo = oRow["ContactDLNo"].ToString();
			if (oRow["ContactDLNoSt"].ToString() != "") ContactDLNoSt = oRow["ContactDLNoSt"].ToString();
			if (oRow["ContactDLExp"].ToString() != "") ContactDLExp = Convert.ToDateTime(oRow["ContactDLExp"]);
			if (oRow["PhoneNumber"].ToString() != "") PhoneNumber = oRow["PhoneNumber"].ToString();
			if (oRow["WorkPhone"].ToString() != "") WorkPhone = oRow["WorkPhone"].ToString();
			if (oRow["EmailAddr"].ToString() != "") EmailAddr = oRow["EmailAddr"].ToString();
			if (oRow["SpouseFirstName"].ToString() != "") SpouseFirstName = oRow["SpouseFirstName"].ToString();
			if (oRow["SpouseMI"].ToString() != "") SpouseMI = oRow["SpouseMI"].ToString();
			if (oRow["SpouseLastName"].ToString() != "") SpouseLastName = oRow["SpouseLastName"].ToString();
			if (oRow["SpouseJrSr"].ToString() != "") SpouseJrSr = oRow["SpouseJrSr"].ToString();
			if (oRow["SpouseSSN"].ToString() != "") SpouseSSN = oRow["SpouseSSN"].ToString();
			if (oRow["SpouseBDay"].ToString() != "") SpouseBDay = Convert.ToDateTime(oRow["SpouseBDay"]);
			if (oRow["SpouseAge"].ToString() != "") SpouseAge = Convert.ToInt32(oRow["SpouseAge"]);
			if (oRow["SpouseDLNo"].ToString() != "") SpouseDLNo = oRow["SpouseDLNo"].ToString();
			if (oRow["SpouseDLNoSt"].ToString() != "") SpouseDLNoSt = oRow["SpouseDLNoSt"].ToString();
			if (oRow["SpouseDLExp"].ToString() != "") SpouseDLExp = Convert.ToDateTime(oRow["SpouseDLExp"]);
			if (oRow["PrevAddress3"].ToString() != "") PrevAddress3 = oRow["PrevAddress3"].ToString();
			if (oRow["PrevCity3"].ToString() != "") PrevCity3 = oRow["PrevCity3"].ToString();
			if (oRow["PrevState3"].ToString() != "") PrevState3 = oRow["PrevState3"].ToString();
			if (oRow["PrevPostalCode3"].ToString() != "") PrevPostalCode3 = oRow["PrevPostalCode3"].ToString();
			if (oRow["PhoneNumber2"].ToString() != "") PhoneNumber2 = oRow["PhoneNumber2"].ToString();
			if (oRow["PhoneNumber3"].ToString() != "") PhoneNumber3 = oRow["PhoneNumber3"].ToString();
			if (oRow["PRName"].ToString() != "") PRName = oRow["PRName"].ToString();
			if (oRow["PRAddress"].ToString() != "") PRAddress = oRow["PRAddress"].ToString();
			if (oRow["PRCity"].ToString() != "") PRCity = oRow["PRCity"].ToString();
			if (oRow["PRState"].ToString() != "") PRState = oRow["PRState"].ToString();
			if (oRow["PRPostal"].ToString() != "") PRPostal = oRow["PRPostal"].ToString();
			if (oRow["PRPhone"].ToString() != "") PRPhone = oRow["PRPhone"].ToString();
			if (oRow["PRRelationship"].ToString() != "") PRRelationship = oRow["PRRelationship"].ToString();
			if (oRow["CurAddrMo"].ToString() != "") CurAddrMo = oRow["CurAddrMo"].ToString();
			if (oRow["CurAddrYear"].ToString() != "") CurAddrYear = oRow["CurAddrYear"].ToString();
			if (oRow["Prev1AddrMo"].ToString() != "") Prev1AddrMo = oRow["Prev1AddrMo"].ToString();
			if (oRow["Prev1AddrYear"].ToString() != "") Prev1AddrYear = oRow["Prev1AddrYear"].ToString();
			if (oRow["Prev2AddrMo"].ToString() != "") Prev2AddrMo = oRow["Prev2AddrMo"].ToString();
			if (oRow["Prev2AddrYear"].ToString() != "") Prev2AddrYear = oRow["Prev2AddrYear"].ToString();
			if (oRow["Dependents"].ToString() != "") Dependents = oRow["Dependents"].ToString();
			if (oRow["Bankruptcy"].ToString() != "") Bankruptcy = oRow["Bankruptcy"].ToString();
			if (oRow["MonthlyGrossIncome"].ToString() != "") MonthlyGrossIncome = Convert.ToDouble(oRow["MonthlyGrossIncome"]);
			if (oRow["MonthlyAlimonyIncome"].ToString() != "") MonthlyAlimonyIncome = Convert.ToDouble(oRow["MonthlyAlimonyIncome"]);
			if (oRow["MonthlyOtherIncome"].ToString() != "") MonthlyOtherIncome = Convert.ToDouble(oRow["MonthlyOtherIncome"]);
			if (oRow["MonthlyTotalIncome"].ToString() != "") MonthlyTotalIncome = Convert.ToDouble(oRow["MonthlyTotalIncome"]);
		}

		/// <summary>
		/// Adds the customer and sets CustomerID to the new row's id.
		/// </summary>
		public void InsertCustomer()
		{
			// CustomerID is not in Columns, so the database assigns the key. With two columns A
			// and B, the two lines give "INSERT INTO tblCustomers ( A, B ) VALUES ( @A, @B )".
			string sSQL = "INSERT INTO tblCustomers ( " + string.Join(", ", Columns) + " ) ";
			sSQL += "VALUES ( @" + string.Join(", @", Columns) + " )";
			// Every property is bound at this point, so set all the values before calling. An
			// unset string goes in as empty text and an unset date as today's date.
			csData oData = ParamData(sSQL);
			// Runs the insert through the parameterised update call. The new id is then read from
			// InsertID.
			oData.UpdateDataParams();
			// On failure CustomerID keeps its old value, so check ErrorReturn before using the id.
			if (oData.ErrorReturn == "")
				lCustomerID = oData.InsertID;
			else
				sErrorReturn = oData.ErrorReturn;
		}

		public void UpdateCustomer()
		{
			string sSQL = "UPDATE tblCustomers SET ";
			// Adds a comma before every item except the first. For the first two entries this
			// gives "ContactFirstName = @ContactFirstName, CustomerMI = @CustomerMI".
			for (int i = 0; i < Columns.Length; i++)
				sSQL += (i == 0 ? "" : ", ") + Columns[i] + " = @" + Columns[i];
			// Every listed column is overwritten from the properties. Any field left at its
			// default replaces the stored value, so load the customer first when changing only
			// part of the record.
			sSQL += " WHERE CustomerID = @CustomerID";
			// No error is set when the id matches no row.
			Execute(ParamData(sSQL));
		}

		public void DeleteCustomer()
		{
			// ParamData binds every field, but this statement only uses @CustomerID.
			Execute(ParamData("DELETE FROM tblCustomers WHERE CustomerID = @CustomerID"));
		}

		/// <summary>
		/// The deals the customer is buyer or co-buyer on, with their vehicles, into DataOut.
		/// </summary>
		public void FillCustomerDeals()
		{
			// The aliases in brackets become the column names callers see in DataOut.
			string sSQL = "SELECT tblDealMain.DealID, SalesDate as [Sales Date], StockNumber as [Stock Number], ";
			sSQL += "VehicleYear as [Year], Make, Model, DealType as [Deal Type], DealStatus as [Deal Status] ";
			// The left join keeps deals that have no matching vehicle. For those rows Stock
			// Number, Year, Make and Model come back null.
			sSQL += "FROM tblDealMain LEFT JOIN tblVehicles ON tblDealMain.VehID = tblVehicles.VehicleID ";
			// The same parameter is used for both roles, so a customer appears whether they are
			// the buyer or the co-buyer. Rows come back ordered by sale date.
			sSQL += "WHERE CustomerID = @CustomerID OR CoCustomerID = @CustomerID ORDER BY SalesDate";
			Fill(ParamData(sSQL));
		}

		/// <summary>
		/// The tblCustomers row of CustomerID into DataOut.
		/// </summary>
		public void FillCustomersTable()
		{
			// A NULL ContactLastName or other column still comes back as a DataOut cell.
			// LoadCustomer decides what to do with blanks.
			Fill(ParamData("SELECT * FROM tblCustomers WHERE CustomerID = @CustomerID"));
		}

		public void FillAllCustomersTable()
		{
			// Ignores CustomerID and returns every customer, sorted by last name and then first
			// name. The bound parameters go unused.
			Fill(ParamData("SELECT * FROM tblCustomers ORDER BY ContactLastName, ContactFirstName"));
		}

		// The columns InsertCustomer and UpdateCustomer write, each from the property of its name.
		private static readonly string[] Columns = {
			"ContactFirstName", "CustomerMI", "ContactLastName", "ContactJrSr", "ContactSSN",
			"ContactBDay", "ContactAge", "Address1", "Address2", "City",
			"State", "PostalCode", "AddrSince", "PrevAddress1", "PrevAddress2",
			"PrevCity", "PrevState", "PrevPostalCode", "PrevAddrSince", "ContactDLNo",
			"ContactDLNoSt", "ContactDLExp", "PhoneNumber", "WorkPhone", "EmailAddr",
			"SpouseFirstName", "SpouseMI", "SpouseLastName", "SpouseJrSr", "SpouseSSN",
			"SpouseBDay", "SpouseAge", "SpouseDLNo", "SpouseDLNoSt", "SpouseDLExp",
			"PrevAddress3", "PrevCity3", "PrevState3", "PrevPostalCode3", "PhoneNumber2",
			"PhoneNumber3", "PRName", "PRAddress", "PRCity", "PRState",
			"PRPostal", "PRPhone", "PRRelationship", "CurAddrMo", "CurAddrYear",
			"Prev1AddrMo", "Prev1AddrYear", "Prev2AddrMo", "Prev2AddrYear", "Dependents",
			"Bankruptcy", "MonthlyGrossIncome", "MonthlyAlimonyIncome", "MonthlyOtherIncome", "MonthlyTotalIncome"
		};

		private csData ParamData(string sSQL)
		{
			// Each call makes its own csGlobal and csData, and the connection comes from
			// csGlobal.Conn.
			csGlobal oGlobal = new csGlobal();
			csData oData = new csData();
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			// Bound first so that delete, single-row lookup and deal queries can refer to it even
			// though Columns leaves it out.
			oData.SetSQLParameter("@CustomerID", lCustomerID);
			oData.SetSQLParameter("@ContactFirstName", sContactFirstName);
			oData.SetSQLParameter("@CustomerMI", sCustomerMI);
			oData.SetSQLParameter("@ContactLastName", sContactLastName);
			oData.SetSQLParameter("@ContactJrSr", sContactJrSr);
			oData.SetSQLParameter("@ContactSSN", sContactSSN);
			// Date, int and double fields go in as their own types rather than as text. The data
			// layer's provider handles any conversion.
			oData.SetSQLParameter("@ContactBDay", dContactBDay);
			oData.SetSQLParameter("@ContactAge", iContactAge);
			oData.SetSQLParameter("@Address1", sAddress1);
			oData.SetSQLParameter("@Address2", sAddress2);
			oData.SetSQLParameter("@City", sCity);
			oData.SetSQLParameter("@State", sState);
			oData.SetSQLParameter("@PostalCode", sPostalCode);
			oData.SetSQLParameter("@AddrSince", dAddrSince);
			oData.SetSQLParameter("@PrevAddress1", sPrevAddress1);
			oData.SetSQLParameter("@PrevAddress2", sPrevAddress2);
			oData.SetSQLParameter("@PrevCity", sPrevCity);
			oData.SetSQLParameter("@PrevState", sPrevState);
			oData.SetSQLParameter("@PrevPostalCode", sPrevPostalCode);
			oData.SetSQLParameter("@PrevAddrSince", dPrevAddrSince);
			oData.SetSQLParameter("@ContactDLNo", sContactDLNo);
			oData.SetSQLParameter("@ContactDLNoSt", sContactDLNoSt);
			oData.SetSQLParameter("@ContactDLExp", dContactDLExp);
			oData.SetSQLParameter("@PhoneNumber", sPhoneNumber);
			oData.SetSQLParameter("@WorkPhone", sWorkPhone);
			oData.SetSQLParameter("@EmailAddr", sEmailAddr);
			oData.SetSQLParameter("@SpouseFirstName", sSpouseFirstName);
			oData.SetSQLParameter("@SpouseMI", sSpouseMI);
			oData.SetSQLParameter("@SpouseLastName", sSpouseLastName);
			oData.SetSQLParameter("@SpouseJrSr", sSpouseJrSr);
			oData.SetSQLParameter("@SpouseSSN", sSpouseSSN);
			oData.SetSQLParameter("@SpouseBDay", dSpouseBDay);
			oData.SetSQLParameter("@SpouseAge", iSpouseAge);
			oData.SetSQLParameter("@SpouseDLNo", sSpouseDLNo);
			oData.SetSQLParameter("@SpouseDLNoSt", sSpouseDLNoSt);
			oData.SetSQLParameter("@SpouseDLExp", dSpouseDLExp);
			oData.SetSQLParameter("@PrevAddress3", sPrevAddress3);
			oData.SetSQLParameter("@PrevCity3", sPrevCity3);
			oData.SetSQLParameter("@PrevState3", sPrevState3);
			oData.SetSQLParameter("@PrevPostalCode3", sPrevPostalCode3);
			oData.SetSQLParameter("@PhoneNumber2", sPhoneNumber2);
			oData.SetSQLParameter("@PhoneNumber3", sPhoneNumber3);
			oData.SetSQLParameter("@PRName", sPRName);
			oData.SetSQLParameter("@PRAddress", sPRAddress);
			oData.SetSQLParameter("@PRCity", sPRCity);
			oData.SetSQLParameter("@PRState", sPRState);
			oData.SetSQLParameter("@PRPostal", sPRPostal);
			oData.SetSQLParameter("@PRPhone", sPRPhone);
			oData.SetSQLParameter("@PRRelationship", sPRRelationship);
			oData.SetSQLParameter("@CurAddrMo", sCurAddrMo);
			oData.SetSQLParameter("@CurAddrYear", sCurAddrYear);
			oData.SetSQLParameter("@Prev1AddrMo", sPrev1AddrMo);
			oData.SetSQLParameter("@Prev1AddrYear", sPrev1AddrYear);
			oData.SetSQLParameter("@Prev2AddrMo", sPrev2AddrMo);
			oData.SetSQLParameter("@Prev2AddrYear", sPrev2AddrYear);
			oData.SetSQLParameter("@Dependents", sDependents);
			oData.SetSQLParameter("@Bankruptcy", sBankruptcy);
			oData.SetSQLParameter("@MonthlyGrossIncome", dbMonthlyGrossIncome);
			oData.SetSQLParameter("@MonthlyAlimonyIncome", dbMonthlyAlimonyIncome);
			oData.SetSQLParameter("@MonthlyOtherIncome", dbMonthlyOtherIncome);
			oData.SetSQLParameter("@MonthlyTotalIncome", dbMonthlyTotalIncome);
			return oData;
		}

		/// <summary>
		/// The shared read path. On success DataOut is replaced, and on failure only the error text
		/// changes.
		/// </summary>
		private void Fill(csData oData)
		{
			// Reads with the parameterised fill call, so the values bound in ParamData take part
			// in the query.
			oData.FillDataTableParams();
			if (oData.ErrorReturn == "")
				dtDataOut = oData.DataOut;
			else
				sErrorReturn = oData.ErrorReturn;
		}

		/// <summary>
		/// The shared write path for update and delete. A success leaves ErrorReturn unchanged, so
		/// an earlier error text remains.
		/// </summary>
		private void Execute(csData oData)
		{
			oData.UpdateDataParams();
			if (oData.ErrorReturn != "")
				sErrorReturn = oData.ErrorReturn;
		}
	}
}
