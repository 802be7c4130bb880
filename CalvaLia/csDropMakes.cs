/*
 * Reads and writes one row of the tblDropMakes list, a make name and its abbreviation keyed by
 * MakeID, through the VistaDB data layer. Callers set MakeID and the text properties, then call
 * one of the four methods. Each method builds its SQL from the current fields through a public
 * Return...SQL property, runs it on a new PrilaNia.csData over csGlobal.Conn, and copies back
 * results or the data layer's error. Because the SQL properties are public, a caller can read the
 * exact statement a method would run.
 */
using System;
using System.Data;

namespace CalvaLia
{
	/// <summary>
	/// Summary description for csDropMakes.
	/// 
	/// This class is a VistaDB wrapper for the Dealer Service vehicle Makes drop list table.
	/// </summary>
	public class csDropMakes
    {
        private DataTable dtDataOut;										// Data Table to return data back into
        private string sErrorReturn = "";

        // Database Fields
        private long lMakeID;
        /// <summary>
        /// Text fields start as "" rather than null, so an untouched object writes empty literals.
        /// </summary>
        private string sMake = "";
        private string sMakeAbv = "";

        #region Public Attributes Declarations
        public DataTable DataOut    // Data Out Return to caller
        {
            get { return dtDataOut; }
            set { dtDataOut = value; }
        }
        public string ErrorReturn		// Error Return variable
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }
        public long MakeID
        {
            get { return lMakeID; }
            set { lMakeID = value; }
        }
        public string Make
		{
            get { return sMake; }
			set { sMake = value; }
		}
        public string MakeAbv
		{
            get { return sMakeAbv; }
			set { sMakeAbv = value; }
		}
		#endregion

		#region SQL String Declarations
		// Doubles single quotes so a text value stays inside its SQL literal
		private static string SqlText(string sValue)
		{
			// A null value becomes an empty literal, and e.g. it's becomes it''s, so the quote
			// inside does not end the SQL string.
			return sValue == null ? "" : sValue.Replace("'", "''");
		}

		public string ReturnSelectDropMakesSQL
		{
			get
			{
				string strSQL = "";

                strSQL = "SELECT ";
                strSQL = strSQL + "MakeID ";
                strSQL = strSQL + ",Make ";
                strSQL = strSQL + ",MakeAbv ";
                strSQL = strSQL + "FROM tblDropMakes ";
                // MakeID is appended without quotes; with the default 0 this asks for the row
                // keyed 0.
                strSQL = strSQL + "WHERE MakeID = " + lMakeID;

				return strSQL;
			}
		}

		public string ReturnUpdateDropMakesSQL
		{
			get 
			{
				string strSQL = "";

                strSQL = "Update ";
                strSQL = strSQL + "tblDropMakes ";
				strSQL = strSQL + "Set ";
				// Each text value is wrapped in single quotes after SqlText has doubled any quote
				// inside it, e.g. a Make of A'B is written as 'A''B'.
				strSQL = strSQL + "Make = '" + SqlText(sMake) + "' ";
				strSQL = strSQL + ", MakeAbv = '" + SqlText(sMakeAbv) + "'";
                strSQL = strSQL + " WHERE MakeID = " + lMakeID;

				return strSQL;
			}
		}

		public string ReturnInsertDropMakesSQL
		{
			get
			{
				string strSQL = "";

                strSQL = "Insert Into ";
                strSQL = strSQL + "tblDropMakes ";
                strSQL = strSQL + "( ";
                strSQL = strSQL + "Make ";
                strSQL = strSQL + ",MakeAbv ";
				// MakeID is not in the column list; InsertDropMakes reads the key back from the
				// data layer's returned table.
				strSQL = strSQL + ")  ";
				strSQL = strSQL + "Values ";
				strSQL = strSQL + "( ";
				strSQL = strSQL + " '" + SqlText(sMake) + "' ";
				strSQL = strSQL + ", '" + SqlText(sMakeAbv) + "' ";
				strSQL = strSQL + ") ";

				return strSQL;
			}
		}

