/*
 * Reads and writes rows of tblAcctDefPayments for one account. The fields hold a single payment.
 * Each of Select, Update, Insert and Delete builds its SQL from those fields through a private
 * property, runs it on a new PrilaNia data helper over the csGlobal connection, and copies the
 * helper's error text into ErrorReturn. No method here clears ErrorReturn, so an earlier error is
 * still visible after later calls succeed. GetDefPayTotal sums DefAmount for the same AcctId.
 */
using System;
using System.Data;
using System.Data.OleDb;
using System.Globalization;
namespace CalvaLia {
	public class csDeferredPayments 	{
		#region "Private Data Members"
		private DataTable dtDataOut;
		private string sErrorReturn = "";
		private long lAcctDefPayID;
		private long lAcctId;
		/// <summary>
		/// A new instance takes the current local time as its applied date, so an insert that never
		/// sets DefDTApplied records the moment the object was created.
		/// </summary>
		private System.DateTime dDefDTApplied = System.DateTime.Now;
		private double dDefAmount;
		private string sDefStatus = "";
		private string sDefRefNumber = "";

		#endregion

		#region "Public Get & Set Methods"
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
		
		public long AcctDefPayID 
		{
			get 
			{
				return lAcctDefPayID;
			}
			set
			{
				lAcctDefPayID = value;
			}
		}
		
		public long AcctId 
		{
			get 
			{
				return lAcctId;
			}
			set
			{
				lAcctId = value;
			}
		}
		
		public System.DateTime DefDTApplied 
		{
			get 
			{
				return dDefDTApplied;
			}
			set
			{
				dDefDTApplied = value;
			}
		}
		
		public double DefAmount 
		{
			get 
			{
				return dDefAmount;
			}
			set
			{
				dDefAmount = value;
			}
		}
		
		public string DefStatus 
		{
			get 
			{
				return sDefStatus;
			}
			set
			{
				sDefStatus = value;
			}
		}
		
		public string DefRefNumber 
		{
			get 
			{
				return sDefRefNumber;
			}
			set
			{
				sDefRefNumber = value;
			}
		}
		
		#endregion

		#region "Public Methods"

