/*
 * Holds one row of tblListWarrantyPlans in fields and reads, lists, inserts, updates and deletes
 * it through the PrilaNia data layer. Properties assemble SQL text from the field values. Each
 * public method passes one of those texts to a new csData object that uses the connection from a
 * new csGlobal. Query results go to DataOut and data-layer error text to ErrorReturn, and
 * SelectListWarrantyPlans also copies the first row into the fields. WarrantyPlanID picks the row
 * for the single select, the update and the delete, and InsertListWarrantyPlans sets it to the new
 * key.
 */
using System;
using PrilaNia;

namespace CalvaLia
{
	/*===========================================================
	 | Class Name: csListWarrantyPlans
	 |
	 |
	 |		Columns
	 |			WarrantyPlanID long auto automatic
	 |			WarrantyPlanBuyerGuide long  foreign
	 |			WarrantyPlanService string 1 144  
	 |			WarrantyPlanOptions long  foreign
	 |			WarrantyPlanLabor double 
	 |			WarrantyPlanParts double 
	 |			WarrantyPlanSystems string 1 144  
	 |			WarrantyPlanDuration string 1 144  
	 |			
	 *=========================================================*/
	public class csListWarrantyPlans 
	{
		/// <summary>
		/// Holds the table from the last successful select or insert; a failed call leaves it as it
		/// was.
		/// </summary>
		private System.Data.DataTable dtDataOut;

		/// <summary>
		/// Holds the data layer's error text from a failed call.
		/// </summary>
		private string sErrorReturn = "";

		//columns 
		private long lWarrantyPlanID = 0;
		/// <summary>
		/// The buyer guide and options fields are numeric values written into the SQL without
		/// quotes, and both start at 0.
		/// </summary>
		private long lWarrantyPlanBuyerGuide = 0;
		private string sWarrantyPlanService = "";
		private long lWarrantyPlanOptions = 0;
		private double dWarrantyPlanLabor = 0.0;
		private double dWarrantyPlanParts = 0.0;
		private string sWarrantyPlanSystems = "";
		private string sWarrantyPlanDuration = "";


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
		/// Used in the WHERE clause of the single select, the update and the delete; a fresh object
		/// uses 0.
		/// </summary>
		public long WarrantyPlanID
		{
			get {return lWarrantyPlanID;}		
			set {lWarrantyPlanID = value;}
		}
		
		public long WarrantyPlanBuyerGuide
		{
			get {return lWarrantyPlanBuyerGuide;}		
			set {lWarrantyPlanBuyerGuide = value;}
		}
		
		public string WarrantyPlanService
		{
			get {return sWarrantyPlanService;}		
			set {sWarrantyPlanService = value;}
		}
		
		public long WarrantyPlanOptions
		{
			get {return lWarrantyPlanOptions;}		
			set {lWarrantyPlanOptions = value;}
		}
		
		public double WarrantyPlanLabor
		{
			get {return dWarrantyPlanLabor;}		
			set {dWarrantyPlanLabor = value;}
		}
		
		public double WarrantyPlanParts
		{
			get {return dWarrantyPlanParts;}		
			set {dWarrantyPlanParts = value;}
		}
		
		public string WarrantyPlanSystems
		{
			get {return sWarrantyPlanSystems;}		
			set {sWarrantyPlanSystems = value;}
		}
		
		public string WarrantyPlanDuration
		{
			get {return sWarrantyPlanDuration;}		
			set {sWarrantyPlanDuration = value;}
		}
		