        public string ReturnDeleteDropMakesSQL
		{
			get
			{
				string strSQL = "";

                strSQL = "Delete ";
                strSQL = strSQL +  "FROM tblDropMakes ";
                strSQL = strSQL + "WHERE MakeID = " + lMakeID;

				return strSQL;
			}
		}
		#endregion

		#region Public Methods Declaration
		/// <summary>
		/// Select Database table method
		/// </summary>
		public void SelectDropMakes()
		{       
			string strSQL = ReturnSelectDropMakesSQL;

			csGlobal clsGlobal = new csGlobal();
			PrilaNia.csData clsData = new PrilaNia.csData();
			DataRow dr = null;
        
			clsData.ConnVistaDB = clsGlobal.Conn;
			clsData.SQL = strSQL;
			clsData.FillDataTableVistaDB();

			// When the data layer reports an error, this method copies it into ErrorReturn.
			if (clsData.ErrorReturn == "")
			{
				// DataOut is replaced even when no row matches, and then MakeID, Make and MakeAbv
				// keep their earlier values.
				dtDataOut = clsData.DataOut;

				//Store the returned data into the local variables
				if (dtDataOut.Rows.Count > 0)
				{
                    dr = dtDataOut.Rows[0];
                    // DBNull yields "" through ToString(), so a null or empty column leaves the
                    // matching field unchanged; an empty MakeAbv in the table therefore never
                    // clears one already set.
                    if (dr["MakeID"].ToString() != "")
                        this.MakeID = Convert.ToInt64(dr["MakeID"].ToString());
                    if (dr["Make"].ToString() != "")
                        this.Make = dr["Make"].ToString();
					if (dr["MakeAbv"].ToString() != "")
                        this.MakeAbv = dr["MakeAbv"].ToString();
				}
			}
			else
				this.ErrorReturn = clsData.ErrorReturn;
			clsData = null;
		}
		/// <summary>
		/// Update Database table method
		/// </summary>
		public void UpdateDropMakes()
		{
			string strSQL = ReturnUpdateDropMakesSQL;
            
			csGlobal clsGlobal = new csGlobal();
			PrilaNia.csData clsData = new PrilaNia.csData();

			clsData.ConnVistaDB = clsGlobal.Conn;
			clsData.SQL = strSQL;
			clsData.UpdateDataVistaDB();

			// Only a failure is recorded; a successful update leaves the fields, DataOut and
			// ErrorReturn untouched, so an error from an earlier call is still there.
			if(clsData.ErrorReturn != "")
				this.ErrorReturn = clsData.ErrorReturn;

			clsData = null;
		}
		/// <summary>
		/// Inset Database table method
		/// </summary>
		public void InsertDropMakes()
		{
			string strSQL = ReturnInsertDropMakesSQL;
            
			csGlobal clsGlobal = new csGlobal();
			PrilaNia.csData clsData = new PrilaNia.csData();
			DataRow dr = null;

			clsData.ConnVistaDB = clsGlobal.Conn;
			clsData.SQL = strSQL;
			clsData.InsertDataVistaDB();

			if(clsData.ErrorReturn != "")
				this.ErrorReturn = clsData.ErrorReturn;
			else
			{
                dtDataOut = clsData.DataOut;
                if (dtDataOut.Rows.Count > 0)
				{
					// The first column of the last returned row becomes MakeID; with no rows the
					// field keeps its prior value.
					dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    this.lMakeID = Convert.ToInt64(dr[0].ToString());
				}
			}
			clsData = null;
		}
		/// <summary>
		/// Delete Database table method
		/// </summary>
		public void DeleteDropMakes()
		{
			string strSQL = ReturnDeleteDropMakesSQL;
            
			csGlobal clsGlobal = new csGlobal();
			PrilaNia.csData clsData = new PrilaNia.csData();

			clsData.ConnVistaDB = clsGlobal.Conn;
			clsData.SQL = strSQL;
			// Delete runs through UpdateDataVistaDB like Update, passing the Delete statement.
			clsData.UpdateDataVistaDB();

			if(clsData.ErrorReturn != "")
				this.ErrorReturn = clsData.ErrorReturn;

			clsData = null;
		}
		#endregion
	}	
}
