/*
 * Reads, updates, inserts and deletes one row of tblDropColors. The four Return...SQL properties
 * build each statement from the current lColorID and sColorDesc at the moment they are read. The
 * four data methods take that text and pass it to a new PrilaNia.csData, using the connection
 * string from csGlobal.Conn, then copy any error text back into ErrorReturn. Callers therefore set
 * ColorID, and ColorDesc for an update or insert, before calling a data method. Select and insert
 * also refresh DataOut and the fields from the returned rows.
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
	/// Holds one colour row keyed by ColorID; each SQL property is rebuilt from the fields on every
	/// read.
	/// </summary>
	public class csDropColors
	{
		# region Private Members
		/// <summary>
		/// Replaced only by a successful select or insert; update and delete never touch it, and it
		/// is null until one of those succeeds.
		/// </summary>
		private DataTable dtDataOut;
		/// <summary>
		/// Empty means no error. Only failures write it, so a later successful call leaves an old
		/// message in place until the caller clears it.
		/// </summary>
		private string sErrorReturn = "";
		private long lColorID;
		private string sColorDesc = "";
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
		
		public long ColorID 
		{
			get 
			{
				return lColorID;
			}
			set
			{
				lColorID = value;
			}
		}
		
		public string ColorDesc 
		{
			get 
			{
				return sColorDesc;
			}
			set
			{
				sColorDesc = value;
			}
		}
		
		#endregion

		# region "Return SQLs" 
		
		public string ReturnSelectDropColorsSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "SELECT ";
				sRetVal += "ColorID ";
				sRetVal += ",ColorDesc ";
				sRetVal += "FROM tblDropColors ";
				// ColorID is numeric and unquoted; 0 when never set.
				sRetVal += "WHERE ColorID = " + lColorID;
				return sRetVal;
			}
		}
		public string ReturnUpdateDropColorsSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "Update ";
				sRetVal += "tblDropColors ";
				sRetVal += "Set ";
				// Apostrophes are doubled, so "Rock's Red" is written as 'Rock''s Red'.
				sRetVal += "ColorDesc = '" + (sColorDesc ?? "").Replace("'", "''") + "' ";
				sRetVal += " WHERE ColorID = " + lColorID;
				return sRetVal;
			}
		}
		/// <summary>
		/// ColorID is left out of the column list, so the database must supply the key;
		/// InsertDropColors reads it back afterwards.
		/// </summary>
		public string ReturnInsertDropColorsSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "Insert Into ";
				sRetVal += "tblDropColors ";
				sRetVal += "( ";
				sRetVal += "ColorDesc ";
				sRetVal += ")  ";
				sRetVal += "Values ";
				sRetVal += "( ";
				sRetVal += " '" + (sColorDesc ?? "").Replace("'", "''") + "' ";
				sRetVal += ") ";
				return sRetVal;
			}
		}
		/// <summary>
		/// An unset ColorID gives WHERE ColorID = 0.
		/// </summary>
		public string ReturnDeleteDropColorsSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "Delete ";
				sRetVal += "FROM tblDropColors ";
				sRetVal += "WHERE ColorID = " + lColorID;
				return sRetVal;
			}
		}
		# endregion

		#region "Public Data Methods"
		/// <summary>
		/// Empty columns do not overwrite the fields, and no match leaves them as they were.
		/// </summary>
		public void SelectDropColors()
		{
			string sSQL = ReturnSelectDropColorsSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			DataRow objRow = null;
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			oData.FillDataTableVistaDB();
			// A select failure is passed on to ErrorReturn.
			if(oData.ErrorReturn == "")
			{
				dtDataOut = oData.DataOut;
				if(dtDataOut.Rows.Count != 0)
				{
					objRow = dtDataOut.Rows[0];
					// ToInt64 throws if the column text is not a whole number.
					if(objRow["ColorID"].ToString() != "")lColorID = System.Convert.ToInt64(objRow["ColorID"].ToString());
					if(objRow["ColorDesc"].ToString() != "")sColorDesc = objRow["ColorDesc"].ToString();
				}
			}
			else
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}
		/// <summary>
		/// Rewrites ColorDesc on the row matching ColorID; if no row matches, the statement changes
		/// nothing.
		/// </summary>
		public void UpdateDropColors()
		{
			string sSQL = ReturnUpdateDropColorsSQL;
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
		public void InsertDropColors()
		{
			string sSQL = ReturnInsertDropColorsSQL;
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
					// The new ColorID comes from the first column of the last row; ToInt64 throws
					// if it is not a number.
					objRow = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
					lColorID = System.Convert.ToInt64(objRow[0].ToString());
				}
			}
			oData = null;
		}
		/// <summary>
		/// The delete goes through UpdateDataVistaDB, the same call the update uses, and DataOut is
		/// left as it was.
		/// </summary>
		public void DeleteDropColors()
		{
			string sSQL = ReturnDeleteDropColorsSQL;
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
		#endregion
	}}