		public string ReturnSelectListWarrantyPlansSQL
		{
			get
			{

				string sSelectSQL = "";
				
				sSelectSQL += "SELECT ";
				sSelectSQL += "WarrantyPlanID ";
				sSelectSQL += ",WarrantyPlanBuyerGuide ";
				sSelectSQL += ",WarrantyPlanService ";
				sSelectSQL += ",WarrantyPlanOptions ";
				sSelectSQL += ",WarrantyPlanLabor ";
				sSelectSQL += ",WarrantyPlanParts ";
				sSelectSQL += ",WarrantyPlanSystems ";
				sSelectSQL += ",WarrantyPlanDuration ";
				sSelectSQL += "FROM tblListWarrantyPlans ";
				// The key is appended as a bare number, so WarrantyPlanID 7 ends the text with
				// "WHERE WarrantyPlanID = 7".
				sSelectSQL += "WHERE WarrantyPlanID = " + lWarrantyPlanID;
				return sSelectSQL;


			}
		}
		/// <summary>
		/// Uses the same column list as the single select but has no WHERE clause, so every row of
		/// the table comes back.
		/// </summary>
		public string ReturnSelectALLListWarrantyPlansSQL
		{
			get
			{

				string sSelectSQL = "";
				
				sSelectSQL += "SELECT ";
				sSelectSQL += "WarrantyPlanID ";
				sSelectSQL += ",WarrantyPlanBuyerGuide ";
				sSelectSQL += ",WarrantyPlanService ";
				sSelectSQL += ",WarrantyPlanOptions ";
				sSelectSQL += ",WarrantyPlanLabor ";
				sSelectSQL += ",WarrantyPlanParts ";
				sSelectSQL += ",WarrantyPlanSystems ";
				sSelectSQL += ",WarrantyPlanDuration ";
				sSelectSQL += "FROM tblListWarrantyPlans ";
				return sSelectSQL;
			}
		}

		public string ReturnUpdateListWarrantyPlansSQL
		{
			get
			{
				string sUpdateSQL = "";
				sUpdateSQL += "Update ";
				sUpdateSQL += "tblListWarrantyPlans ";
				sUpdateSQL += "Set ";
				// Numeric fields are written unquoted. Text fields are quoted after EscapeSql
				// doubles any embedded quote, so a service named Tire's Plus is written as
				// 'Tire''s Plus'.
				sUpdateSQL += "WarrantyPlanBuyerGuide = " + lWarrantyPlanBuyerGuide;
				sUpdateSQL += ", WarrantyPlanService = '" + EscapeSql(sWarrantyPlanService) + "'";
				sUpdateSQL += ", WarrantyPlanOptions = " + lWarrantyPlanOptions;
				// Doubles are turned into text using the invariant culture, so 12.5 is always
				// written as "12.5" whatever the machine's decimal separator.
				sUpdateSQL += ", WarrantyPlanLabor = " + dWarrantyPlanLabor.ToString(System.Globalization.CultureInfo.InvariantCulture);
				sUpdateSQL += ", WarrantyPlanParts = " + dWarrantyPlanParts.ToString(System.Globalization.CultureInfo.InvariantCulture);
				sUpdateSQL += ", WarrantyPlanSystems = '" + EscapeSql(sWarrantyPlanSystems) + "'";
				sUpdateSQL += ", WarrantyPlanDuration = '" + EscapeSql(sWarrantyPlanDuration) + "'";
				sUpdateSQL += " WHERE WarrantyPlanID = " + lWarrantyPlanID;
				return sUpdateSQL;
			}
		}
		
