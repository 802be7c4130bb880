/*
 * Maps a row of tblEmployees to an object with one property per column, and also runs list queries
 * over the same table. Single-row work follows one pattern: the caller fills properties (at least
 * EmployeeId for select, update and delete), then calls an action method. That method builds SQL
 * text from the private fields through a Return...SQL property and runs it on a new csData bound
 * to csGlobal's connection. SelectEmployees copies the first returned row into the properties, and
 * InsertEmployees reads the new ID back into EmployeeId. SelectSalesman, SelectCloser,
 * SelectFIManager and SelectALLEmployees leave their whole result in DataOut. Data-layer failures
 * are reported through ErrorReturn rather than thrown, and no method clears it.
 */
using System;
using System.Data;
using System.Globalization;
using PrilaNia;

namespace CalvaLia
{
	public class csEmployees
	{
		private string sErrorReturn = "";
		/// <summary>
		/// Holds whichever table the last successful select or insert returned: one employee's row,
		/// a list, or the insert's result.
		/// </summary>
		private DataTable dtDataOut;
		/// <summary>
		/// Stays 0 until set by the caller, SelectEmployees or InsertEmployees; the single-row
		/// select, update and delete statements all filter on it.
		/// </summary>
		private long lEmployeeId;
		private long lPayTypeID;
		private string sSupervisor = "";
		private string sSearchKey = "";
		private string sFirstname = "";
		private string sMiddlename = "";
		private string sLastname = "";
		private string sJrSr = "";
		private string sAddr1 = "";
		private string sAddr2 = "";
		private string sCity = "";
		private string sState = "";
		private string scountry = "";
		private string sZip = "";
		private string sSSNNo = "";
		private string sHomePhone = "";
		private string sFaxPhone = "";
		private string sEmailAddr = "";
		private bool bSexMale = false;
		/// <summary>
		/// Every date field starts at today's date, so an insert or update that never sets one
		/// writes today into that column.
		/// </summary>
		private DateTime dBirthDate = DateTime.Today;
		private DateTime dHireDate = DateTime.Today;
		private DateTime dTerminationDate = DateTime.Today;
		private DateTime dLastReview = DateTime.Today;
		private DateTime dNextReview = DateTime.Today;
		private string sEmergNotify = "";
		private double dPay = 0;
		private string sCurrentStatus = "";
		private string sComments = "";
		/// <summary>
		/// Active starts true, so a new employee is written as active unless the caller clears it.
		/// </summary>
		private bool bActive = true;
		private string sUserID = "";
		private double dCommissionRate = 0;
		private string sSalesLicense = "";
		private string sSecLevel = "";
		private string sEmpUserName = "";
		private string sEmpPassword = "";
		private string sTitle = "";


