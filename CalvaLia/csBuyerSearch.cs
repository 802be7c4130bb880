/*
 * Searches customer records for a substring in one chosen column and exposes the rows or an error
 * message. Callers set SearchBy and SearchText, call SearchBuyers, then read DataOut or
 * ErrorReturn.
 */
using System;
using System.Data;
using PrilaNia;

namespace CalvaLia
{
	/// <summary>
	/// Summary description for csBuyerSearch.
	/// </summary>
	public class csBuyerSearch
	{
		private string sErrorReturn = "";

		private DataTable dtDataOut;
		/// <summary>
		/// Searches by last name unless changed; an empty value drops the WHERE clause, returning
		/// every customer unordered.
		/// </summary>
		private string sSearchBy = "ContactLastName";
		private string sSearchText = "";

		public string SearchBy
		{
			set{sSearchBy = value;}
		}
		public string SearchText
		{
			set{sSearchText = value;}
		}

		public DataTable DataOut
		{
			get{return dtDataOut;}
		}
		
		public string ErrorReturn
		{
			get{return sErrorReturn;}
		}

		private string ReturnBuyerSearch
		{
			get
			{
				string sSQL = "";
		
				sSQL = "SELECT ";
				sSQL = sSQL + "CustomerID ";
				sSQL = sSQL + ", ContactFirstName as [First Name] ";
				sSQL = sSQL + ", ContactLastName as [Last Name] ";
				sSQL = sSQL + ", PhoneNumber as [Phone Number] ";
				sSQL = sSQL + ", ContactSSN as [SSN Number] ";
				sSQL = sSQL + ", ContactDLNo as [DL Number] ";
				sSQL = sSQL + "FROM tblCustomers ";
			
				// Doubles brackets and quotes, so text O'Brien becomes LIKE '%O''Brien%'.
				if (sSearchBy != "")
					sSQL = sSQL + "WHERE [" + sSearchBy.Replace("]", "]]") + "] Like '%" + sSearchText.Replace("'", "''") + "%' ORDER BY ContactLastName";
		
				return sSQL;
			}
		}

		public void SearchBuyers()
		{
			string sSQL = ReturnBuyerSearch;
			csGlobal cGlobals = new csGlobal();
			
			csData oData = new csData();
			oData.ConnVistaDB = cGlobals.Conn;
			oData.SQL = sSQL;
			oData.FillDataTableVistaDB();

			// Neither field is reset beforehand, so a failed call leaves the earlier DataOut, and
			// a successful one leaves an earlier ErrorReturn.
			if (oData.ErrorReturn == "")
			{
				dtDataOut = oData.DataOut;
			}
			else
			{
				sErrorReturn = oData.ErrorReturn;
			}

			oData = null;
		}
	}
}
