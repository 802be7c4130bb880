using System;
using System.Data;

namespace CalvaLia
{
	/// <summary>
	/// Vehicle stock search. Set SearchBy (a column name, default StockNumber), SearchText and
	/// SearchLimitBy, then call SearchVehicles and read DataOut.
	/// </summary>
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

		private static string EscapeSqlText(string value)
		{
			if (value == null)
			{
				return "";
			}
			return value.Replace("'", "''");
		}

		private static string QuoteColumnName(string value)
		{
			return "[" + value.Replace("]", "]]") + "]";
		}

		private string ReturnVehicleSearch
		{
			get
			{
				string DDlsSQL = "";
			
				DDlsSQL = "Select ";
				DDlsSQL = DDlsSQL + "VehicleID ";
				DDlsSQL = DDlsSQL + ", StockNumber as [Stock Number] ";
				DDlsSQL = DDlsSQL + ", VehicleYear as [Vehicle Year] ";
				DDlsSQL = DDlsSQL + ", make as [Vehicle Make], Model ";
				DDlsSQL = DDlsSQL + ", BodyStyle as [Body Style] ";
				DDlsSQL = DDlsSQL + ", VinNumber as VIN ";
				DDlsSQL = DDlsSQL + ", License  ";
				DDlsSQL = DDlsSQL + "FROM tblVehicles ";
				// The column name is bracket-quoted and the search text has its quotes doubled
				// before going into the LIKE pattern, so a value such as O'Brien matches
				// literally. The search text is wrapped in % on both sides, so an empty text
				// matches every non-null value in the column.
				DDlsSQL = DDlsSQL + "WHERE " + QuoteColumnName(sSearchBy.ToString()) + " Like  '%" + EscapeSqlText(sSearchText) + "%' ";
				// Only "Sold" and "InStock" add a filter; any other value besides "ALL" behaves
				// like "ALL". The comparison is case-sensitive, and a null SearchLimitBy or
				// SearchBy throws here.
				if (sSearchLimitBy.ToString() != "ALL")
				{
					if (sSearchLimitBy.ToString() == "Sold")
					{
						DDlsSQL = DDlsSQL + " and Sold = 'Yes'";
					}
					if (sSearchLimitBy.ToString() == "InStock")
					{
						DDlsSQL = DDlsSQL + " and Sold = 'No'";
					}

				}
				return DDlsSQL;
			}
		}

		/// <summary>
		/// Builds the search and fills DataOut. On a read error DataOut is set to null and
		/// ErrorReturn holds the error text.
		/// </summary>
		public void SearchVehicles()
		{
			string DDlsSQL = ReturnVehicleSearch;
			csGlobal oData = new csGlobal();
			PrilaNia.csData oRead = new PrilaNia.csData();
			oRead.ConnVistaDB = oData.Conn.ToString();
			oRead.SQL = DDlsSQL;
			oRead.FillDataTableVistaDB();
			sErrorReturn = oRead.ErrorReturn;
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
