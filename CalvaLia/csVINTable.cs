/*
 * Keeps one row of tblVINTable, keyed by the pair VINRoot and VINYear, in string fields, and moves
 * it to and from the database named in DatabaseName. The Return…SQL properties build statement
 * text from the current fields, passing every value through SqlText. The four public methods each
 * hand that text to a new PrilaNia.csData. A select copies the non-empty columns of the first row
 * into the fields, while update and delete act on whatever row the current key pair names. The key
 * must therefore be set, or loaded by SelectVINTable, before them. ErrorReturn is set only on
 * failure and is never cleared here.
 */
using System;
using System.Data;
using System.Data.SqlClient;

namespace CalvaLia
{
	public class csVINTable
	{
		/// <summary>
		/// Last table from a select or insert, and it stays as it was when the call fails.
		/// </summary>
		System.Data.DataTable dtDataOut;
		private string sErrorReturn = "";
		/// <summary>
		/// Together with sVINYear, forms the key that every WHERE clause in this class filters on.
		/// </summary>
		private string sVINRoot = "";
		private string sVINYear = "";
		/// <summary>
		/// Every text field starts as an empty string, so an unset value is written as '' in an
		/// update or insert, not as NULL. SqlText also turns a null set through a property into ''.
		/// </summary>
		private string sMakeAbrev = "";
		private string sModel = "";
		private string sTrimLevel = "";
		private string sVehType = "";
		private string sTypeAbrev = "";
		private string sDisplacement = "";
		private string sCylinders = "";
		private string sFuel = "";
		private string sAir = "";
		private string sPSteering = "";
		private string sPBrakes = "";
		private string sPWindows = "";
		private string sTilt = "";
		private string sRoof = "";
		private string sRadio = "";
		private string sTransCode = "";
		private string sAntiLock = "";
		private string sDaytime = "";
		private string sRestraintType = "";
		private string sDriveWheels = "";

		public System.Data.DataTable DataOut
		{
			get	{return dtDataOut;} 
			set	{dtDataOut = value;}
		}
		public string ErrorReturn
		{
			get	{return sErrorReturn;} 
			set	{sErrorReturn = value;}
		}
		public string VINRoot
		{
			get	{return sVINRoot;} 
			set	{sVINRoot = value;}
		}
		public string VINYear
		{
			get	{return sVINYear;} 
			set	{sVINYear = value;}
		}
		public string MakeAbrev
		{
			get	{return sMakeAbrev;} 
			set	{sMakeAbrev = value;}
		}
		public string Model
		{
			get	{return sModel;} 
			set	{sModel = value;}
		}
		public string TrimLevel
		{
			get	{return sTrimLevel;} 
			set	{sTrimLevel = value;}
		}
		public string VehType
		{
			get	{return sVehType;} 
			set	{sVehType = value;}
		}
		public string TypeAbrev
		{
			get	{return sTypeAbrev;} 
			set	{sTypeAbrev = value;}
		}
		public string Displacement
		{
			get	{return sDisplacement;} 
			set	{sDisplacement = value;}
		}
		public string Cylinders
		{
			get	{return sCylinders;} 
			set	{sCylinders = value;}
		}
		public string Fuel
		{
			get	{return sFuel;} 
			set	{sFuel = value;}
		}
		public string Air
		{
			get	{return sAir;} 
			set	{sAir = value;}
		}
		public string PSteering
		{
			get	{return sPSteering;} 
			set	{sPSteering = value;}
		}
		public string PBrakes
		{
			get	{return sPBrakes;} 
			set	{sPBrakes = value;}
		}
		public string PWindows
		{
			get	{return sPWindows;} 
			set	{sPWindows = value;}
		}
		public string Tilt
		{
			get	{return sTilt;} 
			set	{sTilt = value;}
		}
		public string Roof
		{
			get	{return sRoof;} 
			set	{sRoof = value;}
		}
		public string Radio
		{
			get	{return sRadio;} 
			set	{sRadio = value;}
		}
		public string TransCode
		{
			get	{return sTransCode;} 
			set	{sTransCode = value;}
		}
		public string AntiLock
		{
			get	{return sAntiLock;} 
			set	{sAntiLock = value;}
		}
		public string Daytime
		{
			get	{return sDaytime;} 
			set	{sDaytime = value;}
		}
		public string RestraintType
		{
			get	{return sRestraintType;} 
			set	{sRestraintType = value;}
		}
		public string DriveWheels
		{
			get	{return sDriveWheels;} 
			set	{sDriveWheels = value;}
		}

		/// <summary>
		/// Doubles each single quote so the value can sit inside a quoted SQL literal, and maps
		/// null to an empty string. For example, O'Neil becomes O''Neil. Callers write the
		/// enclosing quotes themselves.
		/// </summary>
		private static string SqlText(string sValue)
		{
			if (sValue == null)
			{return "";}
			return sValue.Replace("'", "''");
		}

