/*
 * Maps one tblDropModels row, a model name tied to a MakeID, to properties and runs its select,
 * update, insert and delete through PrilaNia.csData on the csGlobal connection. Each action builds
 * its SQL from the current fields through a Return*SQL property; ModelID keys select, update and
 * delete, and insert reads the new ModelID back. Text passes through SqlEscape before being
 * quoted, and failures only set ErrorReturn.
 */
using System;
using System.Data;

namespace CalvaLia
{
	public class csDropModels
	{
		private string sErrorReturn = "";
		private DataTable dtDataOut;
		private long lModelID;
		private long lMakeID;
		private string sModel = "";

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
		public long ModelID 
		{
			get { return lModelID; }
			set { lModelID = value; }
		}

		public long MakeID 
		{
			get { return lMakeID; }
			set { lMakeID = value; }
		}
		public string Model 
		{
			get { return sModel; }
			set { sModel = value; }
		}

		/// <summary>
		/// Doubles each single quote so the text stays one SQL literal: "Rock'n" becomes "Rock''n";
		/// null becomes an empty string.
		/// </summary>
		private static string SqlEscape(string sValue)
		{
			return sValue == null ? "" : sValue.Replace("'", "''");
		}

		public string ReturnSelectDropModelsSQL
		{
			get
			{
				string sReturn = "";
				sReturn += "SELECT ";
				sReturn += "ModelID " ;
				sReturn += ",MakeID " ;
				sReturn += ",Model " ;

				sReturn += "FROM tblDropModels " ;
				// ModelID is appended as a number without quotes.
				sReturn += "WHERE ModelID = " + lModelID;

				return sReturn;
			}
		}

		/// <summary>
		/// Rewrites MakeID and Model together, so both must hold current values before the call.
		/// </summary>
		public string ReturnUpdateDropModelsSQL
		{
			get
			{
				string sReturn = "";
				sReturn += "Update ";
				sReturn += "tblDropModels " ;
				sReturn += "Set ";

				sReturn +=  "MakeID = " + lMakeID;
				sReturn +=  ", Model = '" + SqlEscape(sModel) + "'";

				sReturn += " WHERE ModelID = " + lModelID;

				return sReturn;
			}
		}

		/// <summary>
		/// ModelID is not in the column list; InsertDropModels reads the new key from the returned
		/// rows.
		/// </summary>
		public string ReturnInsertDropModelsSQL
		{
			get
			{
				string sReturn = "";
				sReturn += "Insert Into ";
				sReturn += "tblDropModels " ;
				sReturn += "( ";
				sReturn += "MakeID " ;
				sReturn += ",Model " ;

				sReturn += ")  ";
				sReturn += "Values ";
				sReturn += "( ";
				sReturn +=  lMakeID;
				sReturn +=  ", '" + SqlEscape(sModel) + "' ";
				sReturn += ") ";

				return sReturn;
			}
		}

		public string ReturnDeleteDropModelsSQL
		{
			get
			{
				string sReturn = "";
				sReturn += "Delete ";
				sReturn += "FROM tblDropModels " ;
				sReturn += "WHERE ModelID = " + lModelID;

				return sReturn;
			}
		}

		/// <summary>
		/// Loads by ModelID. When no row matches, or the read fails, the properties stay as they
		/// were; a failed read sets ErrorReturn.
		/// </summary>
		public void SelectDropModels()
		{
			string sSQL = this.ReturnSelectDropModelsSQL;
			csGlobal gbl = new csGlobal();

			PrilaNia.csData data = new PrilaNia.csData();
			DataRow dataRow;

			data.ConnVistaDB = gbl.Conn;
			data.SQL = sSQL;
			data.FillDataTableVistaDB();

			if (data.ErrorReturn == "")
			{
				dtDataOut = data.DataOut;

				if (dtDataOut.Rows.Count > 0)
				{
					dataRow = dtDataOut.Rows[0];

					if (dataRow["ModelID"].ToString() != "")
						this.ModelID = Convert.ToInt64(dataRow["ModelID"].ToString());

					if (dataRow["MakeID"].ToString() != "")
						this.MakeID = Convert.ToInt64(dataRow["MakeID"].ToString());

					// An empty or null Model column is skipped, so Model keeps its earlier text.
					if (dataRow["Model"].ToString() != "")
						this.Model = dataRow["Model"].ToString();
				}
			}
			else
				this.ErrorReturn = data.ErrorReturn;

			data = null;
		}

		public void UpdateDropModels()
		{
			string sSQL = this.ReturnUpdateDropModelsSQL; 
			csGlobal gbl = new csGlobal();

			PrilaNia.csData data = new PrilaNia.csData();

			data.ConnVistaDB = gbl.Conn;
			data.SQL = sSQL;
			data.UpdateDataVistaDB();

			if (data.ErrorReturn != "")
				this.ErrorReturn = data.ErrorReturn;

			data = null;
		}

		public void InsertDropModels()
		{
			string sSQL = this.ReturnInsertDropModelsSQL;
			csGlobal gbl = new csGlobal();

			PrilaNia.csData data = new PrilaNia.csData();
			DataRow dataRow;

			data.ConnVistaDB = gbl.Conn;
			data.SQL = sSQL;
			data.InsertDataVistaDB();

			if (data.ErrorReturn != "")
			{
				this.ErrorReturn = data.ErrorReturn;
			}
			else
			{
				// The first column of the last row in DataOut becomes ModelID; with no rows it
				// keeps its old value, and non-numeric text makes Convert.ToInt64 throw.
				dtDataOut = data.DataOut;
				if (dtDataOut.Rows.Count > 0)
				{
					dataRow = dtDataOut.Rows[dtDataOut.Rows.Count-1];
					lModelID = Convert.ToInt64(dataRow[0].ToString());
				}

			}
			
			data = null;
			
		}

		public void DeleteDropModels()
		{
			string sSQL = this.ReturnDeleteDropModelsSQL;
			csGlobal gbl = new csGlobal();

			PrilaNia.csData data = new PrilaNia.csData();

			data.ConnVistaDB = gbl.Conn;
			data.SQL = sSQL;
			// Delete shares the UpdateDataVistaDB call used for updates.
			data.UpdateDataVistaDB();

			if (data.ErrorReturn != "")
				this.ErrorReturn = data.ErrorReturn;

			data = null;
		}
	}
}
