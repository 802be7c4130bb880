/*
 * Builds SQL text for several reports and runs each query through a csData object, using the
 * connection taken from a new csGlobal. The reports are an amortization schedule, vehicle details,
 * a coupon book, finance deals and a vehicle list. Callers set AcctID or StockNumber for the
 * methods that filter on them, call a report method, then read DataReturned or ErrorReturn. A call
 * sets only one of those two and never clears the other, so a reused instance can still hold a
 * table or message from an earlier call. Text values are quoted through SqlText, and the sort
 * column is screened through SqlSortOrder.
 */
using System;
using System.Data;
using PrilaNia;

namespace CalvaLia
{
	public class csReports
	{
		/// <summary>
		/// Appended unquoted as a number in the WHERE clauses of AmortSchedule and CouponBook, so
		/// it needs no escaping; left at 0 the query filters on AcctID = 0.
		/// </summary>
		long lAcctID = 0;

		string sStockNumber;
		public string StockNumber
		{
			get {return sStockNumber;}
			set {sStockNumber = value;}
		}

		string sErrorReturn = "";
		public string ErrorReturn
		{
			get {return sErrorReturn;}
			set {sErrorReturn = value;}
		}

		DataTable dtDataReturned = null;
		public DataTable DataReturned
		{
			get {return dtDataReturned;}
			set {dtDataReturned = value;}
		}

		public long AcctID
		{
			get {return lAcctID;}
			set {lAcctID = value;}
		}

		/// <summary>
		/// Doubles every single quote so the value stays inside a quoted SQL literal, e.g. O'Neil
		/// becomes O''Neil; null yields an empty string, giving the literal ''.
		/// </summary>
		private static string SqlText(string sValue)
		{
			if(sValue == null)
				return "";
			return sValue.Replace("'", "''");
		}

		/// <summary>
		/// Returns the value unchanged only if every character is a letter, digit, underscore,
		/// space, comma, period or square bracket; any other character makes the whole value fall
		/// back to DateIn. For example, "Make, Model" passes as is, while "Make;--" becomes DateIn.
		/// </summary>
		private static string SqlSortOrder(string sValue)
		{
			if(sValue == null)
				return "";
			foreach(char c in sValue)
			{
				if(!(char.IsLetterOrDigit(c) || c == '_' || c == ' ' || c == ',' || c == '.' || c == '[' || c == ']'))
					return "DateIn";
			}
			return sValue;
		}

		/// <summary>
		/// Returns one row per amortization entry of the account in lAcctID, joined to its account
		/// and customer. CalcMethod is constant text, and IntRate divides the stored rate by 100,
		/// so 12 becomes 0.12.
		/// </summary>
		public void AmortSchedule()
		{
			string strSQL = "";

			// Buyer joins first name, last name and middle initial with single spaces using the &
			// operator.
			strSQL = "SELECT tblAccounts.AcctNumber, [ContactFirstName] & ";
			strSQL = strSQL + "' '";
			strSQL = strSQL + "& [ContactLastName] & ";
			strSQL = strSQL + "' ' & ";
			strSQL = strSQL + "[CustomerMI] AS Buyer, tblAccounts.TotalAmtFinanced, tblAccounts.PaymentAmount, ";
			strSQL = strSQL + "'Rule of 78' ";
			strSQL = strSQL + "AS CalcMethod, [LoanIntRate]/100 AS IntRate, tblAccounts.LoanTerm, tblAccounts.LoanFreq, ";
			strSQL = strSQL + "tblAccounts.TotalFinanceCharge, tblAccounts.TotalofPayments, tblAcctAmort.DueDate, tblAcctAmort.PmtNo, ";
			strSQL = strSQL + "tblAcctAmort.Principle, tblAcctAmort.Interest, tblAcctAmort.TPrinciple, tblAcctAmort.TInterest, ";
			strSQL = strSQL + "tblAcctAmort.PrincipleBalance ";
			strSQL = strSQL + "FROM (tblAcctAmort INNER JOIN tblAccounts ON tblAcctAmort.AcctID = tblAccounts.AcctID) ";
			strSQL = strSQL + "INNER JOIN tblCustomers ON tblAccounts.CustomerID = tblCustomers.CustomerID ";
			strSQL = strSQL + "Where tblAccounts.AcctID = " + lAcctID;

			csGlobal oGlobal = new csGlobal();
			csData oData = new csData();

			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = strSQL;
			oData.FillDataTableVistaDB();

			// csData signals success by an empty ErrorReturn; only then is its DataOut table
			// exposed.
			if(oData.ErrorReturn == "")
			    DataReturned = oData.DataOut;
			else
				ErrorReturn = oData.ErrorReturn;
		}