		public DataTable DataOut
		{
			get{return dtDataOut;}
			set{dtDataOut = value;}
		}
		public string ErrorReturn
		{
			get{return sErrorReturn;}
			set{sErrorReturn = value;}
		}
		public long EmployeeId
		{
			get{return lEmployeeId;}
			set{lEmployeeId = value;}
		}
		public long PayTypeID
		{
			get{return lPayTypeID;}
			set{lPayTypeID = value;}
		}
		public string Supervisor
		{
			get{return sSupervisor;}
			set{sSupervisor = value;}
		}
		public string SearchKey
		{
			get{return sSearchKey;}
			set{sSearchKey = value;}
		}
		public string Firstname
		{
			get{return sFirstname;}
			set{sFirstname = value;}
		}
		public string Middlename
		{
			get{return sMiddlename;}
			set{sMiddlename = value;}
		}
		public string Lastname
		{
			get{return sLastname;}
			set{sLastname = value;}
		}
		public string JrSr
		{
			get{return sJrSr;}
			set{sJrSr = value;}
		}
		public string Addr1
		{
			get{return sAddr1;}
			set{sAddr1 = value;}
		}
		public string Addr2
		{
			get{return sAddr2;}
			set{sAddr2 = value;}
		}
		public string City
		{
			get{return sCity;}
			set{sCity = value;}
		}
		public string State
		{
			get{return sState;}
			set{sState = value;}
		}
		public string country
		{
			get{return scountry;}
			set{scountry = value;}
		}
		public string Zip
		{
			get{return sZip;}
			set{sZip = value;}
		}
		public string SSNNo
		{
			get{return sSSNNo;}
			set{sSSNNo = value;}
		}
		public string HomePhone
		{
			get{return sHomePhone;}
			set{sHomePhone = value;}
		}
		public string FaxPhone
		{
			get{return sFaxPhone;}
			set{sFaxPhone = value;}
		}
		public string EmailAddr
		{
			get{return sEmailAddr;}
			set{sEmailAddr = value;}
		}
		public bool SexMale
		{
			get{return bSexMale;}
			set{bSexMale = value;}
		}
		public DateTime BirthDate
		{
			get{return dBirthDate;}
			set{dBirthDate = value;}
		}
		public DateTime HireDate
		{
			get{return dHireDate;}
			set{dHireDate = value;}
		}
		public DateTime TerminationDate
		{
			get{return dTerminationDate;}
			set{dTerminationDate = value;}
		}
		public DateTime LastReview
		{
			get{return dLastReview;}
			set{dLastReview = value;}
		}
		public DateTime NextReview
		{
			get{return dNextReview;}
			set{dNextReview = value;}
		}
		public string EmergNotify
		{
			get{return sEmergNotify;}
			set{sEmergNotify = value;}
		}
		public double Pay
		{
			get{return dPay;}
			set{dPay = value;}
		}
		public string CurrentStatus
		{
			get{return sCurrentStatus;}
			set{sCurrentStatus = value;}
		}
		public string Comments
		{
			get{return sComments;}
			set{sComments = value;}
		}
		public bool Active
		{
			get{return bActive;}
			set{bActive = value;}
		}
		public string UserID
		{
			get{return sUserID;}
			set{sUserID = value;}
		}
		public double CommissionRate
		{
			get{return dCommissionRate;}
			set{dCommissionRate = value;}
		}
		public string SalesLicense
		{
			get{return sSalesLicense;}
			set{sSalesLicense = value;}
		}
		public string SecLevel
		{
			get{return sSecLevel;}
			set{sSecLevel = value;}
		}
		public string EmpUserName
		{
			get{return sEmpUserName;}
			set{sEmpUserName = value;}
		}
		public string EmpPassword
		{
			get{return sEmpPassword;}
			set{sEmpPassword = value;}
		}
		public string Title
		{
			get{return sTitle;}
			set{sTitle = value;}
		}

		/// <summary>
		/// Doubles each single quote, e.g. O'Neil becomes O''Neil, so the value stays inside its
		/// quoted literal; null becomes an empty string and is written as ''.
		/// </summary>
		private static string SqlText(string sValue)
		{
			if(sValue == null){return "";}
			return sValue.Replace("'", "''");
		}

