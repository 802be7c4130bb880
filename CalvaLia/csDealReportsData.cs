/*
 * Loads one deal's summary: GetReportData runs a single query for the deal in DealID through
 * PrilaNia.csData on the csGlobal connection and puts the rows in DataOut. The query joins buyer,
 * co-buyer, vehicle, fee and insurance tables to the deal and computes down payment, sales,
 * balance and grand totals in SQL. Set DealID before calling, then check ErrorReturn.
 */
using System.Data;

namespace CalvaLia
{
	public class csDealReportsData
	{
		private string sErrorReturn = "";

		private DataTable dtDataOut;
		private long lDealID;
	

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
		public long DealID 
		{
			get { return lDealID; }
			set { lDealID = value; }
		}
		
		/// <summary>
		/// On success DataOut is replaced; on failure it keeps its earlier table and ErrorReturn is
		/// set. This method only ever sets ErrorReturn, never clears it.
		/// </summary>
		public void GetReportData()
		{
			string sSQL = this.GetReportsSQL;
			csGlobal gbl = new csGlobal();

			PrilaNia.csData data = new PrilaNia.csData();

			data.ConnVistaDB = gbl.Conn;
			data.SQL = sSQL;
			data.FillDataTableVistaDB();

			if (data.ErrorReturn == "")
			{
				dtDataOut = data.DataOut;
			}
			else
			{
				sErrorReturn = data.ErrorReturn;
			}

			data = null;
		}

		private string GetReportsSQL
		{
			get
			{
				string sReturn = "";
				sReturn += "SELECT tblDealMain.DealID, tblCustomers.ContactFirstName AS BuyerFirst, ";
				sReturn += "tblCustomers.ContactLastName AS BuyerLast, tblCustomers.Address1 AS BuyerAddr,  ";
				sReturn += "tblCustomers.City AS BuyerCity, tblCustomers.State AS BuyerState, tblCustomers.PostalCode AS BuyerZip,  ";
				sReturn += "tblCustomers.PhoneNumber AS BuyerPhone, tblCustomers.WorkPhone AS BuyerWork,  ";
				sReturn += "tblCustomers_1.ContactFirstName AS CoBuyerFirst, tblCustomers_1.ContactLastName AS CoBuyerLast,  ";
				sReturn += "tblCustomers_1.Address1 AS CoBuyerAddr, tblCustomers_1.City AS CoBuyerCity,  ";
				sReturn += "tblCustomers_1.State AS CoBuyerState, tblCustomers_1.PostalCode AS CoBuyerZip,  ";
				sReturn += "tblCustomers_1.PhoneNumber AS CoBuyerPhone, tblCustomers_1.WorkPhone AS CoBuyerWork, ";
				sReturn += "tblVehicles.StockNumber, tblVehicles.VinNumber, tblVehicles.VehicleYear, tblVehicles.Make, ";
				sReturn += "tblVehicles.Model, tblVehicles.MileageOut, tblVehicles.License, tblDealMain.TAskingPrice,  ";
				sReturn += "tblDealMain.TAssessories, tblDealSellerFees.DocFee, tblDealSellerFees.DealerSmog, tblDealMain.TTax,  ";
				// The computed totals add up columns from joined tables. If a joined row is
				// missing, such as seller or official fees, that part counts as zero.
				sReturn += "[TServiceCon1]+[TServiceCon2] AS TService, tblDealMain.TPaidOther, tblDealMain.TTradeIns,  ";
				// TTradePayOff is TTradeIns minus TNetTrade: 5000 and 3000 give 2000.
				sReturn += "tblDealMain.TNetTrade, [TTradeIns]-[TNetTrade] AS TTradePayOff, tblDealMain.TDefeeredDown,  ";
				sReturn += "tblDealMain.TCashDown,  ";
				// TDown adds deferred down, cash down, rebates and net trade: 500 + 1000 + 0 +
				// 3000 gives 4500.
				sReturn += "tblDealMain.TMFRRebates, [TDefeeredDown]+[TCashDown]+[TMFRRebates]+[TNetTrade] AS TDown,  ";
				sReturn += "tblDealOffialFees.LicenseFee, tblDealOffialFees.RegistrationFee, tblDealOffialFees.TitleFee, ";
				sReturn += "tblDealOffialFees.FilingFee, tblDealOffialFees.TireWasteFee, tblDealOffialFees.FeeTotal,  ";
				sReturn += "tblDealMain.TCreditDisability, tblDealMain.TGAPIns, tblDealSellerFees.SmogCert,  ";
				// Only DocFee, DealerSmog, TOfficiaFees and SmogCert are wrapped in ISNULL; under
				// standard SQL a NULL in any other term makes the whole total NULL.
				sReturn += "[TAskingPrice]+[TAssessories]+ISNULL([DocFee],0)+ISNULL([DealerSmog],0)+[TTax]+[TServiceCon1]+[TServiceCon2]+[TPaidOther] AS TSales,  ";
				// TBalance is the same sum as GTotal minus the same sum as TDown: a 20000 grand
				// total with 4500 down leaves 15500.
				sReturn += "([TAskingPrice]+[TAssessories]+ISNULL([DocFee],0)+ISNULL([DealerSmog],0)+[TTax]+[TServiceCon1]+[TServiceCon2]+[TPaidOther]+[TMisc]+ISNULL([TOfficiaFees],0)+[TVehIns]+[TCreditDisability]+ISNULL([SmogCert],0))-([TDefeeredDown]+[TCashDown]+[TMFRRebates]+[TNetTrade]) AS TBalance,  ";
				sReturn += "[TVehIns]+[TCreditDisability] AS InsTotal, tblDealMain.TotalCashPrice, tblDealMain.TSalesGross,  ";
				sReturn += "tblDealMain.TVehIns, tblDealMain.TMisc,  ";
				sReturn += "[TAskingPrice]+[TAssessories]+ISNULL([DocFee],0)+ISNULL([DealerSmog],0)+[TTax]+[TServiceCon1]+[TServiceCon2]+[TPaidOther]+[TMisc]+ISNULL([TOfficiaFees],0)+[TVehIns]+[TCreditDisability]+ISNULL([SmogCert],0) AS GTotal ";
				// LEFT JOINs keep the deal row when a customer, fee, insurance or vehicle row is
				// missing; tblCustomers is joined twice, the alias tblCustomers_1 matching
				// CoCustomerID for the co-buyer.
				sReturn += "FROM (((((tblDealMain LEFT JOIN tblCustomers ON tblDealMain.CustomerID = tblCustomers.CustomerID)  ";
				sReturn += "LEFT JOIN tblDealInsurance ON tblDealMain.InsuranceID = tblDealInsurance.DealInsuranceID)  ";
				sReturn += "LEFT JOIN tblDealOffialFees ON tblDealMain.OffialFeeID = tblDealOffialFees.DealOfficeID)  ";
				sReturn += "LEFT JOIN tblDealSellerFees ON tblDealMain.SellerFeeID = tblDealSellerFees.DealSellerID)  ";
				sReturn += "LEFT JOIN tblCustomers AS tblCustomers_1 ON tblDealMain.CoCustomerID = tblCustomers_1.CustomerID)  ";
				sReturn += "LEFT JOIN tblVehicles ON tblDealMain.VehID = tblVehicles.VehicleID ";
				// DealID is appended as a number without quotes; left at its default the filter
				// reads DealID = 0.
				sReturn += "WHERE tblDealMain.DealID = " + lDealID;
				return sReturn;
			}
		}

	}
}
