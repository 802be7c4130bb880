/*
 * Maps one row of tblAvReports to fields and moves it to and from the database through the
 * PrilaNia data layer. Properties build SQL text from the current field values. Each public method
 * passes one of those texts, or a fixed query, to a new csData object that uses the connection
 * from a new csGlobal, then runs it. Results land in DataOut and data-layer errors in ErrorReturn,
 * and SelectAvReports also copies the first returned row into the fields. Set ReportId before
 * selecting, updating or deleting one row; InsertAvReports writes the new key back into it.
 */
using System;
using PrilaNia;

namespace CalvaLia
{
	/*===========================================================
	 | Class Name: csAvReports
	 |
	 |
	 |		Columns
	 |			ReportId long auto automatic
	 |			ReportName string 1 256  
	 |			ReportGroup string 1 256  
	 |			ReportFileName string 1 256  Denotes to the file name of the report layout
	 |			ReportDetailXML xml maxsize free text
	 |			ReportSortId long notnull
	 |			ActiveInv bool If raised, means this item is suppose to be in the actinve inventory section. 
	 |			
	 |			
	 *=========================================================*/
	public class csAvReports {
		/// <summary>
		/// Holds the last table handed back by the data layer. Each select replaces it only when
		/// the call reports no error, so after a failure it still holds the earlier result; a
		/// successful insert also replaces it.
		/// </summary>
		private System.Data.DataTable dtDataOut;
		/// <summary>
		/// Stays empty on success. Update, insert and delete copy the data layer's error text here,
		/// and so do the select methods.
		/// </summary>
		private string sErrorReturn = ""; //captures the SQL string error from any returns
		//Columns
		private long lReportId; //primary key
		/// <summary>
		/// Text fields start empty and the sort id at 0, so a fresh object inserts empty text and
		/// sort id 0 unless the properties are set first.
		/// </summary>
		private string sReportName = "";
		private string sReportGroup = "";
		private string sReportFileName = "";
		private string sReportDetailXML = "";
		private long lReportSortId = 0;
		//If the field is raised, then the field is load into active inventroy module
		private bool bActiveInv = false;


		public System.Data.DataTable DataOut 
		{
			get{ return dtDataOut;}
			set{ dtDataOut = value;}
		}
		
		public string ErrorReturn
		{
			get {return sErrorReturn;}
			set {sErrorReturn = value;}
		}
		/// <summary>
		/// This key is used by the WHERE clause of the single-row select, the update and the
		/// delete, and InsertAvReports overwrites it with the new key.
		/// </summary>
		public long ReportId
		{
			get {return lReportId;}		
			set {lReportId = value;}
		}
		
		public string ReportName
		{
			get {return sReportName;}		
			set {sReportName = value;}
		}
		
		public string ReportGroup
		{
			get {return sReportGroup;}		
			set {sReportGroup = value;}
		}
		
		public string ReportFileName
		{
			get {return sReportFileName;}		
			set {sReportFileName = value;}
		}
		
		public string ReportDetailXML
		{
			get {return sReportDetailXML;}		
			set {sReportDetailXML = value;}
		}
		public long ReportSortId
		{
			get {return lReportSortId;}		
			set {lReportSortId = value;}
		}
		public bool ActiveInv
		{
			get {return bActiveInv;}		
			set {bActiveInv = value;}
		}
		/// <summary>
		/// The long key is appended without quotes, so ReportId 42 ends the text with "WHERE
		/// ReportId = 42".
		/// </summary>
		public string ReturnSelectAvReportsSQL
		{
			get
			{
				string sSelectSQL = "";
				
				sSelectSQL += "SELECT ";
				sSelectSQL += "ReportId ";
				sSelectSQL += ",ReportName ";
				sSelectSQL += ",ReportGroup ";
				sSelectSQL += ",ReportFileName ";
				sSelectSQL += ",ReportDetailXML ";
				sSelectSQL += ",ReportSortId ";
				sSelectSQL += ",ActiveInv ";
				sSelectSQL += "FROM tblAvReports ";
				sSelectSQL += "WHERE ReportId = " + lReportId;
				return sSelectSQL;
			}
		}
		