		private string ReturnSelectEmployeesSQL
		{
			get
			{
				string strSQL = "";
				strSQL += "SELECT ";
				strSQL += "EmployeeId ";
				strSQL += ",PayTypeID ";
				strSQL += ",Supervisor ";
				strSQL += ",SearchKey ";
				strSQL += ",Firstname ";
				strSQL += ",Middlename ";
				strSQL += ",Lastname ";
				strSQL += ",JrSr ";
				strSQL += ",Addr1 ";
				strSQL += ",Addr2 ";
				strSQL += ",City ";
				strSQL += ",State ";
				strSQL += ",country ";
				strSQL += ",Zip ";
				strSQL += ",SSNNo ";
				strSQL += ",HomePhone ";
				strSQL += ",FaxPhone ";
				strSQL += ",EmailAddr ";
				strSQL += ",SexMale ";
				strSQL += ",BirthDate ";
				strSQL += ",HireDate ";
				strSQL += ",TerminationDate ";
				strSQL += ",LastReview ";
				strSQL += ",NextReview ";
				strSQL += ",EmergNotify ";
				strSQL += ",Pay ";
				strSQL += ",EEOClass ";
				strSQL += ",CurrentStatus ";
				strSQL += ",Comments ";
				strSQL += ",Active ";
				strSQL += ",UserID ";
				strSQL += ",CommissionRate ";
				strSQL += ",SalesLicense ";
				strSQL += ",SecLevel ";
				strSQL += ",EmpUserName ";
				strSQL += ",EmpPassword ";
				strSQL += ",Title ";
				strSQL += "FROM tblEmployees ";
				// Filters on the bare numeric ID, e.g. 15 gives WHERE EmployeeId = 15;
				// SelectEmployees reads only the first row of the result.
				strSQL += "WHERE EmployeeId = " + lEmployeeId;
				return strSQL;
			}
		}
		/// <summary>
		/// Rewrites every column except EmployeeId from the current fields, so any property the
		/// caller neither loaded nor set overwrites the stored value with its default; calling
		/// SelectEmployees first keeps the stored values.
		/// </summary>
		private string ReturnUpdateEmployeesSQL
		{
			get
			{
				string strSQL = "";
				strSQL += "Update ";
				strSQL += "tblEmployees ";
				strSQL += "Set ";
				strSQL += "PayTypeID = " + lPayTypeID;
				strSQL += ", Supervisor = '" + SqlText(sSupervisor) + "'";
				strSQL += ", SearchKey = '" + SqlText(sSearchKey) + "'";
				strSQL += ", Firstname = '" + SqlText(sFirstname) + "'";
				strSQL += ", Middlename = '" + SqlText(sMiddlename) + "'";
				strSQL += ", Lastname = '" + SqlText(sLastname) + "'";
				strSQL += ", JrSr = '" + SqlText(sJrSr) + "'";
				strSQL += ", Addr1 = '" + SqlText(sAddr1) + "'";
				strSQL += ", Addr2 = '" + SqlText(sAddr2) + "'";
				strSQL += ", City = '" + SqlText(sCity) + "'";
				strSQL += ", State = '" + SqlText(sState) + "'";
				strSQL += ", country = '" + SqlText(scountry) + "'";
				strSQL += ", Zip = '" + SqlText(sZip) + "'";
				strSQL += ", SSNNo = '" + SqlText(sSSNNo) + "'";
				strSQL += ", HomePhone = '" + SqlText(sHomePhone) + "'";
				strSQL += ", FaxPhone = '" + SqlText(sFaxPhone) + "'";
				strSQL += ", EmailAddr = '" + SqlText(sEmailAddr) + "'";
				// A bool concatenated into a string becomes True or False, so that word goes into
				// the statement unquoted as the value.
				strSQL += ", SexMale = " + bSexMale;
				// Dates are written inside quotes with the invariant pattern yyyy-MM-dd HH:mm:ss,
				// so the text does not change with the machine's culture.
				strSQL += ", BirthDate = '" + dBirthDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
				strSQL += ", HireDate = '" + dHireDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
				strSQL += ", TerminationDate = '" + dTerminationDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
				strSQL += ", LastReview = '" + dLastReview.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
				strSQL += ", NextReview = '" + dNextReview.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
				strSQL += ", EmergNotify = '" + SqlText(sEmergNotify) + "'";
				// InvariantCulture keeps a dot as the decimal separator, e.g. 1234.5 stays 1234.5
				// where a comma culture would give 1234,5 and add a stray comma to the SET list.
				strSQL += ", Pay = " + dPay.ToString(CultureInfo.InvariantCulture);
				strSQL += ", CurrentStatus = '" + SqlText(sCurrentStatus) + "'";
				strSQL += ", Comments = '" + SqlText(sComments) + "'";
				strSQL += ", Active = " + bActive;
				strSQL += ", UserID = '" + SqlText(sUserID) + "'";
				strSQL += ", CommissionRate = " + dCommissionRate.ToString(CultureInfo.InvariantCulture);
				strSQL += ", SalesLicense = '" + SqlText(sSalesLicense) + "'";
				strSQL += ", SecLevel = '" + SqlText(sSecLevel) + "'";
				strSQL += ", EmpUserName = '" + SqlText(sEmpUserName) + "'";
				strSQL += ", EmpPassword = '" + SqlText(sEmpPassword) + "'";
				strSQL += ", Title = '" + SqlText(sTitle) + "'";
				// The leading space keeps WHERE from running into the closing quote of the Title
				// value.
				strSQL += " WHERE EmployeeId = " + lEmployeeId;
				return strSQL;
			}
		}
		/// <summary>
		/// The column list and the value list must stay in the same order, column for column.
		/// EmployeeId is in neither, and InsertEmployees reads the new ID back afterwards.
		/// </summary>
		public string ReturnInsertEmployeesSQL
		{
			get
			{
				string strSQL = "";
				strSQL += "Insert Into ";
				strSQL += "tblEmployees ";
				strSQL += "( ";
				strSQL += "PayTypeID ";
				strSQL += ",Supervisor ";
				strSQL += ",SearchKey ";
				strSQL += ",Firstname ";
				strSQL += ",Middlename ";
				strSQL += ",Lastname ";
				strSQL += ",JrSr ";
				strSQL += ",Addr1 ";
				strSQL += ",Addr2 ";
				strSQL += ",City ";
				strSQL += ",State ";
				strSQL += ",country ";
				strSQL += ",Zip ";
				strSQL += ",SSNNo ";
				strSQL += ",HomePhone ";
				strSQL += ",FaxPhone ";
				strSQL += ",EmailAddr ";
				strSQL += ",SexMale ";
				strSQL += ",BirthDate ";
				strSQL += ",HireDate ";
				strSQL += ",TerminationDate ";
				strSQL += ",LastReview ";
				strSQL += ",NextReview ";
				strSQL += ",EmergNotify ";
				strSQL += ",Pay ";
				strSQL += ",CurrentStatus ";
				strSQL += ",Comments ";
				strSQL += ",Active ";
				strSQL += ",UserID ";
				strSQL += ",CommissionRate ";
				strSQL += ",SalesLicense ";
				strSQL += ",SecLevel ";
				strSQL += ",EmpUserName ";
				strSQL += ",EmpPassword ";
				strSQL += ",Title ";
				strSQL += ")  ";
				strSQL += "Values ";
				strSQL += "( ";
				// PayTypeID opens the value list, so it has no leading comma and, being numeric,
				// no quotes.
				strSQL += lPayTypeID;
				strSQL += ", '" + SqlText(sSupervisor) + "' ";
				strSQL += ", '" + SqlText(sSearchKey) + "' ";
				strSQL += ", '" + SqlText(sFirstname) + "' ";
				strSQL += ", '" + SqlText(sMiddlename) + "' ";
				strSQL += ", '" + SqlText(sLastname) + "' ";
				strSQL += ", '" + SqlText(sJrSr) + "' ";
				strSQL += ", '" + SqlText(sAddr1) + "' ";
				strSQL += ", '" + SqlText(sAddr2) + "' ";
				strSQL += ", '" + SqlText(sCity) + "' ";
				strSQL += ", '" + SqlText(sState) + "' ";
				strSQL += ", '" + SqlText(scountry) + "' ";
				strSQL += ", '" + SqlText(sZip) + "' ";
				strSQL += ", '" + SqlText(sSSNNo) + "' ";
				strSQL += ", '" + SqlText(sHomePhone) + "' ";
				strSQL += ", '" + SqlText(sFaxPhone) + "' ";
				strSQL += ", '" + SqlText(sEmailAddr) + "' ";
				// Like the update, booleans go in as the unquoted words True or False, and the
				// doubles below use InvariantCulture for a dot separator.
				strSQL += ", " + bSexMale;
				strSQL += ", '" + dBirthDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
				strSQL += ", '" + dHireDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
				strSQL += ", '" + dTerminationDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
				strSQL += ", '" + dLastReview.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
				strSQL += ", '" + dNextReview.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
				strSQL += ", '" + SqlText(sEmergNotify) + "' ";
				strSQL += ", " + dPay.ToString(CultureInfo.InvariantCulture);
				strSQL += ", '" + SqlText(sCurrentStatus) + "' ";
				strSQL += ", '" + SqlText(sComments) + "' ";
				strSQL += ", " + bActive;
				strSQL += ", '" + SqlText(sUserID) + "' ";
				strSQL += ", " + dCommissionRate.ToString(CultureInfo.InvariantCulture);
				strSQL += ", '" + SqlText(sSalesLicense) + "' ";
				strSQL += ", '" + SqlText(sSecLevel) + "' ";
				strSQL += ", '" + SqlText(sEmpUserName) + "' ";
				strSQL += ", '" + SqlText(sEmpPassword) + "' ";
				strSQL += ", '" + SqlText(sTitle) + "' ";
				strSQL += ") ";

				return strSQL;
			}
		}
		private string ReturnDeleteEmployeesSQL
		{
			get
			{
				string strSQL = "";
				strSQL += "Delete ";
				strSQL += "FROM tblEmployees ";
				strSQL += "WHERE EmployeeId = " + lEmployeeId;
				return strSQL;
			}
		}
		/// <summary>
		/// The list query for display: aliases containing spaces are bracketed, and rows come
		/// ordered by last name.
		/// </summary>
		private string ReturnSelectALLEmployeesSQL
		{
			get
			{
				string strSQL = "";

				strSQL = "Select ";
				strSQL += "EmployeeID ";
				// Builds the display name as FirstName, space, LastName; the title-filtered lists
				// below use the reverse order, LastName first.
				strSQL += ", FirstName + ' ' + LastName as [Employee Name] ";
				strSQL += ", HomePhone as [Home Phone] ";
				strSQL += ", Addr1 as Address ";
				strSQL += ", City + ' ' + State + ' ' + Zip as [City State Zip] ";
				strSQL += "From tblEmployees ";
				strSQL += "Order By LastName";

				return strSQL;
			}
		}

