/*
 * Stores vehicle images, with a name and description, in tblVehImages, one instance per image row.
 * VehImgID keys the single-row select, update and delete, while VehID keys the list returned by
 * SelectAllVehicleImages. Text statements go through FillDataTableVistaDB or UpdateDataVistaDB,
 * but the insert calls a stored procedure with typed parameters so the bytes travel as a
 * parameter. The new VehImgID comes back through InsertID. Every method names the same database
 * and, on failure, sets ErrorReturn.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using PrilaNia;

namespace CalvaLia
{
	public class csVehImages
	{
		System.Data.DataTable dtDataOut;
		private string sErrorReturn = "";
		private long lVehImgID; 
		private long lVehID; 
		private string sVehImgName = "";
		private string sVehImgDesc = "";
		/// <summary>
		/// Raw image bytes, null until loaded by SelectVehImages or set by a caller.
		/// </summary>
		private byte[] byVehImage;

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
		public long VehImgID
		{
			get	{return lVehImgID;} 
			set	{lVehImgID = value;}
		}
		public long VehID
		{
			get	{return lVehID;} 
			set	{lVehID = value;}
		}
		public string VehImgDesc
		{
			get	{return sVehImgDesc;} 
			set	{sVehImgDesc = value;}
		}
		public string VehImgName
		{
			get	{return sVehImgName;} 
			set	{sVehImgName = value;}
		}
		public byte[] VehImage
		{
			get	{return byVehImage;} 
			set	{byVehImage = value;}
		}

		/// <summary>
		/// Doubles single quotes and maps null to an empty string, and callers add the enclosing
		/// quotes.
		/// </summary>
		private static string SqlText(string sValue)
		{
			if (sValue == null)
			{return "";}
			return sValue.Replace("'", "''");
		}

		/// <summary>
		/// VehImgID is a long concatenated without quotes, so 15 gives WHERE VehImgID = 15.
		/// </summary>
		public string ReturnSelectVehImagesSQL
		{
			get
			{
				string sSQL = "";
				sSQL = sSQL + "SELECT ";
				sSQL = sSQL + "VehImgID ";
				sSQL = sSQL + ",VehID ";
				sSQL = sSQL + ",VehImgName ";
				sSQL = sSQL + ",VehImgDesc ";
				sSQL = sSQL + ",VehImage ";
				sSQL = sSQL + "FROM tblVehImages ";
				sSQL = sSQL + "WHERE VehImgID = " + lVehImgID;
				return sSQL;
			}
		}
	
		/// <summary>
		/// Rewrites VehID, name and description only, so UpdateVehImages never changes the stored
		/// image bytes.
		/// </summary>
		public string ReturnUpdateVehImagesSQL
		{
			get
			{
				string sSQL = "";
				sSQL = sSQL + "Update ";
				sSQL = sSQL + "tblVehImages ";
				sSQL = sSQL + "Set ";
				sSQL = sSQL + "VehID = " + lVehID + "";
				sSQL = sSQL + ", VehImgName = '" + SqlText(sVehImgName) + "'";
				sSQL = sSQL + ", VehImgDesc = '" + SqlText(sVehImgDesc) + "'";
				sSQL = sSQL + " WHERE VehImgID = " + lVehImgID;
				return sSQL;
			}
		}


		public string ReturnInsertVehImagesSQL
		{
			get
			{
				string sSQL = "";
				sSQL = sSQL + "sp_InsertVehImage ";
				sSQL = sSQL + "( ";
				sSQL = sSQL + lVehID;
				sSQL = sSQL + ", '" + SqlText(sVehImgName) + "' ";
				sSQL = sSQL + ", '" + SqlText(sVehImgDesc) + "' ";
				sSQL = sSQL + ", " + byVehImage ;
				sSQL = sSQL + ") ";
				return sSQL;
			}
		}
		public string ReturnDeleteVehImagesSQL
		{
			get
			{
				string sSQL = "";
				sSQL = sSQL + "Delete ";
				sSQL = sSQL + "FROM tblVehImages ";
				sSQL = sSQL + "WHERE VehImgID = " + lVehImgID;
				return sSQL;
			}
		}

		/// <summary>
		/// Select * returns every column, image bytes included, for each image of the vehicle, so
		/// DataOut can be large, and the instance's own fields are not changed.
		/// </summary>
		public void SelectAllVehicleImages()
		{
			//select all images related to the vehicle id
			string strSQL = "Select * From tblVehImages Where VehID = " + lVehID; 

			csGlobal oGlobal = new csGlobal();
			csData oData = new csData();

			oData.ConnVistaDB = oGlobal.Conn;
			oData.DatabaseName = "DDVehImg.vdb3";
			
			oData.SQL = strSQL;
			oData.FillDataTableVistaDB();

			if (oData.ErrorReturn == "")
			{
				dtDataOut = oData.DataOut;
			}

			if (oData.ErrorReturn != "")
			{
					ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}

		/// <summary>
		/// Loads the row whose VehImgID matches into the fields. Only non-empty columns are copied,
		/// so a NULL description or image leaves the previous value in place.
		/// </summary>
		public void SelectVehImages()
		{
			string strSQL = ReturnSelectVehImagesSQL;

			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			System.Data.DataRow dr;

			oData.ConnVistaDB = oGlobal.Conn;
			oData.DatabaseName = "DDVehImg.vdb3";

			oData.SQL = strSQL;
			oData.FillDataTableVistaDB();

			if (oData.ErrorReturn == "")
			{
					dtDataOut = oData.DataOut;
					if (dtDataOut.Rows.Count != 0)
					{
						dr = dtDataOut.Rows[0];
						
						if (dr["VehImgID"].ToString() != "")
						{lVehImgID = Convert.ToInt64(dr["VehImgID"].ToString());}
						if (dr["VehID"].ToString() != "")
						{lVehID = Convert.ToInt64(dr["VehID"].ToString());}
						if (dr["VehImgName"].ToString() != "")
						{sVehImgName = dr["VehImgName"].ToString();}
						if (dr["VehImgDesc"].ToString() != "")
						{sVehImgDesc = dr["VehImgDesc"].ToString();}
						// A byte array's ToString is its type name and never empty, so this test
						// only screens out DBNull, and the cast then takes the stored bytes as
						// they are.
						if (dr["VehImage"].ToString() != "")
						{byVehImage = (byte[])dr["VehImage"];}

					}
			}

			if (oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}

		public void UpdateVehImages ()
		{           
			string strSQL = ReturnUpdateVehImagesSQL;

			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			
			oData.ConnVistaDB = oGlobal.Conn;
			oData.DatabaseName = "DDVehImg.vdb3";
			
			oData.SQL = strSQL;

			oData.UpdateDataVistaDB();
  
			if (oData.ErrorReturn != "")
			{
			    ErrorReturn = oData.ErrorReturn;
			}
			
			oData = null;
	        
		}

		/// <summary>
		/// Calls the stored procedure with four typed parameters. On success, it stores
		/// oData.InsertID as the new VehImgID so later select, update or delete calls reach the new
		/// row. On failure, VehImgID keeps its old value.
		/// </summary>
		public void InsertVehImages()
		{

			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
		
			oData.ConnVistaDB = oGlobal.Conn;
			oData.DatabaseName = "DDVehImg.vdb3";
				oData.SetCommand("sp_InsertVehImage");

				// VehID is narrowed to Int32, and a value outside that range makes Convert.ToInt32
				// throw OverflowException before the procedure runs.
				oData.SetParameterInt("@VehID", Convert.ToInt32(lVehID));
				oData.SetParameterVarChar("@VehImgName", sVehImgName);
				oData.SetParameterVarChar("@VehImgDesc", sVehImgDesc);
				// byVehImage is passed by ref, so any change SetParameterImage makes to the
				// reference also lands in this field.
				oData.SetParameterImage("@VehImage", ref byVehImage);
			oData.ExecuteSQL();

			if (oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}
			else
			{
				lVehImgID = oData.InsertID;
			}

			oData = null;
		}

		/// <summary>
		/// Deletes the row whose VehImgID matches through the update call, and the fields, image
		/// bytes included, stay loaded afterwards.
		/// </summary>
		public void DeleteVehImages()
		{

			string strSQL = ReturnDeleteVehImagesSQL;

			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			
			oData.ConnVistaDB = oGlobal.Conn;
			oData.DatabaseName = "DDVehImg.vdb3";
			
			oData.SQL = strSQL;
			oData.UpdateDataVistaDB();

			if (oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}

			oData = null;
		}
	}
}