		/// <summary>
		/// Loads by AcctDefPayID; empty columns keep the current field values, and select errors
		/// are copied to ErrorReturn.
		/// </summary>
		public void SelectDefPayment()
		{
			// The query filters on the current AcctDefPayID, so that field must be set before
			// calling.
			string sSQL = ReturnSelectSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			DataRow objRow = null;
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			oData.FillDataTableVistaDB();
			if(oData.ErrorReturn == "")
			{
				dtDataOut = oData.DataOut;
				// Only the first row is read. With no matching row, every field keeps its previous
				// value and DataOut is the empty table.
				if(dtDataOut.Rows.Count != 0)
				{
					objRow = dtDataOut.Rows[0];
					// Each value is converted through its text form. Text that does not convert
					// throws to the caller, because this method has no try block.
					if(objRow["AcctId"].ToString() != "")lAcctId = System.Convert.ToInt64(objRow["AcctId"].ToString());
					if(objRow["DefDTApplied"].ToString() != "")dDefDTApplied = System.Convert.ToDateTime(objRow["DefDTApplied"].ToString());
					if(objRow["DefAmount"].ToString() != "")dDefAmount = System.Convert.ToDouble(objRow["DefAmount"].ToString());
					if(objRow["DefStatus"].ToString() != "")sDefStatus = objRow["DefStatus"].ToString();
					if(objRow["DefRefNumber"].ToString() != "")sDefRefNumber = objRow["DefRefNumber"].ToString();
				}
			}
			else
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}
		public void SelectAllDefPayments()
		{
			// Fills DataOut with every payment of the current AcctId, using spaced column headings
			// such as [Pay Date]; the fields of this object are left unchanged.
			string sSQL = ReturnSelectAllSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			oData.FillDataTableVistaDB();
			if(oData.ErrorReturn == "")
			{
				dtDataOut = oData.DataOut;
			}
			else
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}
		public void UpdateDefPayment()
		{
			string sSQL = ReturnUpdateSQL;
			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			oData.ConnVistaDB = oGlobal.Conn;
			oData.SQL = sSQL;
			oData.UpdateDataVistaDB();
			if(oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}
			GC.WaitForPendingFinalizers();
			oData = null;
		}
		public void InserDefPayment()
		{
			// AcctDefPayID is not part of the insert, so it is read back afterwards from the
			// helper's DataOut.
			string sSQL = ReturnInsertSQL;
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
					// The id comes from the first column of the last row. If the table is empty,
					// AcctDefPayID keeps its old value.
					objRow = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
					lAcctDefPayID = System.Convert.ToInt64(objRow[0].ToString());
				}
			}
			oData = null;
		}
		public void DeleteDefPayment()
		{
			// The delete filters on AcctId, not AcctDefPayID, so it removes every deferred payment
			// of that account in one statement.
			string sSQL = ReturnDeleteSQL;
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

		#region "Return SQLs"
		private string ReturnSelectSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "SELECT ";
				sRetVal += "AcctDefPayID ";
				sRetVal += ", AcctId ";
				sRetVal += ", DefDTApplied ";
				sRetVal += ", DefAmount ";
				sRetVal += ", DefStatus ";
				sRetVal += ", DefRefNumber ";
				sRetVal += "FROM tblAcctDefPayments ";
				// The id is a long, so it is appended as plain digits with no quoting. An unset id
				// gives "WHERE AcctDefPayID = 0".
				sRetVal += "WHERE AcctDefPayID = " + lAcctDefPayID.ToString();
				return sRetVal;
			}
		}
		private string ReturnSelectAllSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "SELECT ";
				sRetVal += "AcctDefPayID ";
				sRetVal += ", AcctId ";
				sRetVal += ", DefDTApplied as [Pay Date] ";
				sRetVal += ", DefRefNumber as [Ref Number] ";
				sRetVal += ", DefAmount as [Amount Paid] ";
				sRetVal += ", DefStatus as [Status] ";
				sRetVal += "FROM tblAcctDefPayments ";
				sRetVal += "WHERE AcctId = " + lAcctId.ToString();
				return sRetVal;
			}
		}
		private string ReturnUpdateSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "Update tblAcctDefPayments ";
				sRetVal += "Set ";
				sRetVal += "AcctID = " + lAcctId;
				// The date is written as invariant yyyy-MM-dd HH:mm:ss text.
				sRetVal += ", DefDTApplied = '" + dDefDTApplied.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
				// The amount is put in with the invariant culture's number format.
				sRetVal += ", DefAmount = " + dDefAmount.ToString(CultureInfo.InvariantCulture);
				// Doubling quotes keeps text such as can't from ending the literal early. A null
				// status is written as ''.
				sRetVal += ", DefStatus = '" + (sDefStatus ?? "").Replace("'", "''") + "' ";
				sRetVal += ", DefRefNumber = '" + (sDefRefNumber ?? "").Replace("'", "''") + "' ";
				// The row is located by AcctDefPayID while AcctID is rewritten from the field, so
				// a changed AcctId moves this payment to that account.
				sRetVal += "Where AcctDefPayID = " + lAcctDefPayID;
				return sRetVal;
			}
		}
		private string ReturnInsertSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "Insert Into tblAcctDefPayments ";
				sRetVal += "(";
				sRetVal += "AcctID ";
				sRetVal += ", DefDTApplied ";
				sRetVal += ", DefAmount ";
				sRetVal += ", DefStatus ";
				sRetVal += ", DefRefNumber ";
				sRetVal += " ) Values ( ";
				sRetVal += " " + lAcctId;
				sRetVal += ", '" + dDefDTApplied.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
				// As in the update, 1234.5 is written as 1234.5 even when the current culture uses
				// a decimal comma, where it would otherwise print as 1234,5.
				sRetVal += ", " + dDefAmount.ToString(CultureInfo.InvariantCulture);
				sRetVal += ", '" + (sDefStatus ?? "").Replace("'", "''") + "' ";
				sRetVal += ", '" + (sDefRefNumber ?? "").Replace("'", "''") + "' )";
				return sRetVal;
			}
		}
		private string ReturnDeleteSQL
		{
			get
			{
				string sRetVal = "";
				sRetVal += "Delete ";
				sRetVal += "From tblAcctDefPayments ";
				sRetVal += "Where AcctId = " + lAcctId.ToString();
				return sRetVal;
			}
		}
		/// <summary>
		/// Runs a query on every read. Sum over no rows gives an empty value, which leaves the
		/// total at 0; errors also return 0 and set ErrorReturn.
		/// </summary>
		public double GetDefPayTotal
		{
			get
			{
				double dRetVal = 0;
				// The sum covers rows of every DefStatus for the account.
				string sSQL = "Select Sum(DefAmount) From tblAcctDefPayments Where AcctID = " + lAcctId.ToString();
				csGlobal oGlobal = new csGlobal();
				PrilaNia.csData oData = new PrilaNia.csData();
				DataRow objRow = null;
				oData.ConnVistaDB = oGlobal.Conn;
				oData.SQL = sSQL;
				oData.FillDataTableVistaDB();
				if(oData.ErrorReturn == "")
				{
					if(oData.DataOut.Rows.Count != 0)
					{
						objRow = oData.DataOut.Rows[0];
						// The sum arrives as a single cell and is parsed from text; for example,
						// rows of 250 and 99.95 return 349.95.
						if(objRow[0].ToString() != "")dRetVal = System.Convert.ToDouble(objRow[0].ToString());
					}
				}
				else
				{
					ErrorReturn = oData.ErrorReturn;
				}
				return dRetVal;
			}
		}
		#endregion
	}}