		/// <summary>
		/// Needs EmployeeId set beforehand. When no row matches, DataOut holds the empty table and
		/// every property keeps its current value.
		/// </summary>
		public void SelectEmployees()
		{
			string strSQL = ReturnSelectEmployeesSQL;
			csGlobal objGlobal = new csGlobal();
            csData objData = new csData();
			DataRow RowData = null;
			objData.ConnVistaDB = objGlobal.Conn;
			objData.SQL = strSQL;
			objData.FillDataTableVistaDB();
// Test Error
			if(objData.ErrorReturn == "")
			{
				dtDataOut = objData.DataOut;
				if(dtDataOut.Rows.Count != 0)
				{
					RowData = dtDataOut.Rows[0];
					// DBNull.ToString() is an empty string, so each guard skips null columns and
					// leaves that property as it was instead of handing empty text to Convert.
					if(RowData["EmployeeId"].ToString() != ""){EmployeeId = Convert.ToInt64(RowData["EmployeeId"].ToString());}
					if(RowData["PayTypeID"].ToString() != ""){PayTypeID = Convert.ToInt64(RowData["PayTypeID"].ToString());}
					if(RowData["Supervisor"].ToString() != ""){Supervisor = RowData["Supervisor"].ToString();}
					if(RowData["SearchKey"].ToString() != ""){SearchKey = RowData["SearchKey"].ToString();}
					if(RowData["Firstname"].ToString() != ""){Firstname = RowData["Firstname"].ToString();}
					if(RowData["Middlename"].ToString() != ""){Middlename = RowData["Middlename"].ToString();}
					if(RowData["Lastname"].ToString() != ""){Lastname = RowData["Lastname"].ToString();}
					if(RowData["JrSr"].ToString() != ""){JrSr = RowData["JrSr"].ToString();}
					if(RowData["Addr1"].ToString() != ""){Addr1 = RowData["Addr1"].ToString();}
					if(RowData["Addr2"].ToString() != ""){Addr2 = RowData["Addr2"].ToString();}
					if(RowData["City"].ToString() != ""){City = RowData["City"].ToString();}
					if(RowData["State"].ToString() != ""){State = RowData["State"].ToString();}
					if(RowData["country"].ToString() != ""){country = RowData["country"].ToString();}
					if(RowData["Zip"].ToString() != ""){Zip = RowData["Zip"].ToString();}
					if(RowData["SSNNo"].ToString() != ""){SSNNo = RowData["SSNNo"].ToString();}
					if(RowData["HomePhone"].ToString() != ""){HomePhone = RowData["HomePhone"].ToString();}
					if(RowData["FaxPhone"].ToString() != ""){FaxPhone = RowData["FaxPhone"].ToString();}
					if(RowData["EmailAddr"].ToString() != ""){EmailAddr = RowData["EmailAddr"].ToString();}
					// A boolean column's ToString gives True or False, which Convert.ToBoolean
					// parses back.
					if(RowData["SexMale"].ToString() != ""){SexMale = Convert.ToBoolean(RowData["SexMale"].ToString());}
					// Dates go to text and back through Convert.ToDateTime, which parses under the
					// current culture, the same culture ToString used to format them.
					if(RowData["BirthDate"].ToString() != ""){BirthDate = Convert.ToDateTime(RowData["BirthDate"].ToString());}
					if(RowData["HireDate"].ToString() != ""){HireDate = Convert.ToDateTime(RowData["HireDate"].ToString());}
					if(RowData["TerminationDate"].ToString() != ""){TerminationDate = Convert.ToDateTime(RowData["TerminationDate"].ToString());}
					if(RowData["LastReview"].ToString() != ""){LastReview = Convert.ToDateTime(RowData["LastReview"].ToString());}
					if(RowData["NextReview"].ToString() != ""){NextReview = Convert.ToDateTime(RowData["NextReview"].ToString());}
					if(RowData["EmergNotify"].ToString() != ""){EmergNotify = RowData["EmergNotify"].ToString();}
					if(RowData["Pay"].ToString() != ""){Pay = Convert.ToDouble(RowData["Pay"].ToString());}
					if(RowData["CurrentStatus"].ToString() != ""){CurrentStatus = RowData["CurrentStatus"].ToString();}
					if(RowData["Comments"].ToString() != ""){Comments = RowData["Comments"].ToString();}
					if(RowData["Active"].ToString() != ""){Active = Convert.ToBoolean(RowData["Active"].ToString());}
					if(RowData["UserID"].ToString() != ""){UserID = RowData["UserID"].ToString();}
					if(RowData["CommissionRate"].ToString() != ""){CommissionRate = Convert.ToDouble(RowData["CommissionRate"].ToString());}
					if(RowData["SalesLicense"].ToString() != ""){SalesLicense = RowData["SalesLicense"].ToString();}
					if(RowData["SecLevel"].ToString() != ""){SecLevel = RowData["SecLevel"].ToString();}
					if(RowData["EmpUserName"].ToString() != ""){EmpUserName = RowData["EmpUserName"].ToString();}
					if(RowData["EmpPassword"].ToString() != ""){EmpPassword = RowData["EmpPassword"].ToString();}
					if(RowData["Title"].ToString() != ""){Title = RowData["Title"].ToString();}
				}
			}
			else
			{
				// Only the message is recorded here; DataOut and the properties keep their earlier
				// values.
				sErrorReturn = objData.ErrorReturn;
			}

			objData = null;
		}

