/*
 * Reads and writes late-fee rows in tblAcctLateFees for one account, using the instance's fields
 * both as query keys and as the values written. Each public method builds its SQL text from a
 * private property and hands it to a new PrilaNia.csData along with the connection from csGlobal.
 * It then copies either the result table into DataOut or the error text into ErrorReturn.
 * AcctLateFeeID keys the single-row select, update and delete, while AcctId keys the list and the
 * total. ErrorReturn is assigned only on failure, so a message from an earlier call stays until
 * the caller clears it.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using System.Globalization;

namespace CalvaLia
{
	public class csFees
	{
		/// <summary>
		/// Holds the last table returned by a select or insert, and is replaced only when that call
		/// succeeds.
		/// </summary>
		System.Data.DataTable dtDataOut;
		private string sErrorReturn = "";
		private long lAcctLateFeeID;
		private long lAcctId;
		/// <summary>
		/// Starts at the moment the object is created, so an insert without a DTApplied set records
		/// that time, and a select whose date column is empty keeps it.
		/// </summary>
		private DateTime dDTApplied = DateTime.Now;
		private double dFeeAmount;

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
		public long AcctLateFeeID
		{
			get	{return lAcctLateFeeID;} 
			set	{lAcctLateFeeID = value;}
		}
		public long AcctId
		{
			get	{return lAcctId;} 
			set	{lAcctId = value;}
		}
		public DateTime DTApplied
		{
			get	{return dDTApplied;} 
			set	{dDTApplied = value;}
		}
		public double FeeAmount
		{
			get	{return dFeeAmount;} 
			set	{dFeeAmount = value;}
		}

		/// <summary>
		/// Loads the row whose AcctLateFeeID matches into AcctId, DTApplied and FeeAmount, and
		/// leaves the whole result in DataOut. With no matching row, DataOut is still replaced but
		/// no field changes.
		/// </summary>
		public void SelectFees()
		{
			string strSQL = ReturnSelectSQL;

			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			System.Data.DataRow dr;

			oData.ConnVistaDB = oGlobal.Conn;

			oData.SQL = strSQL;
			oData.FillDataTableVistaDB();

			// A failed read is copied into ErrorReturn, and the values stay unchanged.
			if (oData.ErrorReturn == "")
			{
				dtDataOut = oData.DataOut;
				if (dtDataOut.Rows.Count != 0)
				{
					dr = dtDataOut.Rows[0];
						
					// ToString of a DBNull is empty, so this test skips NULL columns as well as
					// empty text, and the field keeps its earlier value instead of being zeroed.
					if (dr["AcctId"].ToString() != "")
					{lAcctId = Convert.ToInt64(dr["AcctId"].ToString());}
					// The date is turned into text and parsed back, both with the current culture,
					// so the round trip uses one format.
					if (dr["DTApplied"].ToString() != "")
					{dDTApplied = Convert.ToDateTime(dr["DTApplied"].ToString());}
					if (dr["FeeAmount"].ToString() != "")
					{dFeeAmount = Convert.ToDouble(dr["FeeAmount"].ToString());}
				}
			}
			else
			{
				ErrorReturn = oData.ErrorReturn;
			}

			oData = null;
		}

		/// <summary>
		/// Returns display-ready columns for every fee on AcctId in DataOut. Errors are
		/// reported in ErrorReturn.
		/// </summary>
		public void SelectAllFess()
		{
			string strSQL = ReturnSelectAllSQL;

			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();

			oData.ConnVistaDB = oGlobal.Conn;

			oData.SQL = strSQL;
			oData.FillDataTableVistaDB();

			if (oData.ErrorReturn == "")
			{
				// Only DataOut changes here, holding one row per fee, and the single-fee fields
				// are left as they were.
				dtDataOut = oData.DataOut;
			}
			else
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}

		/// <summary>
		/// Writes AcctId, DTApplied and FeeAmount over the row whose AcctLateFeeID matches. A key
		/// that matches no row changes nothing in the table.
		/// </summary>
		public void UpdateFee ()
		{           
			string strSQL = ReturnUpdateSQL;

			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			
			oData.ConnVistaDB = oGlobal.Conn;
			
			oData.SQL = strSQL;

			oData.UpdateDataVistaDB();
  
			if (oData.ErrorReturn != "")
			{
			    ErrorReturn = oData.ErrorReturn;
			}
			
			oData = null;
	        
		}

		/// <summary>
		/// Adds a row from AcctId, DTApplied and FeeAmount, then takes the new AcctLateFeeID from
		/// the first column of the last row in the returned table. If that table is empty,
		/// AcctLateFeeID keeps its earlier value, so a later UpdateFee or DeleteFee targets that
		/// older row.
		/// </summary>
		public void InserFee()
		{
			string strSQL = ReturnInsertSQL;

			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			System.Data.DataRow dr;

			oData.ConnVistaDB = oGlobal.Conn;
			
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
					// Convert.ToInt64 on empty or non-numeric text throws instead of setting
					// ErrorReturn.
					lAcctLateFeeID = Convert.ToInt64(dr[0].ToString());
				}
			}

			oData = null;
		}

		/// <summary>
		/// Removes the row whose AcctLateFeeID matches through the same update call UpdateFee uses,
		/// and the fields keep their values afterwards.
		/// </summary>
		public void DeleteFee()
		{
			string strSQL = ReturnDeleteSQL;

			csGlobal oGlobal = new csGlobal();
			PrilaNia.csData oData = new PrilaNia.csData();
			
			oData.ConnVistaDB = oGlobal.Conn;
			
			oData.SQL = strSQL;
			oData.UpdateDataVistaDB();

			if (oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}
			oData = null;
		}

		private string ReturnSelectSQL
		{
			get
			{
				string strSQL = "";
				strSQL += "SELECT ";
				strSQL += "AcctLateFeeID ";
				strSQL += ", AcctId ";
				strSQL += ", DTApplied ";
				strSQL += ", FeeAmount ";
				strSQL += "FROM tblAcctLateFees ";
				strSQL += "WHERE AcctLateFeeID = " + lAcctLateFeeID.ToString();
				return strSQL;
			}
		}

		/// <summary>
		/// The bracketed aliases become the column names in DataOut, so callers read Date Applied
		/// and Late Fee Amount, not DTApplied and FeeAmount.
		/// </summary>
		private string ReturnSelectAllSQL
		{
			get
			{
				string sSQL = "";
				sSQL += "SELECT ";
				sSQL += "AcctLateFeeID ";
				sSQL += ", DTApplied as [Date Applied]";
				sSQL += ", FeeAmount as [Late Fee Amount]";
				sSQL += "FROM tblAcctLateFees ";
				sSQL += "WHERE AcctId = " + lAcctId.ToString();
				return sSQL;
			}
		}

		/// <summary>
		/// For example, AcctId 7, FeeAmount 12.5 and AcctLateFeeID 42 give Set AcctID = 7,
		/// DTApplied = '…', FeeAmount = 12.5 Where AcctLateFeeID = 42.
		/// </summary>
		private string ReturnUpdateSQL
		{
			get
			{
				string sSQL = "";
				sSQL += "Update tblAcctLateFees ";
				sSQL += "Set ";
				sSQL += "AcctID = " + lAcctId;
				// The date is written in ISO form, whatever the current culture.
				sSQL += ", DTApplied = '" + dDTApplied.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
				// The double uses the invariant culture, so the decimal separator is always a point.
				sSQL += ", FeeAmount = " + dFeeAmount.ToString(CultureInfo.InvariantCulture)  ;
				sSQL += " Where AcctLateFeeID = " + lAcctLateFeeID;
				return sSQL;
			}
		}

		/// <summary>
		/// AcctLateFeeID is not in the column list, so this statement does not write it, and
		/// InserFee reads it back from the returned table.
		/// </summary>
		private string ReturnInsertSQL
		{
			get
			{
				string sSQL = "";
				sSQL += "Insert Into tblAcctLateFees ";
				sSQL += "(";
				sSQL += "AcctID ";
				sSQL += ", DTApplied";
				sSQL += ", FeeAmount";
				sSQL += ") Values (";
				sSQL += " " + lAcctId;
				sSQL += ", '" + dDTApplied.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
				sSQL += ", " + dFeeAmount.ToString(CultureInfo.InvariantCulture) ;
				sSQL += ")";
				return sSQL;
			}
		}

		private string ReturnDeleteSQL
		{
			get
			{
				string sSQL = "";
				sSQL += "Delete ";
				sSQL += "From tblAcctLateFees ";
				sSQL += "Where AcctLateFeeID = " + lAcctLateFeeID.ToString();
				return sSQL;
			}
		}

		/// <summary>
		/// Runs a new SUM query on every read of the property. SUM over no rows gives NULL, which
		/// reads back as empty text, so an account with no fees yields 0.
		/// </summary>
		public double GetFeesTotal
		{
			get
			{
				double dLateFeesTotal = 0;
				string strSQL = "Select Sum(FeeAmount) From tblAcctLateFees Where AcctID = " + lAcctId.ToString();
				csGlobal oGlobal = new csGlobal();
				PrilaNia.csData oData = new PrilaNia.csData();
				System.Data.DataRow dr;
				
				oData.ConnVistaDB = oGlobal.Conn;
				
				oData.SQL = strSQL;
				oData.FillDataTableVistaDB();

				// A failed query gives 0 and sets ErrorReturn.
				if (oData.ErrorReturn == "")
				{
					if (oData.DataOut.Rows.Count != 0)
					{
						dr = oData.DataOut.Rows[0];
						
						if (dr[0].ToString() != "")
						{dLateFeesTotal = Convert.ToDouble(dr[0].ToString());}
					}
				}
				else
				{
					ErrorReturn = oData.ErrorReturn;
				}

				return dLateFeesTotal;
			}
		}
	}
}
