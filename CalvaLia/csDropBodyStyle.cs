/*
 * Reads, updates, inserts and deletes rows of tblDropBodyStyle by building SQL text from this
 * object's fields and passing it to a new PrilaNia.csData bound to csGlobal.Conn. Each data method
 * runs one statement and copies any data-layer error text into ErrorReturn instead of throwing.
 * Select and insert also keep the returned table in DataOut and write values back into the fields.
 * ErrorReturn is only assigned on failure and never reset here, so an earlier message stays until
 * the caller clears it.
 */
using System;
using System.Data;
using System.Web;
using System.Web.SessionState;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.HtmlControls;
namespace CalvaLia {


	/// <summary>
	/// Holds one body style row keyed by BodyStyleID; set the fields first because the SQL is built
	/// from them at call time.
	/// </summary>
	public class csDropBodyStyle
	{
		# region Private Members
		private DataTable dtDataOut;
		private string sErrorReturn = "";
		private long lBodyStyleID;
		/// <summary>
		/// Starts empty, so an insert or update with no description set writes an empty literal.
		/// </summary>
		private string sBodyStyleDesc = "";
		#endregion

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
		
		public long BodyStyleID 
		{
			get 
			{
				return lBodyStyleID;
			}
			set
			{
				lBodyStyleID = value;
			}
		}
		
		public string BodyStyleDesc 
		{
			get 
			{
				return sBodyStyleDesc;
			}
			set
			{
				sBodyStyleDesc = value;
			}
		}
		
		#endregion

		# region "Return SQLs" 
		
		public string ReturnSelectDropBodyStyleSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "SELECT ";
				sRetVal += "BodyStyleID ";
				sRetVal += ",BodyStyleDesc ";
				sRetVal += "FROM tblDropBodyStyle ";
				// BodyStyleID goes in as an unquoted number, 0 when unset.
				sRetVal += "WHERE BodyStyleID = " + lBodyStyleID;
				return sRetVal;
			}
		}
		public string ReturnUpdateDropBodyStyleSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "Update ";
				sRetVal += "tblDropBodyStyle ";
				sRetVal += "Set ";
				// Doubling single quotes keeps a description with an apostrophe inside its
				// literal.
				sRetVal += "BodyStyleDesc = '" + (sBodyStyleDesc ?? "").Replace("'", "''") + "' ";
				// Only the description changes, and BodyStyleID stays the key.
				sRetVal += " WHERE BodyStyleID = " + lBodyStyleID;
				return sRetVal;
			}
		}
		public string ReturnInsertDropBodyStyleSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "Insert Into ";
				sRetVal += "tblDropBodyStyle ";
				sRetVal += "( ";
				// BodyStyleID is left out of the column list, so the database supplies it and
				// InsertDropBodyStyle reads it back.
				sRetVal += "BodyStyleDesc ";
				sRetVal += ")  ";
				sRetVal += "Values ";
				sRetVal += "( ";
				// A null description is written as an empty literal, not as NULL.
				sRetVal += " '" + (sBodyStyleDesc ?? "").Replace("'", "''") + "' ";
				sRetVal += ") ";
				return sRetVal;
			}
		}
		public string ReturnDeleteDropBodyStyleSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "Delete ";
				sRetVal += "FROM tblDropBodyStyle ";
				// Only rows whose id equals the current BodyStyleID are removed.
				sRetVal += "WHERE BodyStyleID = " + lBodyStyleID;
				return sRetVal;
			}
		}
		# endregion

		#region "Public Data Methods"
		/// <summary>
		/// Fields change only for non-empty column values; when nothing matches they stay
		/// unchanged.
		/// </summary>
		public void SelectDropBodyStyle()
		{
			string sSQL = ReturnSelectDropBodyStyleSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			DataRow objRow = null;
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			oData.FillDataTableVistaDB();
			// Errors from the select are reported through ErrorReturn.
			if(oData.ErrorReturn == "")
			{
				// DataOut is replaced even when no row matches, so callers can check its row count
				// to tell a miss from a hit.
				dtDataOut = oData.DataOut;
				if(dtDataOut.Rows.Count != 0)
				{
					objRow = dtDataOut.Rows[0];
					// A null column becomes an empty string and is skipped, so the old value
					// stays.
					if(objRow["BodyStyleID"].ToString() != "")lBodyStyleID = System.Convert.ToInt64(objRow["BodyStyleID"].ToString());
					if(objRow["BodyStyleDesc"].ToString() != "")sBodyStyleDesc = objRow["BodyStyleDesc"].ToString();
				}
			}
			else
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}
		public void UpdateDropBodyStyle()
		{
			string sSQL = ReturnUpdateDropBodyStyleSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			// The update's error text is the only result checked, and DataOut is left untouched.
			oData.UpdateDataVistaDB();
			if(oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}
		public void InsertDropBodyStyle()
		{
			string sSQL = ReturnInsertDropBodyStyleSQL;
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
				// The table returned by the insert is kept in DataOut and also supplies the new
				// key.
				dtDataOut = oData.DataOut;
				if(dtDataOut.Rows.Count != 0)
				{
					// The first column of the last row returned becomes BodyStyleID; a non-numeric
					// value makes ToInt64 throw.
					objRow = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
					lBodyStyleID = System.Convert.ToInt64(objRow[0].ToString());
				}
			}
			oData = null;
		}
		public void DeleteDropBodyStyle()
		{
			string sSQL = ReturnDeleteDropBodyStyleSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			// Delete runs through the same update path, and the fields still hold the removed
			// row's values afterwards.
			oData.UpdateDataVistaDB();
			if(oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}
		#endregion
	}}