		/// <summary>
		/// Loads every employee whose Title equals the literal Salesman into DataOut, with
		/// EmployeeName built as LastName, space, FirstName; no property is filled.
		/// </summary>
		public void SelectSalesman()
		{
			string strSQL = "SELECT  LastName + ' ' + FirstName AS EmployeeName, EmployeeId, CommissionRate, Title " +
				" FROM tblEmployees WHERE   (Title = 'Salesman') ";
			csGlobal objGlobal = new csGlobal();
            csData objData = new csData();
			objData.ConnVistaDB = objGlobal.Conn;
			objData.SQL = strSQL;
			objData.FillDataTableVistaDB();
			// Test Error
			if(objData.ErrorReturn == "")
			{
				dtDataOut = objData.DataOut;
			}
			else
			{
				sErrorReturn = objData.ErrorReturn;
			}
			objData = null;
		}

		/// <summary>
		/// Same query as SelectSalesman, filtered on the title Closer.
		/// </summary>
		public void SelectCloser()
		{
			string strSQL = "SELECT  LastName + ' ' + FirstName AS EmployeeName, EmployeeId, CommissionRate, Title " +
				" FROM tblEmployees WHERE   (Title = 'Closer') ";
			csGlobal objGlobal = new csGlobal();
            csData objData = new csData();
			objData.ConnVistaDB = objGlobal.Conn;
			objData.SQL = strSQL;
			objData.FillDataTableVistaDB();
			// Test Error
			if(objData.ErrorReturn == "")
			{
				dtDataOut = objData.DataOut;
			}
			else
			{
				sErrorReturn = objData.ErrorReturn;
			}
			objData = null;
		}