		public void VehDetails()
		{
			string strSQL = "";

			// tblMCI is listed with a comma rather than joined, so each matching vehicle row is
			// repeated once for every tblMCI row.
			strSQL = "SELECT tblMCI.CompanyName, tblMCI.Address, tblMCI.City, tblMCI.StateOrProvince, tblMCI.PostalCode, tblMCI.PhoneNumber, tblMCI.FaxNumber, tblMCI.EmailAddr, tblMCI.Website, tblVehicles.StockNumber, tblVehicles.VinNumber, tblVehicles.License, tblVehicles.TitleNumber, tblVehicles.IgnitionKeyNumber, tblVehicles.NewUsed, tblVehicles.InventoryType, tblVehicles.MileageIn, tblVehicles.DateIn, tblVehicles.VehicleYear, tblVehicles.Make, tblVehicles.Model, tblVehicles.VehicleType, tblVehicles.BodyStyle, tblVehicles.Engine, tblVehicles.FuelType, tblVehicles.Trans, tblVehicles.VehicleSource, tblVehAccessories.ABSBrakes, tblVehAccessories.AirBag, tblVehAccessories.AirConditioning, tblVehAccessories.AlloyWheels, tblVehAccessories.AMRadio, tblVehAccessories.AMFMStereo, tblVehAccessories.AntiLockBrakes, tblVehAccessories.Cassette, tblVehAccessories.CDChanger, tblVehAccessories.ClothSeats, tblVehAccessories.CompactDisc, tblVehAccessories.Convertible, tblVehAccessories.CruiseControl, tblVehAccessories.DaytimeRunningLights, tblVehAccessories.DualAirBags, tblVehAccessories.DualPowerSeats, tblVehAccessories.IntegratedPhone, tblVehAccessories.KeylessRemote, tblVehAccessories.Leather, tblVehAccessories.LimitedSlip, tblVehAccessories.Moonroof, tblVehAccessories.PaddedVinylTop, tblVehAccessories.PowerBrakes, tblVehAccessories.PowerLocks, tblVehAccessories.PowerSeat, tblVehAccessories.PowerSteering, tblVehAccessories.PowerWindows, tblVehAccessories.PremiumSound, tblVehAccessories.PremiumWheels, tblVehAccessories.RearAirBags, tblVehAccessories.RearDefroster, tblVehAccessories.RearSpoiler, tblVehAccessories.RoofRack, tblVehAccessories.SideAirBag, tblVehAccessories.StyledWheels, tblVehAccessories.Sunroof, tblVehAccessories.TiltSteering, tblVehAccessories.TiltWheel, tblVehAccessories.TintedGlass, tblVehAccessories.TowingPkg, tblVehAccessories.TractionControl, tblVehAccessories.TTop, tblVehAccessories.Turbo, tblVehAccessories.WireWheels, tblVehicles.AskingPrice, tblVehicles.MSRP, tblVehicles.ROTotals, tblVehicles.LicenseFee, tblVehicles.WeightFee, tblVehicles.TireWasteFee ";
			strSQL = strSQL + "FROM tblMCI, tblVehicles INNER JOIN tblVehAccessories ON tblVehicles.VehicleID = tblVehAccessories.VehID ";
			// StockNumber is compared as quoted text after its quotes are doubled.
			strSQL = strSQL + "WHERE tblVehicles.StockNumber = '" + SqlText(StockNumber) + "' ";
			
			csGlobal oGlobal = new csGlobal();
			csData oData = new csData();

			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = strSQL;
			oData.FillDataTableVistaDB();

			if (oData.ErrorReturn == "")
				DataReturned = oData.DataOut;
			else
				ErrorReturn = oData.ErrorReturn;
		}