		public string ReturnInsertListWarrantyPlansSQL
		{
			get
			{
				string sInsertSQL = "";
				sInsertSQL += "Insert Into ";
				sInsertSQL += "tblListWarrantyPlans ";
				sInsertSQL += "( ";
				// WarrantyPlanID is omitted because the table assigns it, and the values below
				// must follow the same seven-column order.
				sInsertSQL += "WarrantyPlanBuyerGuide ";
				sInsertSQL += ",WarrantyPlanService ";
				sInsertSQL += ",WarrantyPlanOptions ";
				sInsertSQL += ",WarrantyPlanLabor ";
				sInsertSQL += ",WarrantyPlanParts ";
				sInsertSQL += ",WarrantyPlanSystems ";
				sInsertSQL += ",WarrantyPlanDuration ";
				sInsertSQL += ")  ";
				sInsertSQL += "Values ";
				sInsertSQL += "( ";
				sInsertSQL += "" + lWarrantyPlanBuyerGuide;
				sInsertSQL += ", '" + EscapeSql(sWarrantyPlanService) + "' ";
				sInsertSQL += ", " + lWarrantyPlanOptions;
				// As in the update, the two doubles use invariant formatting, so 0.5 is written as
				// 0.5 on every machine and no comma separator can be mistaken for the comma
				// between values.
				sInsertSQL += ", " + dWarrantyPlanLabor.ToString(System.Globalization.CultureInfo.InvariantCulture);
				sInsertSQL += ", " + dWarrantyPlanParts.ToString(System.Globalization.CultureInfo.InvariantCulture);
				sInsertSQL += ", '" + EscapeSql(sWarrantyPlanSystems) + "' ";
				sInsertSQL += ", '" + EscapeSql(sWarrantyPlanDuration) + "' ";
				sInsertSQL += ") ";
				return sInsertSQL;
			}
		}
		
		public string ReturnDeleteListWarrantyPlansSQL
		{
			get
			{
				string sDeleteSQL = "";
				sDeleteSQL += "Delete ";
				sDeleteSQL += "FROM tblListWarrantyPlans ";
				sDeleteSQL += "WHERE WarrantyPlanID = " + lWarrantyPlanID;
				return sDeleteSQL;;
			}
		}

		/// <summary>
		/// Returns the value with each single quote doubled, or null for null. Concatenating a null
		/// adds nothing, so a null text field is written as ''.
		/// </summary>
		private static string EscapeSql(string sValue)
		{
			return sValue == null ? sValue : sValue.Replace("'", "''");
		}

		public void SelectListWarrantyPlans( ) 
		{
			string lsSQL = this.ReturnSelectListWarrantyPlansSQL;
			csGlobal myGlobals = new csGlobal();
			PrilaNia.csData myData = new PrilaNia.csData();   
			System.Data.DataRow myRow = null;

			myData.ConnVistaDB = myGlobals.Conn;
			myData.SQL = lsSQL;
			myData.FillDataTableVistaDB();
			
			if (myData.ErrorReturn == "")
			{
				this.dtDataOut = myData.DataOut;
				// With no matching row, DataOut holds the empty table and all fields keep their
				// earlier values.
				if (this.dtDataOut.Rows.Count != 0)
				{
					myRow = this.dtDataOut.Rows[0];   

					// A column holding a database null gives an empty string from ToString and is
					// skipped, which leaves the field's earlier value.
					if (myRow["WarrantyPlanID"].ToString() != "")
					{
						this.WarrantyPlanID = System.Convert.ToInt64(myRow["WarrantyPlanID"].ToString());
					}
					//*********************************************************
					if (myRow["WarrantyPlanBuyerGuide"].ToString() != "")
					{
						this.WarrantyPlanBuyerGuide = System.Convert.ToInt64(myRow["WarrantyPlanBuyerGuide"].ToString());
					}
					//*********************************************************
					if (myRow["WarrantyPlanService"].ToString() != "")
					{
						this.WarrantyPlanService = myRow["WarrantyPlanService"].ToString();
					}
					//*********************************************************
					if (myRow["WarrantyPlanOptions"].ToString() != "")
					{
						this.WarrantyPlanOptions = System.Convert.ToInt64(myRow["WarrantyPlanOptions"].ToString());
					}
					//*********************************************************
					if (myRow["WarrantyPlanLabor"].ToString() != "")
					{
						this.WarrantyPlanLabor = System.Convert.ToDouble(myRow["WarrantyPlanLabor"].ToString());
					}
					//*********************************************************
					if (myRow["WarrantyPlanParts"].ToString() != "")
					{
						this.WarrantyPlanParts = System.Convert.ToDouble(myRow["WarrantyPlanParts"].ToString());
					}
					//*********************************************************
					if (myRow["WarrantyPlanSystems"].ToString() != "")
					{
						this.WarrantyPlanSystems = myRow["WarrantyPlanSystems"].ToString();
					}
					//*********************************************************
					if (myRow["WarrantyPlanDuration"].ToString() != "")
					{
						this.WarrantyPlanDuration = myRow["WarrantyPlanDuration"].ToString();
					}

				}
			}
			else
			{
				this.ErrorReturn = myData.ErrorReturn;
			}
			
			myData = null;
		}
		/// <summary>
		/// Like the single select, this method copies the data layer's error into ErrorReturn
		/// when the fill fails.
		/// </summary>
		public void SelectALLListWarrantyPlans( ) 
		{
			string lsSQL = this.ReturnSelectALLListWarrantyPlansSQL;
			csGlobal myGlobals = new csGlobal();
			PrilaNia.csData myData = new PrilaNia.csData();   

			myData.ConnVistaDB = myGlobals.Conn;
			myData.SQL = lsSQL;
			myData.FillDataTableVistaDB();
			
			if (myData.ErrorReturn == "")
			{
				// On success DataOut holds every plan row, and the fields of this object are not
				// changed.
				this.dtDataOut = myData.DataOut;
			}
			else
			{
				this.sErrorReturn = myData.ErrorReturn;
			}	
			myData = null;
		}
		public void UpdateListWarrantyPlans()
		{
			string lsSQL = this.ReturnUpdateListWarrantyPlansSQL;
			csGlobal myGlobals = new csGlobal();
			PrilaNia.csData myData = new PrilaNia.csData();

			myData.ConnVistaDB = myGlobals.Conn;
			myData.SQL = lsSQL;
			myData.UpdateDataVistaDB();

			// Only a failure writes ErrorReturn, so error text from an earlier call stays after a
			// successful update.
			if (myData.ErrorReturn != "")
			{
				this.ErrorReturn = myData.ErrorReturn;
			}

			myData = null;
		}

