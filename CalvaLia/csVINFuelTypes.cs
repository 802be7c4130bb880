/*
 * Maps one tblVINFuelTypes row onto fields and builds select, update, insert and delete SQL text
 * from their current values, so FuelAbrev, FuelDescription and LWCode must be set before the
 * matching data method runs. Each data method makes a new csData, gives it the global connection
 * and the DDVins.vdb3 database name, runs its SQL, and copies any error text into ErrorReturn.
 * ErrorReturn is only ever written on failure and never reset, so an error from an earlier call
 * stays visible after a later success. Select and insert also copy values from the returned table
 * back into the fields.
 */
using System;
using PrilaNia;
using System.Data;
using System.Data.SqlClient;

namespace CalvaLia
{
	/// <summary>
	/// One fuel-type code row in tblVINFuelTypes, keyed by FuelAbrev. Unlike the other classes it
	/// sets DatabaseName to work on the DDVins.vdb3 database.
	/// </summary>
	public class csVINFuelTypes
	{
		private DataTable	dtDataOut		;
		private String		sErrorReturn	 ="";
		private String		sFuelAbrev		 ="" ;
		private String		sFuelDescription ="" ;
		/// <summary>
		/// Defaults to 0, so an update or insert without setting LWCode writes 0.
		/// </summary>
		private Int64		lLWCode		 ;

		public System.Data.DataTable DataOut
		{
			set{dtDataOut = value;}
			get{return dtDataOut;}
		}

		public System.String ErrorReturn
		{
			set{sErrorReturn = value;}
			get{return sErrorReturn;}
		}

		
		public System.String FuelAbrev
		{
			set{sFuelAbrev = value;}
			get{return sFuelAbrev;}
		}
		
		public System.String FuelDescription
		{
			set{sFuelDescription = value;}
			get{return sFuelDescription;}
		}
		
		public System.Int64 LWCode
		{
			set{lLWCode = value;}
			get{return lLWCode;}
		}

		/// <summary>
		/// Doubles each single quote so a value stays inside its quoted literal; for example,
		/// Bi'Fuel becomes Bi''Fuel. A null becomes an empty literal.
		/// </summary>
		private static string SqlText(string sValue)
		{
			if (sValue == null)
			{
				return "";
			}
			return sValue.Replace("'", "''");
		}
		

		public string ReturnSelectVINFuelTypesSQL 
		{
			get
			{
				String strSQL;
				 
				strSQL = "";
				strSQL += "SELECT " ;
				strSQL += "FuelAbrev ";
				strSQL += ",FuelDescription ";
				strSQL += ",LWCode ";
				strSQL += "FROM tblVINFuelTypes ";
				strSQL += "WHERE FuelAbrev = " + "'" + SqlText(sFuelAbrev) + "'";


				return strSQL;
			}
		}
 
		/// <summary>
		/// Changes the description and LWCode for the row whose FuelAbrev matches; the abbreviation
		/// itself is never changed.
		/// </summary>
		public string ReturnUpdateVINFuelTypesSQL 
		{
			get
			{
				String strSQL;
				 
				strSQL = "";
				strSQL += "Update ";
				strSQL += "tblVINFuelTypes ";
				strSQL += "Set ";
				strSQL += "FuelDescription = " + "'" + SqlText(sFuelDescription) + "'";
				// LWCode is appended unquoted as a number; for example, 12 gives ", LWCode = 12".
				strSQL += ", LWCode = " + lLWCode ;
				strSQL += " WHERE FuelAbrev = " + "'" + SqlText(sFuelAbrev) + "'";

				return strSQL;
			}
		}
		
		/// <summary>
		/// The insert sets only FuelDescription and LWCode, never FuelAbrev.
		/// </summary>
		public string ReturnInsertVINFuelTypesSQL 
		{
			get
			{
				String strSQL;
				 
				strSQL = "";
				strSQL += "Insert Into ";
				strSQL += "tblVINFuelTypes ";
				strSQL += "( ";
				strSQL += "FuelDescription ";
				strSQL += ",LWCode ";
				strSQL += ")  " ;
				strSQL += "Values " ;
				strSQL += "( ";
				strSQL += "'" + SqlText(sFuelDescription) + "'";
				// The numeric value follows the quoted description with no quotes of its own; for
				// example, Diesel and 5 give ('Diesel', 5).
				strSQL += ", " + lLWCode ;
				strSQL += ") ";

				return strSQL;
			}
		}
 
