/*
 * Maps one row of tblDropInvType to an object. Callers set InvTypeID and/or InvTypeDesc, then call
 * an action method. Each action method builds SQL text from the current field values through a
 * Return...SQL property and runs it on a new csData bound to csGlobal's connection. Select copies
 * the first matching row back into the properties, Insert reads a new ID back from the data
 * layer's result table, and Update and Delete only run the statement. Data-layer failures are not
 * thrown; their message is copied into ErrorReturn, which is assigned only on failure and so keeps
 * an earlier message after a later success.
 */
using System;
using System.Data;
using PrilaNia;

namespace CalvaLia
{
	public class csDropInvType
	{
		private string sErrorReturn = "";
		private DataTable dtDataOut;
		private long lInvTypeID;
		private string sInvTypeDesc = "";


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
		public long InvTypeID
		{
			get{return lInvTypeID;}
			set{lInvTypeID = value;}
		}
		public string InvTypeDesc
		{
			get{return sInvTypeDesc;}
			set{sInvTypeDesc = value;}
		}

		/// <summary>
		/// Doubles every single quote so a value like O'Neil becomes O''Neil and stays inside its
		/// quoted SQL literal; null becomes an empty string, so a null description is written as
		/// ''.
		/// </summary>
		private static string SqlText(string sValue)
		{
			if(sValue == null){return "";}
			return sValue.Replace("'", "''");
		}

		public string ReturnSelectDropInvTypeSQL
		{
			get
			{
				string strSQL = "";
				strSQL += "SELECT ";
				strSQL += "InvTypeID ";
				strSQL += ",InvTypeDesc ";
				strSQL += "FROM tblDropInvType ";
				// The ID is appended as a bare number, e.g. 7 gives WHERE InvTypeID = 7; with the
				// default 0 the query filters on ID 0.
				strSQL += "WHERE InvTypeID = " + lInvTypeID;
				return strSQL;
			}
		}
		public string ReturnUpdateDropInvTypeSQL
		{
			get
			{
				string strSQL = "";
				strSQL += "Update ";
				strSQL += "tblDropInvType ";
				strSQL += "Set ";
				strSQL += "InvTypeDesc = '" + SqlText(sInvTypeDesc) + "' ";
				strSQL += " WHERE InvTypeID = " + lInvTypeID;
				return strSQL;
			}
		}
		/// <summary>
		/// The ID column is not sent; InsertDropInvType reads an ID back from the data layer's
		/// result afterwards.
		/// </summary>
		public string ReturnInsertDropInvTypeSQL
		{
			get
			{
				string strSQL = "";
				strSQL += "Insert Into ";
				strSQL += "tblDropInvType ";
				strSQL += "( ";
				strSQL += "InvTypeDesc ";
				strSQL += ")  ";
				strSQL += "Values ";
				strSQL += "( ";
				strSQL += "'" + SqlText(sInvTypeDesc) + "'";
				strSQL += ") ";

				return strSQL;
			}
		}
		public string ReturnDeleteDropInvTypeSQL
		{
			get
			{
				string strSQL = "";
				strSQL += "Delete ";
				strSQL += "FROM tblDropInvType ";
				strSQL += "WHERE InvTypeID = " + lInvTypeID;
				return strSQL;
			}
		}

		public void SelectDropInvType()
		{
			string strSQL = ReturnSelectDropInvTypeSQL;
			csGlobal objGlobal = new csGlobal();
            csData objData = new csData();
			DataRow RowData = null;
			objData.ConnVistaDB = objGlobal.Conn;
			objData.SQL = strSQL;
			objData.FillDataTableVistaDB();
// Test Error
			if(objData.ErrorReturn == "")
			{
				dtDataOut = objData.DataOut;
				if (dtDataOut.Rows.Count != 0)
				{
					RowData = dtDataOut.Rows[0];
					// DBNull.ToString() is an empty string, so a null column leaves the property
					// at its previous value instead of reaching Convert.ToInt64.
					if(RowData["InvTypeID"].ToString() != ""){InvTypeID = Convert.ToInt64(RowData["InvTypeID"].ToString());}
					if(RowData["InvTypeDesc"].ToString() != ""){InvTypeDesc = RowData["InvTypeDesc"].ToString();}
				}
			}
			else
			{
				ErrorReturn = objData.ErrorReturn;
			}

			objData = null;
		}
		/// <summary>
		/// Writes only InvTypeDesc; InvTypeID picks the row, so it must be set (or loaded by
		/// SelectDropInvType) first.
		/// </summary>
		public void UpdateDropInvType()
		{
			string strSQL = ReturnUpdateDropInvTypeSQL;
			csGlobal objGlobal = new csGlobal();
            csData objData = new csData();
			objData.ConnVistaDB = objGlobal.Conn;
			objData.SQL = strSQL;
			objData.UpdateDataVistaDB();
// Test Error
			if(objData.ErrorReturn != "")
			{
				ErrorReturn = objData.ErrorReturn;
			}
			objData = null;
		}
		public void InsertDropInvType()
		{
			string strSQL = ReturnInsertDropInvTypeSQL;
			csGlobal objGlobal = new csGlobal();
			csData objData = new csData();
			DataRow RowData = null;
			objData.ConnVistaDB = objGlobal.Conn;
			objData.SQL = strSQL;
			objData.InsertDataVistaDB();
// Test Error
			if(objData.ErrorReturn != "")
			{
				ErrorReturn = objData.ErrorReturn;
			}
			else
			{
				dtDataOut = objData.DataOut;
				if(dtDataOut.Rows.Count != 0)
				{
					// Takes the first column of the last returned row as the new ID, e.g. one row
					// holding 12 sets lInvTypeID to 12; with no rows the ID keeps its old value.
					RowData = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
					lInvTypeID = Convert.ToInt64(RowData[0].ToString());
				}
			}
			objData = null;
		}
		public void DeleteDropInvType()
		{
			string strSQL = ReturnDeleteDropInvTypeSQL;
			csGlobal objGlobal = new csGlobal();
			csData objData = new csData();
			objData.ConnVistaDB = objGlobal.Conn;
			objData.SQL = strSQL;
			// Deletion goes through UpdateDataVistaDB, the same csData call UpdateDropInvType
			// uses.
			objData.UpdateDataVistaDB();
// Test Error
			if(objData.ErrorReturn != "")
			{
				ErrorReturn = objData.ErrorReturn;
			}
			objData = null;
		}
	}
}
