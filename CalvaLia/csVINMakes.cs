/*
 * Maintains rows of tblVINMakes, keyed by the MakeAbrev text, with Make as the stored name. The
 * four SQL properties build statements from these two fields. Each data method sends one through a
 * PrilaNia data helper on the csGlobal connection and sets its DatabaseName to DDVins.vdb3 before
 * running, so these calls target that database file. Any error text from the helper is copied into
 * ErrorReturn.
 */
using System;
using System.Data;
namespace CalvaLia {

public class csVINMakes 
	{
		# region Private Members
		private DataTable dtDataOut;
		private string sErrorReturn = "";
		private string sMakeAbrev = "";
		private string sMake = "";

		# endregion

		#region "Properties"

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
		
		public string MakeAbrev 
		{
			get 
			{
				return sMakeAbrev;
			}
			set
			{
				sMakeAbrev = value;
			}
		}
		
		public string Make 
		{
			get 
			{
				return sMake;
			}
			set
			{
				sMake = value;
			}
		}
		
		#endregion

		# region "Return SQLs" 
		
		public string ReturnSelectVINMakesSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "SELECT ";
				sRetVal += "MakeAbrev ";
				sRetVal += ",Make ";
				sRetVal += "FROM tblVINMakes ";
				// The key is text, so it is quoted with its quotes doubled. An empty MakeAbrev
				// gives WHERE MakeAbrev = ''.
				sRetVal += "WHERE MakeAbrev = '" + (sMakeAbrev ?? "").Replace("'", "''") + "'";
				return sRetVal;
			}
		}
		public string ReturnUpdateVINMakesSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "Update ";
				sRetVal += "tblVINMakes ";
				sRetVal += "Set ";
				// Only Make is rewritten. MakeAbrev locates the row and cannot be changed through
				// this statement.
				sRetVal += "Make = '" + (sMake ?? "").Replace("'", "''") + "'";
				sRetVal += " WHERE MakeAbrev = '" + (sMakeAbrev ?? "").Replace("'", "''") + "'";
				return sRetVal;
			}
		}
		public string ReturnInsertVINMakesSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "Insert Into ";
				sRetVal += "tblVINMakes ";
				sRetVal += "( ";
				// MakeAbrev is left out of the column list; InsertVINMakes takes the key from the
				// returned table instead.
				sRetVal += "Make ";
				sRetVal += ")  ";
				sRetVal += "Values ";
				sRetVal += "( ";
				sRetVal += "'" + (sMake ?? "").Replace("'", "''") + "'";
				sRetVal += ") ";
				return sRetVal;
			}
		}
		public string ReturnDeleteVINMakesSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "Delete ";
				sRetVal += "FROM tblVINMakes ";
				// The match is exact, with no wildcards, so at most the rows with that one
				// abbreviation are removed.
				sRetVal += "WHERE MakeAbrev = '" + (sMakeAbrev ?? "").Replace("'", "''") + "'";
				return sRetVal;
			}
		}
		# endregion

		#region "Public Data Methods"
		public void SelectVINMakes()
		{
			string sSQL = ReturnSelectVINMakesSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			DataRow objRow = null;
			oData.ConnVistaDB = oGlobal.Conn;
			// DatabaseName is set before the query so the helper uses DDVins.vdb3. Each of the
			// four methods sets it again on its own new helper.
			oData.DatabaseName = "DDVins.vdb3";
			oData.SQL = sSQL;
			oData.FillDataTableVistaDB();
			// A failed select is copied into ErrorReturn, so callers can tell a failure from an
			// empty result here.
			if(oData.ErrorReturn == "")
			{
				dtDataOut = oData.DataOut;
				if(dtDataOut.Rows.Count != 0)
				{
					objRow = dtDataOut.Rows[0];
					// Empty columns leave their fields unchanged, and with no matching row both
					// fields keep their earlier values.
					if(objRow["MakeAbrev"].ToString() != "")sMakeAbrev = objRow["MakeAbrev"].ToString();
					if(objRow["Make"].ToString() != "")sMake = objRow["Make"].ToString();
				}
			}
			else
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}
		public void UpdateVINMakes()
		{
			string sSQL = ReturnUpdateVINMakesSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			oData.ConnVistaDB = oGlobal.Conn;
			oData.DatabaseName = "DDVins.vdb3";
			oData.SQL = sSQL;
			oData.UpdateDataVistaDB();
			if(oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}
		public void InsertVINMakes()
		{
			string sSQL = ReturnInsertVINMakesSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			DataRow objRow = null;
			oData.ConnVistaDB = oGlobal.Conn;
			oData.DatabaseName = "DDVins.vdb3";
			oData.SQL = sSQL;
			oData.InsertDataVistaDB();
			if(oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}
			else
			{
				dtDataOut = oData.DataOut;
				if(dtDataOut.Rows.Count != 0)
				{
					objRow = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
					// The key is read as text from the first column of the last returned row. An
					// empty table leaves MakeAbrev as it was.
					sMakeAbrev = objRow[0].ToString();
				}
			}
			oData = null;
		}
		public void DeleteVINMakes()
		{
			string sSQL = ReturnDeleteVINMakesSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			oData.ConnVistaDB = oGlobal.Conn;
			oData.DatabaseName = "DDVins.vdb3";
			oData.SQL = sSQL;
			oData.UpdateDataVistaDB();
			if(oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}
		#endregion
	}}
