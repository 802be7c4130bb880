/*
 * Keeps one loan account's column values in memory and moves them to and from tblAccounts and two
 * related tables through csData. Each method opens its own csGlobal connection and csData object,
 * runs SQL text built from the current property values, and reports failure by copying csData's
 * ErrorReturn instead of throwing. InsertAccount creates the row with only the account number,
 * captures the returned key into AcctID, then calls UpdateAccount to write every other column.
 * InsertAmortSchedule and InsertDeferredDown key their rows on that same AcctID, so they must run
 * after InsertAccount or after AcctID is set.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using System.Globalization;
using PrilaNia;

namespace CalvaLia
{
	/// <summary>
	/// Each private field backs one property and one tblAccounts column of the same name.
	/// ErrorReturn is only assigned on failure, so text from an earlier call stays until the caller
	/// overwrites it.
	/// </summary>
	public class csAccount
	{
		/// <summary>
		/// Holds the table returned by the last LoadAccount or InsertAccount call.
		/// </summary>
		private DataTable	dtDataOut;
		private string		sErrorReturn = "";
		/// <summary>
		/// Primary key used in the WHERE clause of the select and update, and as the foreign key
		/// for amortization and deferred-down rows.
		/// </summary>
		private long		sAcctID;
		private long		sDealID;
		private string		sAcctNumber = "";
		private long		sVehicleID;
		private long		sCustomerID;
		private long		sCoCustomerID;
		private int			sAcctStatus;
		private DateTime	sSalesDate = DateTime.Now;
		private double		sTotalAmtFinanced;
		private double		sTotalFinanceCharge;
		private double		sTotalofPayments;
		private double		sTDefeeredDown;
		private string		sLoanFreq = "";
		private double		sPaymentAmount;

		private int			sLoanTerm;
		private double		sLoanIntRate;
		private double		sLoanAddOnRate;

		public DataTable DataOut
		{
			get { return dtDataOut; }
			set { dtDataOut = value; }
		}
		public string ErrorReturn
		{
			get { return sErrorReturn; }
			set { sErrorReturn = value; }
		}
		public long AcctID
		{
			get { return sAcctID; }
			set { sAcctID = value; }
		}
		public long DealID
		{
			get { return sDealID; }
			set { sDealID = value; }
		}
		public string AcctNumber
		{
			get { return sAcctNumber; }
			set { sAcctNumber = value; }
		}
		public long VehicleID
		{
			get { return sVehicleID; }
			set { sVehicleID = value; }
		}
		public long CustomerID
		{
			get { return sCustomerID; }
			set { sCustomerID = value; }
		}
		public long CoCustomerID
		{
			get { return sCoCustomerID; }
			set { sCoCustomerID = value; }
		}
		public int AcctStatus
		{
			get { return sAcctStatus; }
			set { sAcctStatus = value; }
		}
		public DateTime SalesDate
		{
			get { return sSalesDate; }
			set { sSalesDate = value; }
		}
		public double TotalAmtFinanced
		{
			get { return sTotalAmtFinanced; }
			set { sTotalAmtFinanced = value; }
		}
		public double TotalFinanceCharge
		{
			get { return sTotalFinanceCharge; }
			set { sTotalFinanceCharge = value; }
		}
		public double TotalofPayments
		{
			get { return sTotalofPayments; }
			set { sTotalofPayments = value; }
		}
		public double TDefeeredDown
		{
			get { return sTDefeeredDown; }
			set { sTDefeeredDown = value; }
		}
		public double PaymentAmount
		{
			get { return sPaymentAmount; }
			set { sPaymentAmount = value; }
		}

		public string LoanFreq
		{
			get { return sLoanFreq; }
			set { sLoanFreq = value; }
		}
		public int LoanTerm
		{
			get { return sLoanTerm; }
			set { sLoanTerm = value; }
		}
		public double LoanIntRate
		{
			get { return sLoanIntRate; }
			set { sLoanIntRate = value; }
		}
		public double LoanAddOnRate
		{
			get { return sLoanAddOnRate; }
			set { sLoanAddOnRate = value; }
		}

		/// <summary>
		/// Requires AcctID to be set first, because ReturnAccontSelect filters on sAcctID.
		/// </summary>
		public void LoadAccount()
		{
            string sSelect = ReturnAccontSelect;
			csGlobal	gl = new csGlobal();
			csData		clsData = new csData();
			DataRow dr = null;

			clsData.ConnVistaDB = gl.Conn;
			clsData.SQL = sSelect;

			clsData.FillDataTableVistaDB();
			
			if(clsData.ErrorReturn == "")
			{
				dtDataOut = clsData.DataOut;
				// With no matching row, ErrorReturn gets a fixed message and every property keeps
				// its previous value.
				if(dtDataOut.Rows.Count > 0)
				{
					dr = dtDataOut.Rows[0];
					// Columns are read by name, so these names must match the select list in
					// ReturnAccontSelect. Each value goes through its string form before
					// conversion.
					AcctID = Convert.ToInt64(dr["AcctID"].ToString());
					DealID = Convert.ToInt64(dr["DealID"].ToString());
					AcctNumber = dr["AcctNumber"].ToString();
					VehicleID = Convert.ToInt64(dr["VehicleID"].ToString());
					CustomerID = Convert.ToInt64(dr["CustomerID"].ToString());
					CoCustomerID = Convert.ToInt64(dr["CoCustomerID"].ToString());
					AcctStatus = Convert.ToInt32(dr["AcctStatus"].ToString());
					SalesDate = Convert.ToDateTime(dr["SalesDate"].ToString());
					TotalAmtFinanced = Convert.ToDouble(dr["TotalAmtFinanced"].ToString());
					TotalFinanceCharge = Convert.ToDouble(dr["TotalFinanceCharge"].ToString());
					TotalofPayments = Convert.ToDouble(dr["TotalofPayments"].ToString());
					TDefeeredDown = Convert.ToDouble(dr["TDefeeredDown"].ToString());
					LoanFreq = dr["LoanFreq"].ToString();
					LoanTerm = Convert.ToInt32(dr["LoanTerm"].ToString());
					LoanIntRate = Convert.ToDouble(dr["LoanIntRate"].ToString());
					LoanAddOnRate = Convert.ToDouble(dr["LoanAddOnRate"].ToString());
					PaymentAmount = Convert.ToDouble(dr["PaymentAmount"].ToString());
				}
				else
				{
					ErrorReturn = "No Buyer Information Found";
				}
			}
			else
			{
				ErrorReturn = clsData.ErrorReturn;
			}
		}

		/// <summary>
		/// Writes every property except AcctID, which only selects the row to change.
		/// </summary>
		public void UpdateAccount()
		{
            string sSQL = ReturnAccountUpdate;
			csGlobal	gl = new csGlobal();
			csData		clsData = new csData();

			clsData.ConnVistaDB = gl.Conn;
			clsData.SQL = sSQL;

			clsData.UpdateDataVistaDB();
			
			if(clsData.ErrorReturn != "")
			{
				ErrorReturn = clsData.ErrorReturn;
			}
		}

		/// <summary>
		/// The insert itself stores only AcctNumber; the remaining values reach the row through the
		/// UpdateAccount call at the end.
		/// </summary>
		public void InsertAccount()
		{
            string sSQL = ReturnAccountInsert;
			csGlobal	gl = new csGlobal();
			csData		clsData = new csData();
			DataRow dr = null;

			clsData.ConnVistaDB = gl.Conn;
			clsData.SQL = sSQL;

			clsData.InsertDataVistaDB();

			if(clsData.ErrorReturn == "")
			{
				dtDataOut = clsData.DataOut;
				if(dtDataOut.Rows.Count > 0)
				{
					// The new key is read from column 0 of the last returned row. If no row comes
					// back, sAcctID keeps its earlier value and the update below targets that id.
					dr = dtDataOut.Rows[dtDataOut.Rows.Count-1];
					sAcctID = Convert.ToInt64(dr[0].ToString()); 
				}
			}
			else
			{
				ErrorReturn = clsData.ErrorReturn;
				// Returning here keeps UpdateAccount from running when the insert failed.
				return;
			}

			//Save rest of the values			
			UpdateAccount();
		}

		/// <summary>
		/// Writes one tblAcctAmort row per input row, each under the current sAcctID, using the
		/// input columns "Date Due", "Payment Number", "Payment Amount", "Principal" and
		/// "Interest".
		/// </summary>
		public void InsertAmortSchedule(DataTable dtAmort)
		{
			DataRow dr = null;
			int	loop = 0;
			string	sSQL = "";

			csGlobal	gl = new csGlobal();
			csData		clsData = new csData();

			for(loop = 0; loop < dtAmort.Rows.Count; loop++)
			{
				dr = dtAmort.Rows[loop];

				sSQL = "";
				sSQL += "INSERT INTO tblAcctAmort ( AcctID, DueDate, PmtNo, PaymentAmount, Principle, Interest ) ";
				sSQL += "Values (";
				sSQL += sAcctID+" ";
				// The due date is written as invariant yyyy-MM-dd HH:mm:ss text, so the current
				// culture cannot change its layout.
				sSQL += ", '"+Convert.ToDateTime(dr["Date Due"]).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture).Replace("'","''")+"' ";
				sSQL += ", "+Convert.ToInt64(dr["Payment Number"])+" ";
				sSQL += ", "+AmountLiteral(dr["Payment Amount"])+" ";
				sSQL += ", "+AmountLiteral(dr["Principal"])+" ";
				sSQL += ", "+AmountLiteral(dr["Interest"])+" ";
				sSQL += ")";

				clsData = new csData();
				clsData.ConnVistaDB = gl.Conn;
				clsData.SQL = sSQL;
				clsData.UpdateDataVistaDB();
				// A failed row does not stop the loop, so ErrorReturn ends up holding only the
				// last failure's message.
				if(clsData.ErrorReturn != "")
				{
					ErrorReturn = clsData.ErrorReturn;
				}
			}
			clsData = null;
		}

		/// <summary>
		/// Links existing deferred-down rows to lAcctDealID rather than to sAcctID. Column 0 of
		/// each input row must hold the DefferedDownID.
		/// </summary>
		public void UpdateDefferedDown(DataTable dtDefferedDeal, long lAcctDealID)
		{
			DataRow dr = null;
			int	loop = 0;
			string	sSQL = "";

			csGlobal	gl = new csGlobal();
			csData		clsData = new csData();

			for(loop = 0; loop < dtDefferedDeal.Rows.Count; loop++)
			{
				dr = dtDefferedDeal.Rows[loop];

				sSQL = "";
				sSQL += "Update tblDealDefferedDown Set AcctID = "+lAcctDealID+" Where DefferedDownID = "+Convert.ToInt64(dr[0]);

				clsData = new csData();
				clsData.ConnVistaDB = gl.Conn;
				clsData.SQL = sSQL;
				clsData.UpdateDataVistaDB();
				if(clsData.ErrorReturn != "")
				{
					ErrorReturn = clsData.ErrorReturn;
				}
			}
			clsData = null;
		}

		/// <summary>
		/// Adds one tblDealDefferedDown row per input row for the current sAcctID, and always sets
		/// its status to 'Open'.
		/// </summary>
		public void InsertDeferredDown(DataTable dtDeferred)
		{
			DataRow dr = null;
			int	loop = 0;
			string	sSQL = "";

			csGlobal	gl = new csGlobal();
			csData		clsData = new csData();

			for(loop = 0; loop < dtDeferred.Rows.Count; loop++)
			{
				dr = dtDeferred.Rows[loop];

				sSQL = "";
				sSQL += "INSERT INTO tblDealDefferedDown ( AcctID, DefInDays, DefDateDue, DefAmount, DefStatus ) ";
				sSQL += "Values (";
				sSQL += sAcctID+" ";
				// DefInDays is written as quoted text, whatever type the "Due In Days" column
				// holds.
				sSQL += ", '"+Convert.ToString(dr["Due In Days"]).Replace("'","''")+"' ";
				// The date pattern applies only when the cell holds a DateTime; a string cell is
				// inserted as it stands, with quotes doubled.
				sSQL += ", '"+string.Format(CultureInfo.InvariantCulture, "{0:yyyy-MM-dd HH:mm:ss}", dr["Date Due"]).Replace("'","''")+"' ";
				sSQL += ", "+AmountLiteral(dr["Deferred Amount"])+" ";
				sSQL += ", 'Open' ";
				sSQL += ")";

				clsData = new csData();
				clsData.ConnVistaDB = gl.Conn;
				clsData.SQL = sSQL;
				clsData.UpdateDataVistaDB();
				if(clsData.ErrorReturn != "")
				{
					ErrorReturn = clsData.ErrorReturn;
				}
			}
			clsData = null;
		}

		/// <summary>
		/// Turns a money cell into a culture-neutral SQL number. For "$1,234.50", the symbol and
		/// separator are removed to give "1234.50", which parses as decimal 1234.50 and is returned
		/// as "1234.50". Empty or non-numeric text makes decimal.Parse throw, and nothing here
		/// catches it.
		/// </summary>
		private static string AmountLiteral(object value)
		{
			string sText = Convert.ToString(value, CultureInfo.InvariantCulture).Replace("$","").Replace(",","");
			decimal dAmount = decimal.Parse(sText, NumberStyles.Number, CultureInfo.InvariantCulture);
			return dAmount.ToString(CultureInfo.InvariantCulture);
		}

		private string ReturnAccontSelect
		{
            get
            {
                string sSQL = "";

                sSQL = "SELECT ";
                sSQL += "AcctID ";
                sSQL += ", DealID ";
                sSQL += ", AcctNumber ";
				sSQL += ", VehicleID ";
				sSQL += ", CustomerID ";
				sSQL += ", CoCustomerID ";
				sSQL += ", AcctStatus ";
				sSQL += ", SalesDate ";
				sSQL += ", TotalAmtFinanced ";
				sSQL += ", TotalFinanceCharge ";
				sSQL += ", TotalofPayments ";
				sSQL += ", TDefeeredDown ";
				sSQL += ", LoanFreq ";
				sSQL += ", LoanTerm ";
				sSQL += ", LoanIntRate ";
				sSQL += ", LoanAddOnRate ";
				sSQL += ", PaymentAmount ";
				sSQL += "FROM tblAccounts ";
                // sAcctID is inserted unquoted as a long, so the account key is always numeric
                // text.
                sSQL += "Where AcctID = " + sAcctID + " ";

                return sSQL;
            }
        }

				private string ReturnAccountUpdate
				{
            get
            {
                string sSQL = "";
                
								sSQL += "UPDATE tblAccounts SET ";
				// Text values are quoted with single quotes doubled, and a null value becomes an
				// empty string.
				sSQL += "AcctNumber = '"+(AcctNumber ?? "").Replace("'","''")+"' ";
				sSQL += ", DealID = "+DealID+" ";
				// VehicleID and LoanTerm are written inside quotes even though they hold numbers.
				sSQL += ", VehicleID = '"+VehicleID+"' ";
				sSQL += ", CustomerID = "+CustomerID+" ";
				sSQL += ", CoCustomerID = "+CoCustomerID+" ";
				sSQL += ", AcctStatus = "+AcctStatus+" ";
				// The date is written as invariant yyyy-MM-dd HH:mm:ss text.
				sSQL += ", SalesDate = '"+SalesDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)+"' ";
				sSQL += ", LoanFreq = '"+(LoanFreq ?? "").Replace("'","''")+"' ";
				sSQL += ", LoanTerm = '"+LoanTerm+"' ";
				// Invariant formatting keeps the decimal point as '.'. Under a comma-decimal
				// culture, 12.5 would otherwise print as "12,5" and split the SET list.
				sSQL += ", LoanIntRate = "+LoanIntRate.ToString(CultureInfo.InvariantCulture)+" ";
				sSQL += ", LoanAddOnRate = "+LoanAddOnRate.ToString(CultureInfo.InvariantCulture)+" ";
				sSQL += ", TDefeeredDown = "+TDefeeredDown.ToString(CultureInfo.InvariantCulture)+" ";
				sSQL += ", TotalAmtFinanced = "+TotalAmtFinanced.ToString(CultureInfo.InvariantCulture)+" ";
				sSQL += ", TotalFinanceCharge = "+TotalFinanceCharge.ToString(CultureInfo.InvariantCulture)+" ";
				sSQL += ", PaymentAmount = "+PaymentAmount.ToString(CultureInfo.InvariantCulture)+" ";
				sSQL += ", TotalofPayments = "+TotalofPayments.ToString(CultureInfo.InvariantCulture)+" ";
                sSQL += "Where AcctID = " + AcctID + " ";

                return sSQL;
            }						
        }

		private string ReturnAccountInsert
        {
            get
            {
                string sSQL = "";

                // Only AcctNumber is supplied here; InsertAccount relies on csData to return the
                // generated key.
                sSQL += "INSERT INTO tblAccounts ( AcctNumber ) ";
                sSQL += "Values ";
                sSQL += "('" + (AcctNumber ?? "").Replace("'","''") + "') ";

                return sSQL;
            }
        }
	}
}
