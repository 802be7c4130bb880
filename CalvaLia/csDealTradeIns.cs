/*
 * Maps one tblDealTradeIns row, holding up to two trade-ins each with a stock number, allowance,
 * payoff and ACV, to properties. The Return*SQL properties build statements from the current field
 * values, and the four action methods run them through PrilaNia.csData on the csGlobal connection.
 * Select, Update and Delete are keyed by TradeInID; Insert omits the key and takes it from the
 * returned rows. Failures only set ErrorReturn, which nothing here clears, so callers check it
 * after each call.
 */
using System;
using System.Data;
using System.Globalization;

namespace CalvaLia
{
	public class csDealTradeIns
	{
		private string sErrorReturn = "";
		private DataTable dtDataOut;
		/// <summary>
		/// Key for the select, update and delete statements; InsertDealTradeIns overwrites it with
		/// the value read back.
		/// </summary>
		private long lTradeInID;
		private long lDealID;
		/// <summary>
		/// Fields come in two sets, suffix 1 and suffix 2, one per trade-in; each set is written to
		/// and read from the columns of the same name.
		/// </summary>
		private long lTrdStock1;
		private double dTrdAllowance1;
		private double dTrdPayOff1;
		private double dTrdACV1;
		private long lTrdStock2;
		private double dTrdAllowance2;
		private double dTrdPayOff2;
		private double dTrdACV2;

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
		public long TradeInID 
		{
			get { return lTradeInID; }
			set { lTradeInID = value; }
		}

		public long DealID 
		{
			get { return lDealID; }
			set { lDealID = value; }
		}

		public long TrdStock1 
		{
			get { return lTrdStock1; }
			set { lTrdStock1 = value; }
		}

		public double TrdAllowance1 
		{
			get { return dTrdAllowance1; }
			set { dTrdAllowance1 = value; }
		}

		public double TrdPayOff1 
		{
			get { return dTrdPayOff1; }
			set { dTrdPayOff1 = value; }
		}

		public double TrdACV1 
		{
			get { return dTrdACV1; }
			set { dTrdACV1 = value; }
		}

		public long TrdStock2 
		{
			get { return lTrdStock2; }
			set { lTrdStock2 = value; }
		}

		public double TrdAllowance2 
		{
			get { return dTrdAllowance2; }
			set { dTrdAllowance2 = value; }
		}

		public double TrdPayOff2 
		{
			get { return dTrdPayOff2; }
			set { dTrdPayOff2 = value; }
		}

		public double TrdACV2 
		{
			get { return dTrdACV2; }
			set { dTrdACV2 = value; }
		}

		/// <summary>
		/// With TradeInID 42 this yields "SELECT TradeInID ,DealID ... ,TrdACV2 FROM
		/// tblDealTradeIns WHERE TradeInID = 42"; the trailing space in each piece keeps the words
		/// apart.
		/// </summary>
		public string ReturnSelectDealTradeInsSQL
		{
			get
			{
				string sReturn = "";
				sReturn += "SELECT ";
				sReturn += "TradeInID " ;
				sReturn += ",DealID " ;
				sReturn += ",TrdStock1 " ;
				sReturn += ",TrdAllowance1 " ;
				sReturn += ",TrdPayOff1 " ;
				sReturn += ",TrdACV1 " ;
				sReturn += ",TrdStock2 " ;
				sReturn += ",TrdAllowance2 " ;
				sReturn += ",TrdPayOff2 " ;
				sReturn += ",TrdACV2 " ;

				sReturn += "FROM tblDealTradeIns " ;
				sReturn += "WHERE TradeInID = " + lTradeInID;

				return sReturn;
			}
		}