		/// <summary>
		/// Same query again for the title F&amp;I Manager; the ampersand is plain text inside the
		/// SQL literal.
		/// </summary>
		public void SelectFIManager()
		{
			string strSQL = "SELECT  LastName + ' ' + FirstName AS EmployeeName, EmployeeId, CommissionRate, Title " +
				" FROM tblEmployees WHERE   (Title = 'F&I Manager') ";
			csGlobal objGlobal = new csGlobal();
            csData objData = new csData();
			objData.ConnVistaDB = objGlobal.Conn;
			objData.SQL = strSQL;
			objData.FillDataTableVistaDB();
			// Test Error
			if(objData.ErrorReturn == "")
			{
				dtDataOut = objData.DataOut;
			}
			else
			{
				sErrorReturn = objData.ErrorReturn;
			}
			objData = null;
		}

		/// <summary>
		/// Loads the list built by ReturnSelectALLEmployeesSQL into DataOut; no single-employee
		/// property is filled.
		/// </summary>
		public void SelectALLEmployees()
		{
			string strSQL = ReturnSelectALLEmployeesSQL;
			csGlobal objGlobal = new csGlobal();
            csData objData = new csData();
			objData.ConnVistaDB = objGlobal.Conn;
			objData.SQL = strSQL;
			objData.FillDataTableVistaDB();
			// Test Error
			if(objData.ErrorReturn == "")
			{
				dtDataOut = objData.DataOut;
			}
			else
			{
				sErrorReturn = objData.ErrorReturn;
			}
			objData = null;
		}