		public string ReturnDeleteVINFuelTypesSQL 
		{
			get
			{
				String strSQL;
				 
				strSQL = "";
				strSQL += "Delete ";
				strSQL += "FROM tblVINFuelTypes ";
				strSQL += "WHERE FuelAbrev = " + "'" + SqlText(sFuelAbrev) + "'";

				return strSQL;
			}
		}

		/// <summary>
		/// Only the first returned row is read, and a field is overwritten only by a non-empty
		/// column, so no matching row leaves all three fields as they were.
		/// </summary>
		public void SelectVINFuelTypes()
		{	
			String strSQL = ReturnSelectVINFuelTypesSQL;
			csGlobal objGlobal = new csGlobal();
			csData objData = new csData();
			DataRow  dr = null;

			objData.ConnVistaDB = objGlobal.Conn;
				// Must be set before the call, or the data layer uses its default database and not
				// the VIN tables.
				objData.DatabaseName = "DDVins.vdb3"; 
				objData.SQL = strSQL;

		objData.FillDataTableVistaDB();
			
			if (objData.ErrorReturn == "") 
			{
				// DataOut takes the data layer's table even when it has no rows.
				dtDataOut = objData.DataOut;
				if (dtDataOut.Rows.Count != 0)
				{
					dr = dtDataOut.Rows[0];
					if (dr["FuelAbrev"].ToString() != "")
					{
						FuelAbrev = dr["FuelAbrev"].ToString();
					}
					if (dr["FuelDescription"].ToString() != "")
					{
						FuelDescription = dr["FuelDescription"].ToString();
					}
					if (dr["LWCode"].ToString() != "")
					{
						// The column text is parsed with Convert.ToInt64, so text that is not a
						// whole number throws here instead of setting ErrorReturn.
						LWCode = Convert.ToInt64(dr["LWCode"].ToString());
					}
			
				}	
			}			
			else
			{
				ErrorReturn = objData.ErrorReturn;
			}
			objData = null;
		}
 
		public void UpdateVINFuelTypes()
		{
			String strSQL = ReturnUpdateVINFuelTypesSQL;
			csGlobal objGlobal = new csGlobal();
			csData objData = new csData();

			objData.ConnVistaDB = objGlobal.Conn;
			objData.DatabaseName = "DDVins.vdb3"; 
			objData.SQL = strSQL;

			objData.UpdateDataVistaDB();
			
			if (objData.ErrorReturn != "")
			{
				ErrorReturn = objData.ErrorReturn;
			}
			
			objData = null;
		}
		
		public void InsertVINFuelTypes()
		{
			String strSQL = ReturnInsertVINFuelTypesSQL;
			csGlobal objGlobal = new csGlobal();
			csData objData = new csData();
			DataRow  dr = null;

			objData.ConnVistaDB = objGlobal.Conn;
			objData.DatabaseName = "DDVins.vdb3"; 
			objData.SQL = strSQL;

			objData.InsertDataVistaDB();
			
			if (objData.ErrorReturn != "")
			{
				ErrorReturn = objData.ErrorReturn;
			}
			else
			{
				// DataOut is replaced only after a successful insert; after a failure it keeps its
				// earlier table.
				dtDataOut = objData.DataOut;
				if (dtDataOut.Rows.Count != 0)
				{
					// Get the new ID
					dr = dtDataOut.Rows[dtDataOut.Rows.Count-1];
					// Whatever is in the first column of the last returned row becomes FuelAbrev
					// as text, with no conversion.
					sFuelAbrev = dr[0].ToString();
				}
			}
			
			objData = null;
		}
 
		public void DeleteVINFuelTypes()
		{
			String strSQL = ReturnDeleteVINFuelTypesSQL;
			csGlobal objGlobal = new csGlobal();
			csData objData = new csData();

			objData.ConnVistaDB = objGlobal.Conn;
			objData.DatabaseName = "DDVins.vdb3"; 
			objData.SQL = strSQL;

			// The delete is a statement that returns no rows, so it runs through the same
			// UpdateDataVistaDB call as the update.
			objData.UpdateDataVistaDB();
			
			if (objData.ErrorReturn != "")
			{
				ErrorReturn = objData.ErrorReturn;
			}
			
			objData = null;		
		}


	}
}
