/*
 * Works on tblAcctPayments for one account and one payment: fields hold a single payment's
 * columns, per-account sums, last and next payment dates, and the interest and amount still owed,
 * each group filled by its own Load method. The loaders, insert and update build SQL from private
 * string properties, run it through a new PrilaNia.csData on csGlobal.Conn, and copy results into
 * fields read through getters. AcctID must be set before any account-level load, and PaymentID
 * before LoadPaymentInfo or UpdatePayment. ErrorReturn is written only on failure or an empty
 * lookup, so it holds the last problem seen.
 */
using System;
using System.Data;
using System.Globalization;

namespace CalvaLia
{
	public class csPayments
	{
		//Error
		string sErrorReturn = "";
		//OutDataTable
		DataTable dtPayments;
		/// <summary>
		/// AcctID has only a setter, so this value is read by the SQL builders; LoadPaymentInfo
		/// also overwrites it from the loaded row.
		/// </summary>
		long lAcctID;
		//Variables
		long lPaymentID;
		public long AcctID
		{
			set { lAcctID = value; }
		}
		public long PaymentID
		{
			get { return lPaymentID; }
			set { lPaymentID = value; }
		}
		int iUserRecNum;
		public int UserRecNum
		{
			get { return iUserRecNum; }
			set { iUserRecNum = value; }
		}
		/// <summary>
		/// Starts at today at 00:00, and ResetVariables restores that value.
		/// </summary>
		DateTime dDatePaid = System.DateTime.Today;
		public DateTime DatePaid
		{
			get { return dDatePaid; }
			set { dDatePaid = value; }
		}
		string sReceiptNo = "";
		public string ReceiptNo
		{
			get { return sReceiptNo; }
			set { sReceiptNo = value; }
		}
		string sCheckNo = "";
		public string CheckNo
		{
			get { return sCheckNo; }
			set { sCheckNo = value; }
		}
		string sMethod = "";
		public string Method
		{
			get { return sMethod; }
			set { sMethod = value; }
		}
		string sPmtStatus = "";
		public string PmtStatus
		{
			get { return sPmtStatus; }
			set { sPmtStatus = value; }
		}
		double dAmtPaid;//Variable
		public double AmtPaid
		{
			get { return dAmtPaid; }
			set { dAmtPaid = value; }
		}

		/// <summary>
		/// The T-prefixed fields are account totals filled only by LoadPaymentTotals; the
		/// unprefixed ones describe the single payment loaded or about to be saved.
		/// </summary>
		double dTAmtPaid;//Variable, sum
		public double TAmtPaid
		{
			get { return dTAmtPaid; }
			set { dTAmtPaid = value; }
		}
		double dPrincipalPaid;//Variable
		public double PrincipalPaid
		{
			get { return dPrincipalPaid; }
			set { dPrincipalPaid = value; }
		}
		double dTPrincipalPaid;//Variable, sum
		public double TPrincipalPaid
		{
			get { return dTPrincipalPaid; }
			set { dTPrincipalPaid = value; }
		}
		double dInterestPaid;//Variable
		public double InterestPaid
		{
			get { return dInterestPaid; }
			set { dInterestPaid = value; }
		}
		double dTInterestPaid;//Variable, sum
		public double TInterestPaid
		{
			get { return dTInterestPaid; }
			set { dTInterestPaid = value; }
		}
		double dLateFeePaid;//Variable
		public double LateFeePaid
		{
			get { return dLateFeePaid; }
			set { dLateFeePaid = value; }
		}
		double dTLateFeePaid;//Variable, sum
		public double TLateFeePaid
		{
			get { return dTLateFeePaid; }
			set { dTLateFeePaid = value; }
		}
		double dAdjFeePaid;//Variable
		public double AdjFeePaid
		{
			get { return dAdjFeePaid; }
			set { dAdjFeePaid = value; }
		}
		double dTAdjFeePaid;//Variable, sum
		public double TAdjFeePaid
		{
			get { return dTAdjFeePaid; }
			set { dTAdjFeePaid = value; }
		}

		/// <summary>
		/// These defaults, now and zero, remain until LoadLastPaymentInfo finds a dated OK payment,
		/// and ResetVariables does not restore them.
		/// </summary>
		DateTime sLastPaymentDate = System.DateTime.Now;//Variable
		double sLastPaymentAmount;//Variable
		public double LastPaymentAmount
		{
			get { return sLastPaymentAmount; }
		}
		public DateTime LastPaymentDate
		{
			get { return sLastPaymentDate; }
		}

