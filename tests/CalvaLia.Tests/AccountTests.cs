using System;
using System.Data;
using Xunit;

namespace CalvaLia.Tests
{
	/// <summary>
	/// csAccount as the new-account and deal-sold screens save an account.
	/// </summary>
	public class AccountTests
	{
		public AccountTests()
		{
			FreshDatabase.Make();
		}

		[Fact]
		public void Every_amortization_and_deferred_row_is_written()
		{
			csAccount cAcct = new csAccount();
			cAcct.AcctNumber = "1001";
			cAcct.AcctStatus = 1;
			cAcct.SalesDate = new DateTime(2009, 3, 14);
			cAcct.InsertAccount();
			Assert.Equal("", cAcct.ErrorReturn);

			DataTable dtAmort = new DataTable();
			foreach (string s in new[] { "Payment Number", "Date Due", "Payment Amount", "Principal", "Interest" })
				dtAmort.Columns.Add(s);
			for (int i = 1; i <= 3; i++)
				dtAmort.Rows.Add(i, new DateTime(2009, 3 + i, 14).ToShortDateString(), "$250.00", "$200.00", "$50.00");
			cAcct.InsertAmortSchedule(dtAmort);

			DataTable dtDeferred = new DataTable();
			foreach (string s in new[] { "Due In Days", "Date Due", "Deferred Amount" })
				dtDeferred.Columns.Add(s);
			dtDeferred.Rows.Add("15", new DateTime(2009, 3, 29).ToShortDateString(), "$100.00");
			dtDeferred.Rows.Add("30", new DateTime(2009, 4, 13).ToShortDateString(), "$1,100.00");
			cAcct.InsertDeferredDown(dtDeferred);

			csAmort cAmort = new csAmort();
			cAmort.AcctID = cAcct.AcctID.ToString();
			Assert.Equal(3, cAmort.AmortSchedule.Rows.Count);
			Assert.Equal(new DateTime(2009, 6, 14), cAmort.AmortSchedule.Rows[2]["Date Due"]);

			csDeferred cDeferred = new csDeferred();
			cDeferred.AcctID = cAcct.AcctID;
			cDeferred.SelectAllDeferredDownAcctID();
			Assert.Equal(2, cDeferred.DataOut.Rows.Count);
			Assert.Equal(1100.0, cDeferred.DataOut.Rows[1]["Amount Due"]);
		}

		[Fact]
		public void Account_detail_payment_figures_come_from_the_payments_and_schedule()
		{
			DateTime dThisMonth = new DateTime(DateTime.Today.Year, DateTime.Today.Month, 1);
			csAccount cAcct = new csAccount();
			cAcct.AcctNumber = "1002";
			cAcct.InsertAccount();
			DataTable dtAmort = new DataTable();
			foreach (string s in new[] { "Payment Number", "Date Due", "Payment Amount", "Principal", "Interest" })
				dtAmort.Columns.Add(s);
			dtAmort.Rows.Add(1, dThisMonth.AddMonths(-1).ToShortDateString(), "250", "200", "50");
			dtAmort.Rows.Add(2, dThisMonth.AddMonths(1).ToShortDateString(), "250", "205", "45");
			cAcct.InsertAmortSchedule(dtAmort);

			foreach (double[] pmt in new[] { new double[] { -30, 120, 100, 20 }, new double[] { -25, 80, 70, 10 } })
			{
				csPayments cPay = new csPayments();
				cPay.AcctID = cAcct.AcctID;
				cPay.DatePaid = dThisMonth.AddDays(pmt[0]);
				cPay.AmtPaid = pmt[1];
				cPay.PrincipalPaid = pmt[2];
				cPay.InterestPaid = pmt[3];
				cPay.InsertPayment();
				Assert.Equal("", cPay.ErrorReturn);
			}

			csPayments cInfo = new csPayments();
			cInfo.AcctID = cAcct.AcctID;
			cInfo.LoadLastPaymentInfo();
			cInfo.LoadNextPayment();
			cInfo.LoadIntAndPastDueOwed();
			Assert.Equal("", cInfo.ErrorReturn);
			Assert.Equal(dThisMonth.AddDays(-25), cInfo.LastPaymentDate);
			Assert.Equal(80.0, cInfo.LastPaymentAmount);
			Assert.Equal(dThisMonth.AddMonths(1), cInfo.NextPayment);
			Assert.Equal(50.0, cInfo.AmtPastDue);
			Assert.Equal(20.0, cInfo.InterestDue);
		}
	}
}