		#region Queries

		/// <summary>
		/// Both key parts are compared as quoted text, so VINYear must match the stored text
		/// exactly. For example, VINRoot ABC and VINYear 98 give WHERE VINRoot = 'ABC' and VINYear
		/// = '98'.
		/// </summary>
		public string ReturnSelectVINTableSQL
		{
			get
			{
				string sSQL = "";
				sSQL = sSQL + "SELECT ";
				sSQL = sSQL + "VINRoot ";
				sSQL = sSQL + ",VINYear ";
				sSQL = sSQL + ",MakeAbrev ";
				sSQL = sSQL + ",Model ";
				sSQL = sSQL + ",TrimLevel ";
				sSQL = sSQL + ",VehType ";
				sSQL = sSQL + ",TypeAbrev ";
				sSQL = sSQL + ",Displacement ";
				sSQL = sSQL + ",Cylinders ";
				sSQL = sSQL + ",Fuel ";
				sSQL = sSQL + ",Air ";
				sSQL = sSQL + ",PSteering ";
				sSQL = sSQL + ",PBrakes ";
				sSQL = sSQL + ",PWindows ";
				sSQL = sSQL + ",Tilt ";
				sSQL = sSQL + ",Roof ";
				sSQL = sSQL + ",Radio ";
				sSQL = sSQL + ",TransCode ";
				sSQL = sSQL + ",AntiLock ";
				sSQL = sSQL + ",Daytime ";
				sSQL = sSQL + ",RestraintType ";
				sSQL = sSQL + ",DriveWheels ";
				sSQL = sSQL + "FROM tblVINTable ";
				sSQL = sSQL + "WHERE VINRoot = '" + SqlText(sVINRoot) + "' and VINYear = '" + SqlText(sVINYear) + "'";
				return sSQL;
			}
		}
	
		/// <summary>
		/// Filters on both VINRoot and VINYear, so only the row for that model year is overwritten.
		/// </summary>
		public string ReturnUpdateVINTableSQL
		{
			get
			{
				string sSQL = "";
				sSQL = sSQL + "Update ";
				sSQL = sSQL + "tblVINTable ";
				sSQL = sSQL + "Set ";
				// VINYear is set to the same value the WHERE clause requires it to match, and
				// VINRoot is not in the Set list, so the key pair itself never changes through
				// this statement.
				sSQL = sSQL + "VINYear = '" + SqlText(sVINYear) + "'";
				sSQL = sSQL + ", MakeAbrev = '" + SqlText(sMakeAbrev) + "'";
				sSQL = sSQL + ", Model = '" + SqlText(sModel) + "'";
				sSQL = sSQL + ", TrimLevel = '" + SqlText(sTrimLevel) + "'";
				sSQL = sSQL + ", VehType = '" + SqlText(sVehType) + "'";
				sSQL = sSQL + ", TypeAbrev = '" + SqlText(sTypeAbrev) + "'";
				sSQL = sSQL + ", Displacement = '" + SqlText(sDisplacement) + "'";
				sSQL = sSQL + ", Cylinders = '" + SqlText(sCylinders) + "'";
				sSQL = sSQL + ", Fuel = '" + SqlText(sFuel) + "'";
				sSQL = sSQL + ", Air = '" + SqlText(sAir) + "'";
				sSQL = sSQL + ", PSteering = '" + SqlText(sPSteering) + "'";
				sSQL = sSQL + ", PBrakes = '" + SqlText(sPBrakes) + "'";
				sSQL = sSQL + ", PWindows = '" + SqlText(sPWindows) + "'";
				sSQL = sSQL + ", Tilt = '" + SqlText(sTilt) + "'";
				sSQL = sSQL + ", Roof = '" + SqlText(sRoof) + "'";
				sSQL = sSQL + ", Radio = '" + SqlText(sRadio) + "'";
				sSQL = sSQL + ", TransCode = '" + SqlText(sTransCode) + "'";
				sSQL = sSQL + ", AntiLock = '" + SqlText(sAntiLock) + "'";
				sSQL = sSQL + ", Daytime = '" + SqlText(sDaytime) + "'";
				sSQL = sSQL + ", RestraintType = '" + SqlText(sRestraintType) + "'";
				sSQL = sSQL + ", DriveWheels = '" + SqlText(sDriveWheels) + "'";
				sSQL = sSQL + " WHERE VINRoot = '" + SqlText(sVINRoot) + "' and VINYear = '" + SqlText(sVINYear) + "'";
				return sSQL;
			}
		}