		/// <summary>
		/// Writes every column except the key, so a property never loaded or set is written back as
		/// its default 0.
		/// </summary>
		public string ReturnUpdateDealTradeInsSQL
		{
			get
			{
				string sReturn = "";
				sReturn += "Update ";
				sReturn += "tblDealTradeIns " ;
				sReturn += "Set ";

				sReturn +=  " DealID = " + lDealID;
				sReturn +=  ", TrdStock1 = " + lTrdStock1;
				// Doubles are turned into text with the invariant culture, so the SQL always
				// uses a decimal point whatever the running machine's number format.
				sReturn +=  ", TrdAllowance1 = " + dTrdAllowance1.ToString(CultureInfo.InvariantCulture);
				sReturn +=  ", TrdPayOff1 = " + dTrdPayOff1.ToString(CultureInfo.InvariantCulture);
				sReturn +=  ", TrdACV1 = " + dTrdACV1.ToString(CultureInfo.InvariantCulture);
				sReturn +=  ", TrdStock2 = " + lTrdStock2;
				sReturn +=  ", TrdAllowance2 = " + dTrdAllowance2.ToString(CultureInfo.InvariantCulture);
				sReturn +=  ", TrdPayOff2 = " + dTrdPayOff2.ToString(CultureInfo.InvariantCulture);
				sReturn +=  ", TrdACV2 = " + dTrdACV2.ToString(CultureInfo.InvariantCulture);

				sReturn += " WHERE TradeInID = " + lTradeInID;

				return sReturn;
			}
		}

		/// <summary>
		/// TradeInID is left out of the column list; the values below must stay in the same order
		/// as the columns above.
		/// </summary>
		public string ReturnInsertDealTradeInsSQL
		{
			get
			{
				string sReturn = "";
				sReturn += "Insert Into ";
				sReturn += "tblDealTradeIns " ;
				sReturn += "( ";
				sReturn += "DealID " ;
				sReturn += ",TrdStock1 " ;
				sReturn += ",TrdAllowance1 " ;
				sReturn += ",TrdPayOff1 " ;
				sReturn += ",TrdACV1 " ;
				sReturn += ",TrdStock2 " ;
				sReturn += ",TrdAllowance2 " ;
				sReturn += ",TrdPayOff2 " ;
				sReturn += ",TrdACV2 " ;

				sReturn += ")  ";
				sReturn += "Values ";
				sReturn += "( ";
				sReturn +=  lDealID;
				sReturn +=  ", " + lTrdStock1;
				sReturn +=  ", " + dTrdAllowance1.ToString(CultureInfo.InvariantCulture);
				sReturn +=  ", " + dTrdPayOff1.ToString(CultureInfo.InvariantCulture);
				sReturn +=  ", " + dTrdACV1.ToString(CultureInfo.InvariantCulture);
				sReturn +=  ", " + lTrdStock2;
				sReturn +=  ", " + dTrdAllowance2.ToString(CultureInfo.InvariantCulture);
				sReturn +=  ", " + dTrdPayOff2.ToString(CultureInfo.InvariantCulture);
				sReturn +=  ", " + dTrdACV2.ToString(CultureInfo.InvariantCulture);
				sReturn += ") ";

				return sReturn;
			}
		}

		/// <summary>
		/// Removes the rows whose TradeInID matches the current field.
		/// </summary>
		public string ReturnDeleteDealTradeInsSQL
		{
			get
			{
				string sReturn = "";
				sReturn += "Delete ";
				sReturn += "FROM tblDealTradeIns " ;
				sReturn += "WHERE TradeInID = " + lTradeInID;

				return sReturn;
			}
		}