		public void InsertListWarrantyPlans()
		{
			string lsSQL = this.ReturnInsertListWarrantyPlansSQL;
			csGlobal myGlobals = new csGlobal();
			PrilaNia.csData myData = new PrilaNia.csData();
			System.Data.DataRow myRow = null;

			myData.ConnVistaDB = myGlobals.Conn;
			myData.SQL = lsSQL;
			myData.InsertDataVistaDB();

			if (myData.ErrorReturn != "")
			{
				this.ErrorReturn = myData.ErrorReturn;
			}
			else
			{
				this.dtDataOut = myData.DataOut;
				if (this.dtDataOut.Rows.Count != 0)
				{
					// After a successful insert, the first column of the last returned row is
					// taken as the new key, so this object now addresses the inserted row. With no
					// rows the key is unchanged.
					myRow = this.dtDataOut.Rows[this.dtDataOut.Rows.Count - 1];
					this.lWarrantyPlanID = Convert.ToInt64(myRow[0].ToString());

				}

			}

			myData = null;
		}

		public void DeleteListWarrantyPlans()
		{
			string lsSQL = this.ReturnDeleteListWarrantyPlansSQL;
			csGlobal myGlobals = new csGlobal();
			PrilaNia.csData myData = new PrilaNia.csData();

			myData.ConnVistaDB = myGlobals.Conn;
			myData.SQL = lsSQL;
			// The delete runs through UpdateDataVistaDB, the same call an update uses.
			myData.UpdateDataVistaDB();

			if (myData.ErrorReturn != "")
			{
				this.ErrorReturn = myData.ErrorReturn;
			}
			else
			{
				// In this branch the data layer's text is empty, so a successful delete clears any
				// error left from an earlier call, unlike the other methods in this class.
				this.sErrorReturn = myData.ErrorReturn;
			}
			myData = null;
		}
	}
} // End of Namespace