		/// <summary>
		/// Lists twenty-one columns and twenty-one values in the same order, so a new column must
		/// go in both lists at the matching position. sVINRoot is not written by this statement,
		/// and InsertVINTable afterwards takes VINRoot from the returned table.
		/// </summary>
		public string ReturnInsertVINTableSQL
		{
			get
			{
				string sSQL = "";
				sSQL = sSQL + "Insert Into ";
				sSQL = sSQL + "tblVINTable ";
				sSQL = sSQL + "( ";
				sSQL = sSQL + "VINYear ";
				sSQL = sSQL + ",MakeAbrev ";
				sSQL = sSQL + ",Model ";
				sSQL = sSQL + ",TrimLevel ";
				sSQL = sSQL + ",VehType ";
				sSQL = sSQL + ",TypeAbrev ";
				sSQL = sSQL + ",Displacement ";
				sSQL = sSQL + ",Cylinders ";
				sSQL = sSQL + ",Fuel ";
				sSQL = sSQL + ",Air ";
				sSQL = sSQL + ",PSteering ";
				sSQL = sSQL + ",PBrakes ";
				sSQL = sSQL + ",PWindows ";
				sSQL = sSQL + ",Tilt ";
				sSQL = sSQL + ",Roof ";
				sSQL = sSQL + ",Radio ";
				sSQL = sSQL + ",TransCode ";
				sSQL = sSQL + ",AntiLock ";
				sSQL = sSQL + ",Daytime ";
				sSQL = sSQL + ",RestraintType ";
				sSQL = sSQL + ",DriveWheels ";
				sSQL = sSQL + ")  ";
				sSQL = sSQL + "Values ";
				sSQL = sSQL + "( ";
				// Each value, numeric-looking or not, is written as a quoted literal, matching the
				// string fields it comes from.
				sSQL = sSQL + "'" + SqlText(sVINYear) + "'";
				sSQL = sSQL + ", '" + SqlText(sMakeAbrev) + "' ";
				sSQL = sSQL + ", '" + SqlText(sModel) + "' ";
				sSQL = sSQL + ", '" + SqlText(sTrimLevel) + "' ";
				sSQL = sSQL + ", '" + SqlText(sVehType) + "' ";
				sSQL = sSQL + ", '" + SqlText(sTypeAbrev) + "' ";
				sSQL = sSQL + ", '" + SqlText(sDisplacement) + "' ";
				sSQL = sSQL + ", '" + SqlText(sCylinders) + "' ";
				sSQL = sSQL + ", '" + SqlText(sFuel) + "' ";
				sSQL = sSQL + ", '" + SqlText(sAir) + "' ";
				sSQL = sSQL + ", '" + SqlText(sPSteering) + "' ";
				sSQL = sSQL + ", '" + SqlText(sPBrakes) + "' ";
				sSQL = sSQL + ", '" + SqlText(sPWindows) + "' ";
				sSQL = sSQL + ", '" + SqlText(sTilt) + "' ";
				sSQL = sSQL + ", '" + SqlText(sRoof) + "' ";
				sSQL = sSQL + ", '" + SqlText(sRadio) + "' ";
				sSQL = sSQL + ", '" + SqlText(sTransCode) + "' ";
				sSQL = sSQL + ", '" + SqlText(sAntiLock) + "' ";
				sSQL = sSQL + ", '" + SqlText(sDaytime) + "' ";
				sSQL = sSQL + ", '" + SqlText(sRestraintType) + "' ";
				sSQL = sSQL + ", '" + SqlText(sDriveWheels) + "' ";
				sSQL = sSQL + ") ";
				return sSQL;
			}
		}

		/// <summary>
		/// Deletes only the row matching both VINRoot and VINYear.
		/// </summary>
		public string ReturnDeleteVINTableSQL
		{
			get
			{
				string sSQL = "";
				sSQL = sSQL + "Delete ";
				sSQL = sSQL + "FROM tblVINTable ";
				sSQL = sSQL + "WHERE VINRoot = '" + SqlText(sVINRoot) + "' and VINYear = '" + SqlText(sVINYear) + "'";
				return sSQL;
			}
		}
		#endregion

		#region Methods