		/// <summary>
		/// Reads by TradeInID and copies the first returned row into the properties through their
		/// setters.
		/// </summary>
		public void SelectDealTradeIns()
		{
			string sSQL = this.ReturnSelectDealTradeInsSQL;
			csGlobal gbl = new csGlobal();

			PrilaNia.csData data = new PrilaNia.csData();
			DataRow dataRow;

			data.ConnVistaDB = gbl.Conn;
			data.SQL = sSQL;
			data.FillDataTableVistaDB();

			// ErrorReturn from the data layer is copied to this object on a failed read, and the
			// properties do not change.
			if (data.ErrorReturn == "")
			{
				dtDataOut = data.DataOut;

				// No matching row leaves every property unchanged and sets no error.
				if (dtDataOut.Rows.Count > 0)
				{
					dataRow = dtDataOut.Rows[0];

					// A DBNull column turns into an empty string and is skipped, so that property
					// keeps its earlier value; other values are formatted and parsed back with the
					// current culture.
					if (dataRow["TradeInID"].ToString() != "")
						this.TradeInID = Convert.ToInt64(dataRow["TradeInID"].ToString());

					if (dataRow["DealID"].ToString() != "")
						this.DealID = Convert.ToInt64(dataRow["DealID"].ToString());

					if (dataRow["TrdStock1"].ToString() != "")
						this.TrdStock1 = Convert.ToInt64(dataRow["TrdStock1"].ToString());

					if (dataRow["TrdAllowance1"].ToString() != "")
						this.TrdAllowance1 = Convert.ToDouble(dataRow["TrdAllowance1"].ToString());

					if (dataRow["TrdPayOff1"].ToString() != "")
						this.TrdPayOff1 = Convert.ToDouble(dataRow["TrdPayOff1"].ToString());

					if (dataRow["TrdACV1"].ToString() != "")
						this.TrdACV1 = Convert.ToDouble(dataRow["TrdACV1"].ToString());

					if (dataRow["TrdStock2"].ToString() != "")
						this.TrdStock2 = Convert.ToInt64(dataRow["TrdStock2"].ToString());

					if (dataRow["TrdAllowance2"].ToString() != "")
						this.TrdAllowance2 = Convert.ToDouble(dataRow["TrdAllowance2"].ToString());

					if (dataRow["TrdPayOff2"].ToString() != "")
						this.TrdPayOff2 = Convert.ToDouble(dataRow["TrdPayOff2"].ToString());

					if (dataRow["TrdACV2"].ToString() != "")
						this.TrdACV2 = Convert.ToDouble(dataRow["TrdACV2"].ToString());
				}
			}
			else
				this.ErrorReturn = data.ErrorReturn;

			data = null;
		}

		public void UpdateDealTradeIns()
		{
			string sSQL = this.ReturnUpdateDealTradeInsSQL; 
			csGlobal gbl = new csGlobal();

			PrilaNia.csData data = new PrilaNia.csData();

			data.ConnVistaDB = gbl.Conn;
			data.SQL = sSQL;
			data.UpdateDataVistaDB();

			// Only a failure touches this object; a successful update changes nothing here.
			if (data.ErrorReturn != "")
				this.ErrorReturn = data.ErrorReturn;

			data = null;
		}

		public void InsertDealTradeIns()
		{
			string sSQL = this.ReturnInsertDealTradeInsSQL;
			csGlobal gbl = new csGlobal();

			PrilaNia.csData data = new PrilaNia.csData();
			DataRow dataRow;

			data.ConnVistaDB = gbl.Conn;
			data.SQL = sSQL;
			// After the insert, the first column of the last row in DataOut is taken as the new
			// TradeInID; no rows leaves the key as it was, and non-numeric text there makes
			// Convert.ToInt64 throw.
			data.InsertDataVistaDB();

			if (data.ErrorReturn != "")
			{
				this.ErrorReturn = data.ErrorReturn;
			}
			else
			{
				dtDataOut = data.DataOut;
				if (dtDataOut.Rows.Count > 0)
				{
					dataRow = dtDataOut.Rows[dtDataOut.Rows.Count-1];
					lTradeInID = Convert.ToInt64(dataRow[0].ToString());
				}

			}
			
			data = null;
			
		}

		public void DeleteDealTradeIns()
		{
			string sSQL = this.ReturnDeleteDealTradeInsSQL;
			csGlobal gbl = new csGlobal();

			PrilaNia.csData data = new PrilaNia.csData();

			data.ConnVistaDB = gbl.Conn;
			data.SQL = sSQL;
			// Delete runs through the same UpdateDataVistaDB call as the update.
			data.UpdateDataVistaDB();

			if (data.ErrorReturn != "")
				this.ErrorReturn = data.ErrorReturn;

			data = null;
		}
	}
}
