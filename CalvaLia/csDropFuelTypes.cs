/*
 * Keeps one row of tblDropFuelTypes in FuelTypeID and FuelTypeDesc and moves it to and from the
 * database. Each Return...SQL property builds a statement from those two fields, and the matching
 * Select, Update, Insert or Delete method sends it through a new PrilaNia data helper on the
 * csGlobal connection. Failures are reported only through ErrorReturn. Because the SQL properties
 * are public, callers can read the exact text before it runs.
 */
using System;
using System.Data;
using System.Web;
using System.Web.SessionState;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.HtmlControls;
namespace CalvaLia {

	public class csDropFuelTypes
	{
		# region Private Members
		private DataTable dtDataOut;
		private string sErrorReturn = "";
		private long lFuelTypeID;
		private string sFuelTypeDesc = "";
		# endregion
		#region Public Methods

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
		
		public long FuelTypeID 
		{
			get 
			{
				return lFuelTypeID;
			}
			set
			{
				lFuelTypeID = value;
			}
		}
		
		public string FuelTypeDesc 
		{
			get 
			{
				return sFuelTypeDesc;
			}
			set
			{
				sFuelTypeDesc = value;
			}
		}
		
		#endregion

		# region "Return SQLs" 
		
		public string ReturnSelectDropFuelTypesSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "SELECT ";
				sRetVal += "FuelTypeID ";
				sRetVal += ",FuelTypeDesc ";
				sRetVal += "FROM tblDropFuelTypes ";
				// The id is appended as plain digits with no quoting. An unset id of 0 matches a
				// row only if one has that id.
				sRetVal += "WHERE FuelTypeID = " + lFuelTypeID;
				return sRetVal;
			}
		}
		public string ReturnUpdateDropFuelTypesSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "Update ";
				sRetVal += "tblDropFuelTypes ";
				sRetVal += "Set ";
				// Quotes in the description are doubled, so Diesel 'B' is written as 'Diesel
				// ''B'''. A null description is written as an empty string.
				sRetVal += "FuelTypeDesc = '" + (sFuelTypeDesc ?? "").Replace("'", "''") + "' ";
				sRetVal += " WHERE FuelTypeID = " + lFuelTypeID;
				return sRetVal;
			}
		}
		public string ReturnInsertDropFuelTypesSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "Insert Into ";
				sRetVal += "tblDropFuelTypes ";
				sRetVal += "( ";
				// Only the description is inserted; InsertDropFuelTypes reads the new id back
				// afterwards.
				sRetVal += "FuelTypeDesc ";
				sRetVal += ")  ";
				sRetVal += "Values ";
				sRetVal += "( ";
				sRetVal += " '" + (sFuelTypeDesc ?? "").Replace("'", "''") + "' ";
				sRetVal += ") ";
				return sRetVal;
			}
		}
		public string ReturnDeleteDropFuelTypesSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "Delete ";
				sRetVal += "FROM tblDropFuelTypes ";
				sRetVal += "WHERE FuelTypeID = " + lFuelTypeID;
				return sRetVal;
			}
		}
		# endregion

		#region "Public Data Methods"
		public void SelectDropFuelTypes()
		{
			string sSQL = ReturnSelectDropFuelTypesSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			DataRow objRow = null;
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			oData.FillDataTableVistaDB();
			// Select errors are copied to ErrorReturn.
			if(oData.ErrorReturn == "")
			{
				dtDataOut = oData.DataOut;
				// With no matching row the fields keep what they held, and an empty column also
				// leaves its field unchanged.
				if(dtDataOut.Rows.Count != 0)
				{
					objRow = dtDataOut.Rows[0];
					if(objRow["FuelTypeID"].ToString() != "")lFuelTypeID = System.Convert.ToInt64(objRow["FuelTypeID"].ToString());
					if(objRow["FuelTypeDesc"].ToString() != "")sFuelTypeDesc = objRow["FuelTypeDesc"].ToString();
				}
			}
			else
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}
		public void UpdateDropFuelTypes()
		{
			string sSQL = ReturnUpdateDropFuelTypesSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			oData.UpdateDataVistaDB();
			if(oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}
		public void InsertDropFuelTypes()
		{
			string sSQL = ReturnInsertDropFuelTypesSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			DataRow objRow = null;
			oData.ConnVistaDB = oGlobal.Conn;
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
					// The new id is the first column of the last row in the helper's DataOut. An
					// empty table leaves FuelTypeID at its earlier value.
					objRow = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
					lFuelTypeID = System.Convert.ToInt64(objRow[0].ToString());
				}
			}
			oData = null;
		}
		public void DeleteDropFuelTypes()
		{
			string sSQL = ReturnDeleteDropFuelTypesSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			// The delete runs through UpdateDataVistaDB, the same call the update uses.
			oData.UpdateDataVistaDB();
			if(oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}
		#endregion
	}}