		public void CouponBook()
		{
			string strSQL = "";

			// Unlike AmortSchedule, Buyer here is built with + and omits the middle initial.
			strSQL = "SELECT tblAccounts.AcctNumber, tblAcctAmort.DueDate, tblAcctAmort.PmtNo, tblAcctAmort.PaymentAmount, [ContactFirstName]+' '+[ContactLastName] AS Buyer, tblCustomers.Address1, tblCustomers.Address2, tblCustomers.City, tblCustomers.State, tblCustomers.PostalCode, tblMCI.CompanyName, tblMCI.Address, tblMCI.City, tblMCI.StateOrProvince, tblMCI.PostalCode ";
			// Yields one coupon row per amortization entry of the account, with the tblMCI columns
			// attached through the comma cross join.
			strSQL = strSQL + "FROM tblMCI, (tblAccounts INNER JOIN tblCustomers ON tblAccounts.CustomerID = tblCustomers.CustomerID) INNER JOIN tblAcctAmort ON tblAccounts.AcctID = tblAcctAmort.AcctID ";
			strSQL = strSQL + "WHERE tblAccounts.AcctID = " + lAcctID;

			csGlobal oGlobal = new csGlobal();
			csData oData = new csData();

			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = strSQL;
			oData.FillDataTableVistaDB();

			if(oData.ErrorReturn == "")
			    DataReturned = oData.DataOut;
			else
				ErrorReturn = oData.ErrorReturn;
		}

		/// <summary>
		/// Chooses one of six stored procedures by an exact, case-sensitive match on sSortOrder;
		/// when none matches, strSQL stays empty and is still handed to csData.
		/// </summary>
		public void FinanceDealXML(string sBeginDate, string sEndDate, string sSortOrder)
		{
			string strSQL = "";

			if(sSortOrder=="StockNumber")
				strSQL = "sp_Finance_Deal_XML_StockNumber '" + SqlText(sBeginDate) + "', '" + SqlText(sEndDate) + "'";
			if(sSortOrder=="VehicleYear")
				strSQL = "sp_Finance_Deal_XML_VehicleYear '" + SqlText(sBeginDate) + "', '" + SqlText(sEndDate) + "'";
			if(sSortOrder=="Make")
				strSQL = "sp_Finance_Deal_XML_Make '" + SqlText(sBeginDate) + "', '" + SqlText(sEndDate) + "'";
			if(sSortOrder=="Model")
				strSQL = "sp_Finance_Deal_XML_Model '" + SqlText(sBeginDate) + "', '" + SqlText(sEndDate) + "'";
			if(sSortOrder=="BodyStyle")
				strSQL = "sp_Finance_Deal_XML_BodyStyle '" + SqlText(sBeginDate) + "', '" + SqlText(sEndDate) + "'";
			if(sSortOrder=="Color")
				strSQL = "sp_Finance_Deal_XML_Color '" + SqlText(sBeginDate) + "', '" + SqlText(sEndDate) + "'";
			
			csGlobal oGlobal = new csGlobal();
			csData oData = new csData();

			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = strSQL;
			oData.FillDataTableVistaDB();

			if(oData.ErrorReturn == "")
				DataReturned = oData.DataOut;
			else
				ErrorReturn = oData.ErrorReturn;
		}

		public void FinanceVehReportXML(string sBeginDate, string sEndDate, string sSortOrder, bool bActive)
		{
			string strSQL = "";

			strSQL = "SELECT * ";
			strSQL = strSQL + "FROM tblVehicles ";
			// The range includes both ends, and both dates are passed as quoted text.
			strSQL = strSQL + "WHERE     (DateIn BETWEEN '" + SqlText(sBeginDate) + "' AND '" + SqlText(sEndDate) + "') ";
			
			// bActive true keeps vehicles whose Sold column is No; false keeps those marked Yes.
			if(bActive)
				strSQL = strSQL + " And Sold = 'No' ";
			else
				strSQL = strSQL + " And Sold = 'Yes' ";

			// The sort value is placed into the query unquoted, so it goes through SqlSortOrder
			// first.
			strSQL = strSQL + "ORDER BY " + SqlSortOrder(sSortOrder);
			
			csGlobal oGlobal = new csGlobal();
			csData oData = new csData();

			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = strSQL;
			oData.FillDataTableVistaDB();

			if (oData.ErrorReturn == "")
				DataReturned = oData.DataOut;
			else
				ErrorReturn = oData.ErrorReturn;
		}
	}
}
