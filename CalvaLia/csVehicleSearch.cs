/*
 * Runs a vehicle lookup: callers set the search column, text and sold-status limit through
 * write-only properties, then call SearchVehicles. SearchVehicles builds a SQL query from those
 * fields, runs it through a data object, and exposes the resulting table or error text through
 * read-only properties. Defaults let a search with nothing set match every non-null stock number.
 */
using System;
using System.Data;

namespace CalvaLia
{
	public class csVehicleSearch
	{
		#region Properties

		public string SearchBy
		{
			set
			{
				sSearchBy = value;
			}
		}

		public string SearchText
		{
			set
			{
				sSearchText = value;
			}
		}

		public string SearchLimitBy
		{
			set
			{
				sSearchLimitBy = value;
			}
		}

		public DataTable DataOut
		{
			get
			{
				return dtDataOut;
			}
		}

		public string ErrorReturn
		{
			get
			{
				return sErrorReturn;
			}
		}

		#endregion

		#region Methods

		/// <summary>
		/// Doubles single quotes so the text stays inside the quoted LIKE pattern, e.g. O'Neil
		/// becomes O''Neil; null becomes an empty string.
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
		/// Wraps the name in brackets and doubles any closing bracket, e.g. a]b becomes [a]]b].
		/// </summary>
		private static string QuoteColumnName(string value)
		{
			return "[" + value.Replace("]", "]]") + "]";
		}

		private string ReturnVehicleSearch
		{
			get
			{
				string sSQL = "";
			
				sSQL = "Select ";
				sSQL = sSQL + "VehicleID ";
				sSQL = sSQL + ", StockNumber as [Stock Number] ";
				sSQL = sSQL + ", VehicleYear as [Vehicle Year] ";
				sSQL = sSQL + ", make as [Vehicle Make], Model ";
				sSQL = sSQL + ", BodyStyle as [Body Style] ";
				sSQL = sSQL + ", VinNumber as VIN ";
				sSQL = sSQL + ", License  ";
				sSQL = sSQL + "FROM tblVehicles ";
				// The text is wrapped in % so it matches anywhere in the column, e.g. 12 matches
				// stock number A123.
				sSQL = sSQL + "WHERE " + QuoteColumnName(sSearchBy) + " Like  '%" + EscapeSqlText(sSearchText) + "%' ";
				// Only Sold and InStock add a filter; any other value besides ALL adds nothing.
				if (sSearchLimitBy.ToString() != "ALL")
				{
					if (sSearchLimitBy.ToString() == "Sold")
					{
						sSQL = sSQL + " and Sold = 'Yes'";
					}
					if (sSearchLimitBy.ToString() == "InStock")
					{
						sSQL = sSQL + " and Sold = 'No'";
					}

				}
				return sSQL;
			}
		}

		/// <summary>
		/// Builds the search and fills DataOut. On a read error DataOut is set to null and
		/// ErrorReturn holds the error text.
		/// </summary>
		public void SearchVehicles()
		{
			string sSQL = ReturnVehicleSearch;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oRead = new PrilaNia.csData();
			oRead.ConnVistaDB = oGlobal.Conn;
			oRead.SQL = sSQL;
			oRead.FillDataTableVistaDB();
			sErrorReturn = oRead.ErrorReturn;
			// An empty error string counts as success.
			if (oRead.ErrorReturn == "")
			{
				dtDataOut = oRead.DataOut;
			}
			else
			{
				dtDataOut = null;
			}
		}
		#endregion

		#region Variables
		private    string  sErrorReturn = "";
		private string sSearchBy = "StockNumber";
		private string sSearchText = "";
		private string sSearchLimitBy = "ALL";
		private DataTable dtDataOut;
		#endregion
	}
}