		public string ReturnUpdateAvReportsSQL
		{
			get
			{
				string sUpdateSQL = "";
				sUpdateSQL += "Update ";
				sUpdateSQL += "tblAvReports ";
				sUpdateSQL += "Set ";
				// Text fields go inside single quotes after EscapeSql doubles any quote in them,
				// so a name Q1's Sales is written as 'Q1''s Sales' and stays one literal.
				sUpdateSQL += "ReportName = '" + EscapeSql(sReportName) + "'";
				sUpdateSQL += ", ReportGroup = '" + EscapeSql(sReportGroup) + "'";
				sUpdateSQL += ", ReportFileName = '" + EscapeSql(sReportFileName) + "'";
				sUpdateSQL += ", ReportDetailXML = '" + EscapeSql(sReportDetailXML) + "'";
				sUpdateSQL += ", ReportSortId = " + lReportSortId;
				// A bool joined to a string gives its .NET text, so the statement carries
				// ActiveInv = True or ActiveInv = False.
				sUpdateSQL += ", ActiveInv = " + bActiveInv;
				// If ReportId was never set, the WHERE clause uses the default 0.
				sUpdateSQL += " WHERE ReportId = " + lReportId;
				return sUpdateSQL;
			}
		}
		
		public string ReturnInsertAvReportsSQL
		{
			get
			{
				string sInsertSQL = "";
				sInsertSQL += "Insert Into ";
				sInsertSQL += "tblAvReports ";
				// ReportId is left out of the column list because the table assigns it, and the
				// Values list below must keep the same six-column order.
				sInsertSQL += "( ";
				sInsertSQL += "ReportName ";
				sInsertSQL += ",ReportGroup ";
				sInsertSQL += ",ReportFileName ";
				sInsertSQL += ",ReportDetailXML ";
				sInsertSQL += ",ReportSortId ";
				sInsertSQL += ",ActiveInv ";
				sInsertSQL += ")  ";
				sInsertSQL += "Values ";
				sInsertSQL += "( ";
				sInsertSQL += "'" + EscapeSql(sReportName) + "' ";
				sInsertSQL += ", '" + EscapeSql(sReportGroup) + "' ";
				sInsertSQL += ", '" + EscapeSql(sReportFileName) + "' ";
				sInsertSQL += ", '" + EscapeSql(sReportDetailXML) + "' ";
				sInsertSQL += ", " + lReportSortId;
				sInsertSQL += ", " + bActiveInv;
				sInsertSQL += ") ";
				return sInsertSQL;
			}
		}
		
		public string ReturnDeleteAvReportsSQL
		{
			get
			{
				string sDeleteSQL = "";
				sDeleteSQL += "Delete ";
				sDeleteSQL += "FROM tblAvReports ";
				sDeleteSQL += "WHERE ReportId = " + lReportId;
				return sDeleteSQL;;
			}
		}

		/// <summary>
		/// Doubles each single quote so a value can sit inside a quoted SQL literal. A null passes
		/// through unchanged, and C# adds nothing for a null in string concatenation, so a null
		/// field becomes the empty literal ''.
		/// </summary>
		private static string EscapeSql(string sValue)
		{
			return sValue == null ? sValue : sValue.Replace("'", "''");
		}