		/// <summary>
		/// Success sets nothing, so ErrorReturn is the only sign of the outcome; EmployeeId must
		/// already name the row to change.
		/// </summary>
		public void UpdateEmployees()
		{
			string strSQL = ReturnUpdateEmployeesSQL;
			csGlobal objGlobal = new csGlobal();
            csData objData = new csData();
			objData.ConnVistaDB = objGlobal.Conn;
			objData.SQL = strSQL;
			objData.UpdateDataVistaDB();
// Test Error
			if(objData.ErrorReturn != "")
			{
				ErrorReturn = objData.ErrorReturn;
			}
			objData = null;
		}
		
		public void InsertEmployees()
		{
			string strSQL = ReturnInsertEmployeesSQL;
			csGlobal objGlobal = new csGlobal();
            csData objData = new csData();
			DataRow RowData = null;
			objData.ConnVistaDB = objGlobal.Conn;
			objData.SQL = strSQL;
			objData.InsertDataVistaDB();
			// Test Error
			if(objData.ErrorReturn != "")
			{
				ErrorReturn = objData.ErrorReturn;
			}
			else
			{
				dtDataOut = objData.DataOut;
				if(dtDataOut.Rows.Count != 0)
				{
					// Takes the first column of the last returned row as the new ID, e.g. a row
					// holding 42 sets lEmployeeId to 42, so a following UpdateEmployees targets
					// the new row; with no rows the ID keeps its previous value.
					RowData = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
					lEmployeeId = Convert.ToInt64(RowData[0].ToString());
				}
			}
			objData = null;
		}
		public void DeleteEmployees()
		{
			string strSQL = ReturnDeleteEmployeesSQL;
			csGlobal objGlobal = new csGlobal();
            csData objData = new csData();
			objData.ConnVistaDB = objGlobal.Conn;
			objData.SQL = strSQL;
			// Deletion runs through UpdateDataVistaDB, the same csData call UpdateEmployees uses.
			objData.UpdateDataVistaDB();
// Test Error
			if(objData.ErrorReturn != "")
			{
				ErrorReturn = objData.ErrorReturn;
			}
			objData = null;
		}
	}
}