		/// <summary>
		/// Set only by LoadIntAndPastDueOwed, as amounts scheduled minus amounts paid; it goes
		/// negative when more has been paid than is due.
		/// </summary>
		double sInterestDue;//Variable
		public double InterestDue
		{
			get {return sInterestDue;}
		}

		double sAmtPastDue;//Variable
		public double AmtPastDue
		{
			get { return sAmtPastDue; }
		}

		/// <summary>
		/// LoadNextPayment replaces this with the next due date, or with today at midnight when
		/// none is found.
		/// </summary>
		DateTime sNextPayment = System.DateTime.Now;//Variable
		public DateTime NextPayment
		{
			get {return sNextPayment;}
		}

		//OutDataTable
		public DataTable AllPayments
		{
			get { return dtPayments; }
		}
		//StatusReturn
		public string ErrorReturn
		{
			get { return sErrorReturn; }
			set {sErrorReturn = value;}
		}

		//SQL Statements
		string ReturnSelectAll
		{
			get
			{
				string sSQL="";
				sSQL+="SELECT ";
				sSQL+="PaymentID ";
				sSQL+=", AcctID ";
				// Columns are aliased to display headings, so code reading AllPayments must use
				// names such as [Amt Paid], not the table's column names.
				sSQL+=", UserRecNum as [Payment No]";
				sSQL+=", ReceiptNo as [Receipt] ";
				sSQL+=", DatePaid as [Date Paid]";
				sSQL+=", AmtPaid as [Amt Paid]";
				sSQL+=", PmtStatus as [Status]";
				sSQL+=", PrincipalPaid as [Prin Paid]";
				sSQL+=", InterestPaid as [Int Paid]";
				sSQL+=", LateFeePaid as [Fees Paid]";
				sSQL+=", AdjFeePaid as [Adj Paid]";
				sSQL+=", isExportedToQB ";
				sSQL+=", ExportedToQBOn ";
				sSQL+=", CreatedOn ";
				sSQL+=", AppVersion ";
				sSQL+="FROM tblAcctPayments ";
				sSQL+="Where AcctID = " + lAcctID + " ";
				return sSQL;
			}
		}
		string ReturnSelectPayment
		{
			get
			{
				string sSQL="";
				sSQL+="SELECT ";
				sSQL+="PaymentID ";
				sSQL+=", AcctID ";
				sSQL+=", UserRecNum ";
				sSQL+=", DatePaid ";
				sSQL+=", ReceiptNo ";
				sSQL+=", CheckNo ";
				sSQL+=", Method ";
				sSQL+=", PmtStatus ";
				sSQL+=", AmtPaid ";
				sSQL+=", PrincipalPaid ";
				sSQL+=", InterestPaid ";
				sSQL+=", LateFeePaid ";
				sSQL+=", AdjFeePaid ";
				sSQL+=", isExportedToQB ";
				sSQL+=", ExportedToQBOn ";
				sSQL+=", CreatedOn ";
				sSQL+=", AppVersion ";
				sSQL+="FROM tblAcctPayments ";
				// Unlike ReturnSelectAll this keeps the raw column names, which LoadPaymentInfo
				// reads by name.
				sSQL+="Where PaymentID = " + lPaymentID + " ";
				return sSQL;
			}
		}
		string ReturnInsertPayment
		{
			get
			{
				string sSQL="";
				sSQL+="INSERT INTO tblAcctPayments ";
				sSQL+="( ";
				sSQL+="AcctID ";
				sSQL+=", UserRecNum ";
				sSQL+=", DatePaid ";
				sSQL+=", ReceiptNo ";
				sSQL+=", CheckNo ";
				sSQL+=", Method ";
				sSQL+=", PmtStatus ";
				sSQL+=", AmtPaid ";
				sSQL+=", PrincipalPaid ";
				sSQL+=", InterestPaid ";
				sSQL+=", LateFeePaid ";
				sSQL+=", AdjFeePaid ";
				sSQL+=") ";
				sSQL+="Values ";
				sSQL+="( ";
				sSQL+= lAcctID.ToString() + " ";
				sSQL+= ", " + iUserRecNum.ToString() + " ";
				// The date is written as invariant yyyy-MM-dd HH:mm:ss text.
				sSQL+= ", '" + dDatePaid.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
				// Replace is called directly here, so ReceiptNo, CheckNo and Method must not be
				// null, or building the SQL throws NullReferenceException.
				sSQL+= ", '" + sReceiptNo.Replace("'", "''") + "' ";
				sSQL+= ", '" + sCheckNo.Replace("'", "''") + "' ";
				sSQL+= ", '" + sMethod.Replace("'", "''") + "' ";
				// New payments are always stored with status 'OK', whatever PmtStatus holds;
				// ReturnLastPaymentInfo counts only such rows.
				sSQL+= ", 'OK' ";
				sSQL+= ", " + dAmtPaid.ToString(CultureInfo.InvariantCulture) + " ";
				sSQL+= ", " + dPrincipalPaid.ToString(CultureInfo.InvariantCulture) + " ";
				sSQL+= ", " + dInterestPaid.ToString(CultureInfo.InvariantCulture) + " ";
				sSQL+= ", " + dLateFeePaid.ToString(CultureInfo.InvariantCulture) + " ";
				sSQL+= ", " + dAdjFeePaid.ToString(CultureInfo.InvariantCulture) + " ";
				sSQL+=") ";
				return sSQL;
			}
		}
		string ReturnUpdatePayment
		{
			get
			{
				string sSQL="";
				sSQL+="Update tblAcctPayments ";
				sSQL+="Set ";
				// Every column is rewritten from the fields, so any field not loaded first, for
				// example by LoadPaymentInfo, overwrites the stored value with its default,
				// including AcctID as 0.
				sSQL+= "AcctID = " + lAcctID.ToString() + " ";
				sSQL+= ", UserRecNum = " + iUserRecNum.ToString() + " ";
				sSQL+= ", DatePaid = '" + dDatePaid.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
				sSQL+= ", ReceiptNo = '" + sReceiptNo.Replace("'", "''") + "' ";
				sSQL+= ", CheckNo = '" + sCheckNo.Replace("'", "''") + "' ";
				sSQL+= ", Method = '" + sMethod.Replace("'", "''") + "' ";
				// Unlike the insert, the update writes PmtStatus from the field, and a null value
				// there would throw in Replace.
				sSQL+= ", PmtStatus = '" + sPmtStatus.Replace("'", "''") + "' ";
				sSQL+= ", AmtPaid = " + dAmtPaid.ToString(CultureInfo.InvariantCulture) + " ";
				sSQL+= ", PrincipalPaid = " + dPrincipalPaid.ToString(CultureInfo.InvariantCulture) + " ";
				sSQL+= ", InterestPaid = " + dInterestPaid.ToString(CultureInfo.InvariantCulture) + " ";
				sSQL+= ", LateFeePaid = " + dLateFeePaid.ToString(CultureInfo.InvariantCulture) + " ";
				sSQL+= ", AdjFeePaid = " + dAdjFeePaid.ToString(CultureInfo.InvariantCulture) + " ";
				//where
				sSQL+="Where PaymentID = " + lPaymentID + " ";
				return sSQL;
			}
		}
		string ReturnDeletePayment
		{
			get
			{
				return "";
			}
		}