		/// <summary>
		/// Loads the row for the current VINRoot and VINYear into the fields. Only non-empty
		/// columns overwrite a field, so values from an earlier vehicle remain wherever the new row
		/// holds NULL or empty text, unless the caller clears the fields first. With no matching
		/// row, DataOut is replaced and no field changes.
		/// </summary>
		public void SelectVINTable()
		{
			string strSQL = ReturnSelectVINTableSQL;

			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			System.Data.DataRow dr;

			oData.ConnVistaDB = oGlobal.Conn;
			// Each method in this class names this same database before running its statement,
			// whereas csFees names none.
			oData.DatabaseName = "DDVins.vdb3";

			oData.SQL = strSQL;
			oData.FillDataTableVistaDB();

			// A failed read is copied into ErrorReturn here, like the other methods. DataOut and
			// the properties do not change.
			if (oData.ErrorReturn == "")
			{
					dtDataOut = oData.DataOut;
					if (dtDataOut.Rows.Count != 0)
					{
						dr = dtDataOut.Rows[0];
						
						// DBNull reads as empty text here, so a NULL column leaves its field
						// untouched instead of clearing it.
						if (dr["VINRoot"].ToString() != "")
						{sVINRoot = dr["VINRoot"].ToString();}
						if (dr["VINYear"].ToString() != "")
						{sVINYear = dr["VINYear"].ToString();}
						if (dr["MakeAbrev"].ToString() != "")
						{sMakeAbrev = dr["MakeAbrev"].ToString();}
						if (dr["Model"].ToString() != "")
						{sModel = dr["Model"].ToString();}
						if (dr["TrimLevel"].ToString() != "")
						{sTrimLevel = dr["TrimLevel"].ToString();}
						if (dr["VehType"].ToString() != "")
						{sVehType = dr["VehType"].ToString();}
						if (dr["TypeAbrev"].ToString() != "")
						{sTypeAbrev = dr["TypeAbrev"].ToString();}
						if (dr["Displacement"].ToString() != "")
						{sDisplacement = dr["Displacement"].ToString();}
						if (dr["Cylinders"].ToString() != "")
						{sCylinders = dr["Cylinders"].ToString();}
						if (dr["Fuel"].ToString() != "")
						{sFuel = dr["Fuel"].ToString();}
						if (dr["Air"].ToString() != "")
						{sAir = dr["Air"].ToString();}
						if (dr["PSteering"].ToString() != "")
						{sPSteering = dr["PSteering"].ToString();}
						if (dr["PBrakes"].ToString() != "")
						{sPBrakes = dr["PBrakes"].ToString();}
						if (dr["PWindows"].ToString() != "")
						{sPWindows = dr["PWindows"].ToString();}
						if (dr["Tilt"].ToString() != "")
						{sTilt = dr["Tilt"].ToString();}
						if (dr["Roof"].ToString() != "")
						{sRoof = dr["Roof"].ToString();}
						if (dr["Radio"].ToString() != "")
						{sRadio = dr["Radio"].ToString();}
						if (dr["TransCode"].ToString() != "")
						{sTransCode = dr["TransCode"].ToString();}
						if (dr["AntiLock"].ToString() != "")
						{sAntiLock = dr["AntiLock"].ToString();}
						if (dr["Daytime"].ToString() != "")
						{sDaytime = dr["Daytime"].ToString();}
						if (dr["RestraintType"].ToString() != "")
						{sRestraintType = dr["RestraintType"].ToString();}
						if (dr["DriveWheels"].ToString() != "")
						{sDriveWheels = dr["DriveWheels"].ToString();}
					}
			}
			else
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}

		/// <summary>
		/// Writes the current property values over the row for VINRoot and VINYear. ErrorReturn is
		/// set only on failure.
		/// </summary>
		public void UpdateVINTable ()
		{           
			string strSQL = ReturnUpdateVINTableSQL;

			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			
			oData.ConnVistaDB = oGlobal.Conn;
			oData.DatabaseName = "DDVins.vdb3";
			
			oData.SQL = strSQL;

			oData.UpdateDataVistaDB();
  
			if (oData.ErrorReturn != "")
			{
			    ErrorReturn = oData.ErrorReturn;
			}
			
			oData = null;
	        
		}

		/// <summary>
		/// Adds a row built from the current fields. On success, DataOut is replaced and sVINRoot
		/// is set, as text, from the first column of the last row it holds. If that table is empty,
		/// sVINRoot keeps its earlier value. Later update or delete calls then use that sVINRoot
		/// together with the unchanged sVINYear.
		/// </summary>
		public void InsertVINTable()
		{
			string strSQL = ReturnInsertVINTableSQL;

			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			System.Data.DataRow dr;

			oData.ConnVistaDB = oGlobal.Conn;
			oData.DatabaseName = "DDVins.vdb3";

			oData.SQL = strSQL;
			oData.InsertDataVistaDB();

			if (oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}
			else
			{
				this.dtDataOut = oData.DataOut;
							
				if (dtDataOut.Rows.Count != 0)
				{
					dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
					sVINRoot = dr[0].ToString();
				}
			}

			oData = null;
		}
		/// <summary>
		/// Removes the row for VINRoot and VINYear. The delete runs through the same update call as
		/// UpdateVINTable.
		/// </summary>
		public void DeleteVINTable()
		{
			string strSQL = ReturnDeleteVINTableSQL;

			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			
			oData.ConnVistaDB = oGlobal.Conn;
			oData.DatabaseName = "DDVins.vdb3";
			
			oData.SQL = strSQL;
			oData.UpdateDataVistaDB();

			if (oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}
		#endregion
	}
}
