/*
 * Builds and runs one deal search query. GetSearchResults writes the base select into the shared
 * sSQL field and then calls the search filter, deal-type limit and status limit in that order,
 * each adding to the text left by the step before. The finished string goes to a PrilaNia data
 * helper on the csGlobal connection. The result table lands in DataOut and any failure message
 * lands in ErrorReturn, while SQL shows the last text that was built.
 */
using System;
using System.Web;
using System.Web.SessionState;
using System.Web.UI;
using System.Data;
using System.Data.OleDb;
using System.Windows.Forms;

namespace CalvaLia {

	public class csDealSearch 
	{
		#region "Private Data Members"
		private string sSQL = "";
		private string sErrorReturn = "";
		private string sSearchText = "";
		private string sLimitDeal;
		private string sSearchBy;
		private string sLimitStatus;
		DataTable dtDataOut;
		# endregion

		#region "Public Data Members"
		public string SQL 
		{
			get 
			{
				return sSQL;
			}
		}
		
		public string LimitDeal 
		{
			get 
			{
				return sLimitDeal;
			}
			set
			{
				sLimitDeal = value;
			}
		}
		
		public string LimitStatus 
		{
			get 
			{
				return sLimitStatus;
			}
			set
			{
				sLimitStatus = value;
			}
		}
		
		public string SearchText 
		{
			get 
			{
				return sSearchText;
			}
			set
			{
				sSearchText = value;
			}
		}
		
		public string SearchBy 
		{
			get 
			{
				return sSearchBy;
			}
			set
			{
				sSearchBy = value;
			}
		}
		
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
		
		#endregion
		
		/// <summary>
		/// Set SearchBy, SearchText, LimitDeal and LimitStatus before calling. Any exception raised
		/// here or inside the helper is caught and only its message is kept in ErrorReturn, so
		/// callers must check ErrorReturn because nothing is thrown.
		/// </summary>
		public void GetSearchResults()
		{
			try
			{
				csGlobal oGlobal = new csGlobal();
				PrilaNia.csData oData = new PrilaNia.csData();
				oData.ConnVistaDB = oGlobal.Conn;
				// The base select has to run first because it resets sSQL; every later step only
				// appends to it.
				GetOpensSQL();
				GetSearchBy();
				GetLimitDeal();
				GetLimitStatus();
				oData.SQL = sSQL;
				oData.FillDataTableVistaDB();
				DataOut = oData.DataOut;
				if(oData.ErrorReturn == "")
				{
					dtDataOut = oData.DataOut;
				}
				else
				{
					ErrorReturn = oData.ErrorReturn;
				}
			}
			catch(Exception err)
			{
				sErrorReturn = err.Message;
				err = null;
			}
		}
		private void GetOpensSQL()
		{
			// Clearing sSQL lets the same object run a second search without adding to the
			// previous query.
			sSQL = "";
			sSQL += "Select ";
			sSQL += "DealID ";
			sSQL += ", SalesDate as [Sales Date] ";
			sSQL += ", ContactFirstName + ' ' + ContactLastName as [Buyer Name] ";
			sSQL += ", StockNumber as [Stock Number] ";
			sSQL += ", VinNumber as [VIN Number] ";
			sSQL += ", License ";
			sSQL += ", DealStatus as [Deal Status] ";
			sSQL += "FROM ";
			sSQL += "(tblDealMain ";
			// Left joins keep deals that have no matching customer or vehicle row; for those deals
			// the buyer and vehicle columns come back null.
			sSQL += "LEFT JOIN tblCustomers ";
			sSQL += "ON tblDealMain.CustomerID = tblCustomers.CustomerID) ";
			sSQL += "LEFT JOIN tblVehicles ";
			sSQL += "ON tblDealMain.VehID = tblVehicles.VehicleID ";
		}
		private void GetSearchBy()
		{
			// Single quotes are doubled, so can't becomes can''t and stays inside the LIKE
			// literal. Null text becomes '%%', which matches any non-null value.
			string sText = (sSearchText ?? "").Replace("'", "''");
			// The keys must match exactly, including case. Any other SearchBy value, null
			// included, adds no WHERE clause.
			switch(SearchBy)
			{
				case "ContactLastName":
					sSQL += " WHERE ContactLastName Like '%" + sText + "%'";
					break;
				case "Stock":
					sSQL += " WHERE StockNumber Like '%" + sText + "%'";
					break;
				case "Lic":
					sSQL += " WHERE License Like '%" + sText + "%'";
					break;
				case "Vin":
					sSQL += " WHERE VinNumber Like '%" + sText + "%'";
					break;
				default:
					break;
			}
		}
		private void GetLimitDeal()
		{
			// Each limit appends an "and" condition, so it needs GetSearchBy to have opened a
			// WHERE clause already. A null or unknown key adds nothing.
			switch(sLimitDeal)
			{
				case "Retail":
					sSQL += " and DealType = 'Retail Finance'";
					break;
				case "RetailCash":
					sSQL += " and DealType = 'Retail Cash'";
					break;
				case "Wholesale":
					sSQL += " and DealType = 'Wholesale'";
					break;
				default:
					break;
			}
		}
		private void GetLimitStatus()
		{
			switch(sLimitStatus)
			{
				// The keys differ from the stored values: "Finance" selects 'Pending Finance' and
				// "Sold" selects 'Completed'.
				case "Pending":         
					sSQL += " and DealStatus = 'Pending'";
					break;
					
				case "Finance":
					sSQL += " and DealStatus = 'Pending Finance'";
					break;
					
				case "Sold":
					sSQL += " and DealStatus = 'Completed'";
					 break;
				default:
					break;
			}
		}
	}}