		string ReturnSelectTotals
		{
			get
			{
				string sSQL="";
				sSQL+="SELECT ";
				// Sum over no matching rows yields NULL rather than zero, which LoadPaymentTotals
				// sees as empty text.
				sSQL+="Sum(AmtPaid) as TAmtPaid ";
				sSQL+=", Sum(PrincipalPaid) as TPrincipalPaid ";
				sSQL+=", Sum(InterestPaid) as TInterestPaid ";
				sSQL+=", Sum(LateFeePaid) as TLateFeePaid ";
				sSQL+=", Sum(AdjFeePaid) as TAdjFeePaid ";
				sSQL+="FROM tblAcctPayments ";
				sSQL+="Where AcctID = " + lAcctID + " ";
				return sSQL;
			}
		}

		string ReturnLastPaymentInfo
		{
			get
			{
				string sSQL="";
				sSQL+="SELECT ";
				sSQL+="Max(DatePaid) as LastPmtDate ";
				sSQL+=", Last(AmtPaid) as LastPmtAmt ";
				sSQL+="FROM tblAcctPayments ";
				// Only payments with status 'OK' count toward the last payment date and amount.
				sSQL+="Where AcctID = " + lAcctID + " and PmtStatus = 'OK'";
				return sSQL;
			}
		}

