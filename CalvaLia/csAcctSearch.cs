/*
 * Builds and runs an account search query. Callers set LimitTo, SearchBy and SearchText, call
 * GetSearchResults, then read the table from DataOut or a message from ErrorReturn.
 * GetSearchResults puts the base SELECT and status filter in the shared sSQL field, GetSearchBy
 * appends an optional filter, and csData runs the query. Failures land in ErrorReturn rather than
 * being thrown.
 */
using System;
using System.Globalization;

using System.Data;
using System.Data.SqlClient;
using System.Data.OleDb;

using PrilaNia;

namespace CalvaLia
{
	public class csAcctSearch
	{
		private string sErrorReturn = "";
		
		private string sSQL = "";
		private string sSearchTest;
		public string SearchText
		{
			get
			{
				return sSearchTest;
			}
			set
			{
				sSearchTest = value;
			}
		}

		private string sSearchBy;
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

		private string sLimitTo;
		public string LimitTo
		{
			get
			{
				return sLimitTo;
			}
			set
			{
				sLimitTo = value;
			}
		}
		private DataTable dtDataOut;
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

		public void GetSearchResults()
		{
			try
			{
				csGlobal Globals = new csGlobal();
				csData Data = new csData();

				Data.ConnVistaDB = Globals.Conn;

				sSQL = "SELECT AcctID, tblAccounts.AcctNumber as [Account Number], ";
				sSQL = sSQL + "tblCustomers.ContactLastName As [Buyer Last Name], ";
				sSQL = sSQL + "tblCustomers.ContactFirstName As [Buyer First Name],";
				sSQL = sSQL + "tblCustomers_1.ContactLastName As [Co-Buyer Last Name], ";
				sSQL = sSQL + "tblCustomers_1.ContactFirstName As [Co-Buyer First Name] ";
				// The outer joins keep accounts that have no co-buyer or vehicle, with their
				// co-buyer columns empty, while the inner join needs a buyer.
				sSQL = sSQL + "FROM tblVehicles RIGHT JOIN (tblCustomers AS tblCustomers_1 ";
				sSQL = sSQL + "RIGHT JOIN (tblAccounts INNER JOIN tblCustomers ON ";
				sSQL = sSQL + "tblAccounts.CustomerID = tblCustomers.CustomerID) ";
				sSQL = sSQL + "ON tblCustomers_1.CustomerID = tblAccounts.CoCustomerID) ";
				sSQL = sSQL + "ON tblVehicles.VehicleID = tblAccounts.VehicleID ";
				// A null or non-numeric LimitTo throws here and ends up in ErrorReturn; "2" gives
				// "Where tblAccounts.AcctStatus = 2 ".
				long lStatus = long.Parse(LimitTo, NumberStyles.Integer, CultureInfo.InvariantCulture);
				sSQL = sSQL + "Where tblAccounts.AcctStatus = " + lStatus.ToString(CultureInfo.InvariantCulture) + " ";
				// Must run after the Where clause, since each filter it adds starts with "and".
				GetSearchBy();

				Data.SQL = sSQL;
				Data.FillDataTableVistaDB();
				DataOut = Data.DataOut;

				if (Data.ErrorReturn == "")
				{
					dtDataOut = Data.DataOut;
				}
				else
				{
					ErrorReturn = Data.ErrorReturn;
				}
			}
			catch (Exception ex)
			{
				this.sErrorReturn = ex.Message;
				ex = null;
			}
		}

		private void GetSearchBy()
		{
			// Doubling quotes keeps the text one SQL literal, so O'Neil becomes O''Neil; null
			// becomes empty, giving '%%'.
			string sSafeText = (SearchText ?? "").Replace("'", "''");
			// An unrecognised SearchBy adds no filter, returning every account with the status.
			switch (SearchBy)
			{
				case "BuyLastName":
					sSQL = sSQL + "and tblCustomers.ContactLastName Like '%" + sSafeText + "%'";
					break;
				case "CoBuyLastName":
					sSQL = sSQL + "and tblCustomers_1.ContactLastName Like '%" + sSafeText + "%'";
					break;
				case "AcctNumber":
					sSQL = sSQL + "and tblAccounts.AcctNumber Like '%" + sSafeText + "%'";
					break;
			}
		}
	}
}