		public void SelectAvReportsFieldSorts()
		{
			// This fixed query on tblReportSorts ignores every field of this object and orders the
			// rows by their description.
			string sSQL = "SELECT SortFieldDesc, SortFieldName FROM tblReportSorts WHERE ReportSortId = 1 ORDER BY SortFieldDesc";
			csGlobal myGlobals = new csGlobal();
			PrilaNia.csData myData = new PrilaNia.csData();
			
			// The connection comes from a fresh csGlobal and the query runs through a fresh
			// csData, and every public method in this class repeats this pattern.
			myData.ConnVistaDB = myGlobals.Conn;
			myData.SQL = sSQL;
			myData.FillDataTableVistaDB();
			
			// The data layer signals success with an empty ErrorReturn. On success only DataOut
			// changes here, and on failure only ErrorReturn changes.
			if (myData.ErrorReturn == "")
			{
				this.dtDataOut = myData.DataOut;
			}
			else
			{
				this.ErrorReturn = myData.ErrorReturn;
			}
			
			myData = null;
		}
		
		public void SelectAvReportsActiveInventory()
		{
			string sSQL = "SELECT DISTINCT ReportName, ReportID, ReportSortId, ReportFileName, ReportDetailXML, ActiveInv ";
			// The group name is a fixed literal here, unlike SelectAvReportsGetGroup, which
			// filters on the ReportGroup field.
			sSQL += " FROM tblAvReports WHERE ReportGroup = 'Active Inventory'";
			csGlobal myGlobals = new csGlobal();
			PrilaNia.csData myData = new PrilaNia.csData();
			
			myData.ConnVistaDB = myGlobals.Conn;
			myData.SQL = sSQL;
			myData.FillDataTableVistaDB();
			
			if (myData.ErrorReturn == "")
			{
				this.dtDataOut = myData.DataOut;
			}
			else
			{
				this.ErrorReturn = myData.ErrorReturn;
			}
			
			myData = null;
			
		}
		
		public void SelectAvReportsGetGroup()
		{
			string sSQL = "SELECT DISTINCT ReportName, ReportID, ReportSortId, ReportFileName, ReportDetailXML, ActiveInv ";
			// ReportGroup must be set first, because a null value would throw at ToString before
			// any query runs. EscapeSql keeps a quote in the group name from ending the literal.
			sSQL += " FROM tblAvReports WHERE ReportGroup = '" + EscapeSql(sReportGroup.ToString()) + "'";
			csGlobal myGlobals = new csGlobal();
			PrilaNia.csData myData = new PrilaNia.csData();
			
			myData.ConnVistaDB = myGlobals.Conn;
			myData.SQL = sSQL;
			myData.FillDataTableVistaDB();
			
			if (myData.ErrorReturn == "")
			{
				this.dtDataOut = myData.DataOut;
			}
			else
			{
				this.ErrorReturn = myData.ErrorReturn;
			}
			
			myData = null;
		}
		
		public void SelectAvReportsAllGroups()
		{
			// Returns one column, renamed Report Groups, with one row per distinct group name.
			string sSQL = "SELECT DISTINCT ReportGroup as 'Report Groups' FROM tblAvReports";
			csGlobal myGlobals = new csGlobal();
			PrilaNia.csData myData = new PrilaNia.csData();
			
			myData.ConnVistaDB = myGlobals.Conn;
			myData.SQL = sSQL;
			myData.FillDataTableVistaDB();
			
			if (myData.ErrorReturn == "")
			{
				this.dtDataOut = myData.DataOut;
			}
			else
			{
				this.ErrorReturn = myData.ErrorReturn;
			}
			
			myData = null;
		}
		