		string ReturnNextPayment
		{
			get
			{
				string sSQL="";
				// Builds the first day of this month as M/01/YYYY and relies on Convert.ToDateTime
				// parsing it month-first. For example, on 14 March the range runs from 3/14 to
				// 4/30, covering the rest of this month and the next.
				string sStart = System.DateTime.Now.Month.ToString() + "/01/" + System.DateTime.Now.Year.ToString();
				string sToday = System.DateTime.Today.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture);
				System.DateTime d1 = Convert.ToDateTime(sStart);
				// AddMonths carries the year, so starting from the first of month 12 the range
				// ends on the last day of month 1 of the next year.
				System.DateTime d2 = d1.AddMonths(2);
				System.DateTime d3 = d2.AddDays(-1);
				string sEnd = d3.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture);
				// TOP 1 with ORDER BY picks the earliest due date from today on.
				sSQL+="SELECT TOP 1 ";
				sSQL+="DueDate ";
				sSQL+="FROM tblAcctAmort ";
				sSQL+="Where AcctID = " + lAcctID + " and ";
				sSQL+="DueDate Between ";
				// sToday is today's date at 00:00:00, so a due date of today is still included.
				sSQL+="#" + sToday + "# ";
				sSQL+="And ";
				sSQL+="#" + sEnd + "# ";
				sSQL+="ORDER BY DueDate";
				return sSQL;
			}
		}


		//Functions
		public void ResetVariables()
		{
			// Clears the payment fields and totals, but not the last-payment, next-payment or owed
			// values, AllPayments, or ErrorReturn.
			lPaymentID = 0;
			lAcctID = 0;
			iUserRecNum = 0;
			dDatePaid = System.DateTime.Today;
			sReceiptNo = "";
			sCheckNo = "";
			sMethod = "";
			sPmtStatus = "";
			dAmtPaid = 0;
			dTAmtPaid = 0;//sum
			dPrincipalPaid = 0;
			dTPrincipalPaid = 0;//sum
			dInterestPaid = 0;
			dTInterestPaid = 0;//sum
			dLateFeePaid = 0;
			dTLateFeePaid = 0;//sum
			dAdjFeePaid = 0;
			dTAdjFeePaid = 0;//sum
		}
		public void LoadAllPayments()
		{
			//prepare connection
			string sSQL = ReturnSelectAll;
			csGlobal globals = new csGlobal();
			//setup get
			PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = globals.Conn;
			dd.SQL = sSQL;
			dd.FillDataTableVistaDB();
			//check for error
			if (dd.ErrorReturn == "")
			{
				// On success AllPayments holds the aliased list; on failure it keeps whatever
				// table it held before.
				dtPayments = dd.DataOut;
			}
			else
			{
				ErrorReturn = dd.ErrorReturn;
			}
		}

		public void LoadPaymentInfo()
		{
			//setup variables
			DataTable dtOut = new DataTable("Payment");
			//prepare SQL
			string sSQL = ReturnSelectPayment;
			//prepare connection
			csGlobal globals = new csGlobal();
			//setup get
			PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = globals.Conn;
			dd.SQL = sSQL;
			dd.FillDataTableVistaDB();
			//check for error
			if (dd.ErrorReturn == "")
			{
				dtOut = dd.DataOut;
				//check if rows have returned
				if (dtOut.Rows.Count == 0)
				{
					// An empty result only sets ErrorReturn; the fields keep their previous
					// values.
					ErrorReturn = "No Payment Information Found";
				}
				else
				{
					//fill variables
					DataRow row = dtOut.Rows[0];
					// No column is checked for empty text here, so a NULL numeric or date column
					// makes Convert throw a FormatException.
					PaymentID = Convert.ToInt64(row["PaymentID"].ToString());
					AcctID = Convert.ToInt64(row["AcctID"].ToString());
					UserRecNum = Convert.ToInt32(row["UserRecNum"].ToString());
					// DatePaid is parsed from the row's text with the current culture, the same
					// culture that produced that text.
					DatePaid = Convert.ToDateTime(row["DatePaid"].ToString());
					ReceiptNo = row["ReceiptNo"].ToString();
					CheckNo = row["CheckNo"].ToString();
					Method = row["Method"].ToString();
					PmtStatus = row["PmtStatus"].ToString();
					AmtPaid = Convert.ToDouble(row["AmtPaid"].ToString());
					PrincipalPaid = Convert.ToDouble(row["PrincipalPaid"].ToString());
					InterestPaid = Convert.ToDouble(row["InterestPaid"].ToString());
					LateFeePaid = Convert.ToDouble(row["LateFeePaid"].ToString());
					AdjFeePaid = Convert.ToDouble(row["AdjFeePaid"].ToString());
				}
			}
			else
			{
				ErrorReturn = dd.ErrorReturn;
			}
		}

		public void LoadPaymentTotals()
		{
			//setup variables
			DataTable dtOut = new DataTable("Payment");
			//prepare SQL
			string sSQL = ReturnSelectTotals;
			//prepare connection
			csGlobal globals = new csGlobal();
			//setup get
			PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = globals.Conn;
			dd.SQL = sSQL;
			dd.FillDataTableVistaDB();
			//check for error
			if (dd.ErrorReturn == "")
			{
				dtOut = dd.DataOut;
				//check if rows have returned
				if (dtOut.Rows.Count == 0)
				{
					ErrorReturn = "No Account Information Found";
				}
				else
				{
					//fill variables
					DataRow row = dtOut.Rows[0];
					// Only TAmtPaid is tested for NULL, and the other four sums must be non-null
					// whenever it is, or Convert throws. With no payments the totals keep their
					// earlier values.
					if (row["TAmtPaid"].ToString() != "")
					{
						TAmtPaid = Convert.ToDouble(row["TAmtPaid"].ToString());
						TPrincipalPaid = Convert.ToDouble(row["TPrincipalPaid"].ToString());
						TInterestPaid = Convert.ToDouble(row["TInterestPaid"].ToString());
						TLateFeePaid = Convert.ToDouble(row["TLateFeePaid"].ToString());
						TAdjFeePaid = Convert.ToDouble(row["TAdjFeePaid"].ToString());
					}
				}
			}
			else
			{
				ErrorReturn = dd.ErrorReturn;
			}
		}

		public void LoadLastPaymentInfo()
		{
			//setup variables
			DataTable dtOut = new DataTable("Payment");
			//prepare SQL
			string sSQL = ReturnLastPaymentInfo;
			//prepare connection
			csGlobal globals = new csGlobal();
			//setup get
			PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = globals.Conn;
			dd.SQL = sSQL;
			dd.FillDataTableVistaDB();
			//check for error
			if (dd.ErrorReturn == "")
			{
				dtOut = dd.DataOut;
				//check if rows have returned
				if (dtOut.Rows.Count == 0)
				{
					ErrorReturn = "No Account Information Found";
				}
				else
				{
					//fill variables
					DataRow row = dtOut.Rows[0];
					// A NULL LastPmtDate means no OK payment exists, which leaves the earlier
					// values in place.
					if (row["LastPmtDate"].ToString() != "")
					{
						sLastPaymentDate = Convert.ToDateTime(row["LastPmtDate"].ToString());
						sLastPaymentAmount = Convert.ToDouble(row["LastPmtAmt"].ToString());
					}
				}
			}
			else
			{
				ErrorReturn = dd.ErrorReturn;
			}
		}

		public void LoadNextPayment()
		{
			//setup variables
			DataTable dtOut = new DataTable("Payment");
			//prepare SQL
			string sSQL = ReturnNextPayment;
			//prepare connection
			csGlobal globals = new csGlobal();
			//setup get
			PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = globals.Conn;
			dd.SQL = sSQL;
			dd.FillDataTableVistaDB();
			//check for error
			if (dd.ErrorReturn == "")
			{
				dtOut = dd.DataOut;
				//check if rows have returned
				if (dtOut.Rows.Count == 0)
				{
					// When no due date falls in the range, today is used instead of keeping the
					// old value.
					sNextPayment = System.DateTime.Today;
				}
				else
				{
					//fill variables
					DataRow row = dtOut.Rows[0];
					sNextPayment = Convert.ToDateTime(row["DueDate"].ToString());
				}
			}
			else
			{
				ErrorReturn = dd.ErrorReturn;
			}
		}

		public void LoadIntAndPastDueOwed()
		{
			//setup variables
			DataTable dtOut = new DataTable("Payment");
			double dPIPaid = 0;
			double dIntPaid = 0;
			double dTotalDue = 0;
			double dIntDue = 0;
			string sSQL = "";
			//prepare SQL
			sSQL = "";
				// PIPaid totals principal plus interest over every payment of the account,
				// whatever its status, with fees left out; a row where either column is NULL adds
				// nothing, since NULL plus a number is NULL in SQL.
				sSQL+="SELECT Sum([PrincipalPaid]+[InterestPaid]) AS PIPaid, Sum([InterestPaid]) AS IntPaid ";
				sSQL+="FROM tblAcctPayments ";
				sSQL+="Where AcctID = " + lAcctID + " ";
			//prepare connection
			csGlobal globals = new csGlobal();
			//setup get
			PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = globals.Conn;
			dd.SQL = sSQL;
			dd.FillDataTableVistaDB();
			//check for error
			if (dd.ErrorReturn == "")
			{
				dtOut = dd.DataOut;
				//check if rows have returned
				if (dtOut.Rows.Count == 0)
				{
				}
				else
				{
					//fill variables
					DataRow row = dtOut.Rows[0];
					// A NULL sum, meaning no payments, leaves both paid amounts at zero.
					if (row["PIPaid"].ToString() != "")
					{
						dPIPaid = Convert.ToDouble(row["PIPaid"].ToString()); 
						dIntPaid = Convert.ToDouble(row["IntPaid"].ToString()); 
					}
				}
			}
			else
			{
				ErrorReturn = dd.ErrorReturn;
			}
			//prepare SQL
			sSQL = "";
				sSQL+="SELECT Sum([PaymentAmount]) AS TotalDue, Sum([Interest]) AS IntDue ";
				sSQL+="FROM tblAcctAmort ";
				// TotalDue and IntDue sum the tblAcctAmort schedule rows due on or before today at
				// midnight.
				sSQL+="Where AcctID = " + lAcctID + " AND DueDate<=#" + System.DateTime.Today.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "#";
			//prepare connection
			dd = new PrilaNia.csData();
			// A new csData runs the second query, so its ErrorReturn reflects only this query; an
			// error here replaces one saved from the first.
			dd.ConnVistaDB = globals.Conn;
			dd.SQL = sSQL;
			dd.FillDataTableVistaDB();
			//check for error
			if (dd.ErrorReturn == "")
			{
				dtOut = dd.DataOut;
				//check if rows have returned
				if (dtOut.Rows.Count == 0)
				{
				}
				else
				{
					//fill variables
					DataRow row = dtOut.Rows[0];
					if (row["TotalDue"].ToString() != "")
					{
						dTotalDue = Convert.ToDouble(row["TotalDue"].ToString()); 
						dIntDue = Convert.ToDouble(row["IntDue"].ToString()); 
					}
				}
			}
			else
			{
				ErrorReturn = dd.ErrorReturn;
			}
			// Example: schedule rows due so far with PaymentAmount 300 and 300 and Interest 50 and
			// 45 give TotalDue 600 and IntDue 95. Payments of 250 principal plus 50 interest give
			// PIPaid 300 and IntPaid 50, so AmtPastDue is 300 and InterestDue 45. If either query
			// fails, its side stays 0 and the result is still computed.
			sAmtPastDue = Convert.ToDouble(dTotalDue - dPIPaid);
			sInterestDue = Convert.ToDouble(dIntDue - dIntPaid);
			globals = null;
			dd = null;
		}



		public void InsertPayment()
		{
			//prepare SQL
			string sSQL = ReturnInsertPayment;
			//prepare connection
			csGlobal globals = new csGlobal();
			//setup get
			PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = globals.Conn;
			dd.SQL = sSQL;
			// The insert's DataOut replaces dtPayments, so afterwards AllPayments returns that
			// table, not the LoadAllPayments list.
			dd.InsertDataVistaDB();
			//check for error
			if (dd.ErrorReturn != "")
			{
				ErrorReturn = dd.ErrorReturn;
			}
			else
			{
				//load new ID
				dtPayments = dd.DataOut;
				//check if rows have returned
				if (dtPayments.Rows.Count == 0)
				{

				}
				else
				{
					//fill variables
					DataRow row = dtPayments.Rows[dtPayments.Rows.Count-1];
					// Column 0 of the last row in the insert's DataOut is taken as the new
					// PaymentID; with no rows PaymentID is left unchanged.
					lPaymentID = Convert.ToInt64(row[0].ToString());
				}
			}
			dd = null;
		}

		public void UpdatePayment()
		{
			//prepare SQL
			string sSQL = ReturnUpdatePayment;
			//prepare connection
			csGlobal globals = new csGlobal();
			//setup get
			PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = globals.Conn;
			dd.SQL = sSQL;
			// Runs the full-row UPDATE; nothing is read back, so PaymentID and the fields stay as
			// they were set.
			dd.UpdateDataVistaDB();
			//check for error
			if (dd.ErrorReturn != "")
			{
				ErrorReturn = dd.ErrorReturn;
			}
		}

		public void DeletePayment()
		{
		}
		
	}
}
