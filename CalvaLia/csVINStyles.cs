/*
 * Maps one tblVINStyles row, keyed by the text TypeAbrev, to VehType and StyleName properties.
 * Unlike the other mappers, each of its four actions points csData at the database named by
 * sVinsDatabaseName, set through DatabaseName after the shared connection. The Return*SQL
 * properties escape every text value with SqlEscape, and select, update and delete match on
 * TypeAbrev. Failures only set ErrorReturn.
 */
using System;
using System.Data;

namespace CalvaLia
{
	public class csVINStyles
	{
		private string sErrorReturn = "";
		private DataTable dtDataOut;
		private string sTypeAbrev = "";
		private string sVehType = "";
		private string sStyleName = "";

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
		public string TypeAbrev 
		{
			get { return sTypeAbrev; }
			set { sTypeAbrev = value; }
		}

		public string VehType 
		{
			get { return sVehType; }
			set { sVehType = value; }
		}

		public string StyleName 
		{
			get { return sStyleName; }
			set { sStyleName = value; }
		}

		private static string SqlEscape(string sValue)
		{
			return sValue == null ? "" : sValue.Replace("'", "''");
		}

		public string ReturnSelectVINStylesSQL
		{
			get
			{
				string sReturn = "";
				sReturn += "SELECT ";
				sReturn += "TypeAbrev " ;
				sReturn += ",VehType " ;
				sReturn += ",StyleName " ;

				sReturn += "FROM tblVINStyles " ;
				// The key is text, so it is escaped and quoted: "O'B" becomes 'O''B'.
				sReturn += "WHERE TypeAbrev = '" + SqlEscape(sTypeAbrev) + "'";

				return sReturn;
			}
		}

		/// <summary>
		/// Changes VehType and StyleName for rows with the current TypeAbrev; the key itself cannot
		/// be changed this way.
		/// </summary>
		public string ReturnUpdateVINStylesSQL
		{
			get
			{
				string sReturn = "";
				sReturn += "Update ";
				sReturn += "tblVINStyles " ;
				sReturn += "Set ";

				sReturn +=  "VehType = '" + SqlEscape(sVehType) + "'";
				sReturn +=  ", StyleName = '" + SqlEscape(sStyleName) + "'";

				sReturn += " WHERE TypeAbrev = '" + SqlEscape(sTypeAbrev) + "'";

				return sReturn;
			}
		}

		/// <summary>
		/// TypeAbrev is not in the column list; InsertVINStyles takes it from the returned rows
		/// instead.
		/// </summary>
		public string ReturnInsertVINStylesSQL
		{
			get
			{
				string sReturn = "";
				sReturn += "Insert Into ";
				sReturn += "tblVINStyles " ;
				sReturn += "( ";
				sReturn += "VehType " ;
				sReturn += ",StyleName " ;

				sReturn += ")  ";
				sReturn += "Values ";
				sReturn += "( ";
				sReturn +=  "'" + SqlEscape(sVehType) + "'";
				sReturn +=  ", '" + SqlEscape(sStyleName) + "' ";
				sReturn += ") ";

				return sReturn;
			}
		}

		public string ReturnDeleteVINStylesSQL
		{
			get
			{
				string sReturn = "";
				sReturn += "Delete ";
				sReturn += "FROM tblVINStyles " ;
				// Deletes every row whose TypeAbrev equals the escaped key.
				sReturn += "WHERE TypeAbrev = '" + SqlEscape(sTypeAbrev) + "'";

				return sReturn;
			}
		}

		public void SelectVINStyles()
		{
			string sSQL = this.ReturnSelectVINStylesSQL;
			csGlobal gbl = new csGlobal();

			PrilaNia.csData data = new PrilaNia.csData();
			DataRow dataRow;
			// Every method here sets this name on csData after assigning the connection and before
			// running its SQL.
			string sVinsDatabaseName = "DDVins.vdb3"; 

			data.ConnVistaDB = gbl.Conn;
			data.DatabaseName = sVinsDatabaseName;
			data.SQL = sSQL;
			data.FillDataTableVistaDB();

			if (data.ErrorReturn == "")
			{
				dtDataOut = data.DataOut;

				if (dtDataOut.Rows.Count > 0)
				{
					dataRow = dtDataOut.Rows[0];

					// Empty or null columns are skipped, so those properties keep earlier values;
					// no matching row leaves all three unchanged and sets no error.
					if (dataRow["TypeAbrev"].ToString() != "")
						this.TypeAbrev = dataRow["TypeAbrev"].ToString();

					if (dataRow["VehType"].ToString() != "")
						this.VehType = dataRow["VehType"].ToString();

					if (dataRow["StyleName"].ToString() != "")
						this.StyleName = dataRow["StyleName"].ToString();
				}
			}
			else
				this.ErrorReturn = data.ErrorReturn;

			data = null;
		}

		public void UpdateVINStyles()
		{
			string sSQL = this.ReturnUpdateVINStylesSQL; 
			csGlobal gbl = new csGlobal();

			PrilaNia.csData data = new PrilaNia.csData();
			string sVinsDatabaseName = "DDVins.vdb3"; 

			data.ConnVistaDB = gbl.Conn;
			data.DatabaseName = sVinsDatabaseName;
			data.SQL = sSQL;
			data.UpdateDataVistaDB();

			// Only a failure changes this object.
			if (data.ErrorReturn != "")
				this.ErrorReturn = data.ErrorReturn;

			data = null;
		}

		public void InsertVINStyles()
		{
			string sSQL = this.ReturnInsertVINStylesSQL;
			csGlobal gbl = new csGlobal();

			PrilaNia.csData data = new PrilaNia.csData();
			DataRow dataRow;
			string sVinsDatabaseName = "DDVins.vdb3"; 

			data.ConnVistaDB = gbl.Conn;
			data.DatabaseName = sVinsDatabaseName;
			data.SQL = sSQL;
			data.InsertDataVistaDB();

			if (data.ErrorReturn != "")
			{
				this.ErrorReturn = data.ErrorReturn;
			}
			else
			{
				dtDataOut = data.DataOut;
				if (dtDataOut.Rows.Count > 0)
				{
					// The first column of the last returned row, as text, becomes TypeAbrev; no
					// rows leaves it as it was.
					dataRow = dtDataOut.Rows[dtDataOut.Rows.Count-1];
					sTypeAbrev = dataRow[0].ToString();
				}

			}
			
			data = null;
			
		}

		public void DeleteVINStyles()
		{
			string sSQL = this.ReturnDeleteVINStylesSQL;
			csGlobal gbl = new csGlobal();

			PrilaNia.csData data = new PrilaNia.csData();
			string sVinsDatabaseName = "DDVins.vdb3"; 

			data.ConnVistaDB = gbl.Conn;
			data.DatabaseName = sVinsDatabaseName;
			data.SQL = sSQL;
			data.UpdateDataVistaDB();

			if (data.ErrorReturn != "")
				this.ErrorReturn = data.ErrorReturn;

			data = null;
		}
	}
}