		public void SelectAvReports( ) 
		{
			string sSQL = this.ReturnSelectAvReportsSQL;
			csGlobal myGlobals = new csGlobal();
			PrilaNia.csData myData = new PrilaNia.csData();   
			System.Data.DataRow myRow = null;

			myData.ConnVistaDB = myGlobals.Conn;
			myData.SQL = sSQL;
			myData.FillDataTableVistaDB();
			
			if (myData.ErrorReturn == "")
			{
				this.dtDataOut = myData.DataOut;
				// When no row matches the key, DataOut holds the empty table and the fields keep
				// whatever values they held before.
				if (this.dtDataOut.Rows.Count != 0)
				{
					myRow = this.dtDataOut.Rows[0];   

					// A database null reads back as an empty string through ToString, so each
					// field is overwritten only when its column has a value.
					if (myRow["ReportId"].ToString() != "")
					{
						this.ReportId = System.Convert.ToInt64(myRow["ReportId"].ToString());
					}
					//*********************************************************
					if (myRow["ReportName"].ToString() != "")
					{
						this.ReportName = myRow["ReportName"].ToString();
					}
					//*********************************************************
					if (myRow["ReportGroup"].ToString() != "")
					{
						this.ReportGroup = myRow["ReportGroup"].ToString();
					}
					//*********************************************************
					if (myRow["ReportFileName"].ToString() != "")
					{
						this.ReportFileName = myRow["ReportFileName"].ToString();
					}
					//*********************************************************
					if (myRow["ReportDetailXML"].ToString() != "")
					{
						this.ReportDetailXML = myRow["ReportDetailXML"].ToString();
					}
					//*********************************************************
					if (myRow["ReportSortId"].ToString() != "")
					{
						this.ReportSortId = System.Convert.ToInt64(myRow["ReportSortId"].ToString());
					}
					//*********************************************************
					if (myRow["ActiveInv"].ToString() != "")
					{
						// Convert.ToBoolean accepts the text True or False in any case, and any
						// other text throws a FormatException.
						this.ActiveInv = System.Convert.ToBoolean(myRow["ActiveInv"].ToString());
					}

				}
			}
			else
			{
				this.ErrorReturn = myData.ErrorReturn;
			}
			
			myData = null;
		}
		public void UpdateAvReports()
		{
			string sSQL = this.ReturnUpdateAvReportsSQL;
			csGlobal myGlobals = new csGlobal();
			PrilaNia.csData myData = new PrilaNia.csData();

			myData.ConnVistaDB = myGlobals.Conn;
			myData.SQL = sSQL;
			// Only a failure is recorded here; an update leaves DataOut untouched.
			myData.UpdateDataVistaDB();

			if (myData.ErrorReturn != "")
			{
				this.ErrorReturn = myData.ErrorReturn;
			}

			myData = null;
		}

		public void InsertAvReports()
		{
			string sSQL = this.ReturnInsertAvReportsSQL;
			csGlobal myGlobals = new csGlobal();
			PrilaNia.csData myData = new PrilaNia.csData();
			System.Data.DataRow myRow = null;

			myData.ConnVistaDB = myGlobals.Conn;
			myData.SQL = sSQL;
			myData.InsertDataVistaDB();

			if (myData.ErrorReturn != "")
			{
				this.ErrorReturn = myData.ErrorReturn;
			}
			else
			{
				// The first column of the last row that the data layer returns after the insert is
				// parsed as the new key and stored in lReportId, so a following select, update or
				// delete targets the inserted row. If no row comes back, the key keeps its old
				// value.
				this.dtDataOut = myData.DataOut;
				if (this.dtDataOut.Rows.Count != 0)
				{
					myRow = this.dtDataOut.Rows[this.dtDataOut.Rows.Count - 1];
					this.lReportId = Convert.ToInt64(myRow[0].ToString());
				}
			}

			myData = null;
		}

		public void DeleteAvReports()
		{
			string sSQL = this.ReturnDeleteAvReportsSQL;
			csGlobal myGlobals = new csGlobal();
			PrilaNia.csData myData = new PrilaNia.csData();

			myData.ConnVistaDB = myGlobals.Conn;
			myData.SQL = sSQL;
			// The delete statement runs through the same UpdateDataVistaDB call that an update
			// uses.
			myData.UpdateDataVistaDB();

			if (myData.ErrorReturn != "")
			{
				this.ErrorReturn = myData.ErrorReturn;
			}

			myData = null;
		}
	}
} // End of Namespace
