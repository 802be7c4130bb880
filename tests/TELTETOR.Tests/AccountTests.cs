/*
 * Drives the TELTETOR forms end to end through their controls. Each test class rebuilds the
 * database with one seeded account, shows frmMain and, for the action tests, opens that account's
 * detail. The tests click buttons, then check both the stored rows, read back through
 * FormKit.Query, and the text boxes. A click that opens a modal dialog only returns once the
 * dialog closes, so the handler that answers the dialog is queued on a timer before the click. The
 * money values follow from the seed: 1000 principal, 80 interest due and 500 pickup, giving a
 * payoff of 1580.
 */
using System;
using System.Data;
using System.Diagnostics;
using System.IO;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;
using Infragistics.Win.UltraWinTabControl;
using Xunit;

namespace TELTETOR.Tests
{
	/// <summary>
	/// Makes a fresh database holding one account, opens it the way the program does (main
	/// window, account search, pick) and answers the dialogs the account detail opens.
	/// </summary>
	internal static class AcctTest
	{
		/// <summary>
		/// A fresh database from the shipped schema, holding the account of Account.sql.
		/// </summary>
		public static void FreshDatabase()
		{
			// Lets windows left by the previous test handle their pending messages before the
			// database files are replaced.
			Application.DoEvents();
			FormKit.FreshDatabase();
			string sDb = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "PrilaNia.vdb3");
			string sSeed = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Account.sql");
			// Adds the seeded account to the new PrilaNia file through sqlite3; a non-zero exit
			// code fails the test.
			ProcessStartInfo psi = new ProcessStartInfo("sqlite3", "\"" + sDb + "\" \".read '" + sSeed + "'\"");
			psi.UseShellExecute = false;
			Process p = Process.Start(psi);
			p.WaitForExit();
			Assert.Equal(0, p.ExitCode);
		}

		public static T Find<T>(Control f, string sName) where T : Control
		{
			// The search covers all descendants. Index 0 throws when no control has the name, and
			// the cast throws when the control is of another type.
			return (T)f.Controls.Find(sName, true)[0];
		}

		public static void Click(Control f, string sName)
		{
			Find<Button>(f, sName).PerformClick();
		}

		/// <summary>
		/// Runs act on the first open form of type T once the modal loop that shows it runs.
		/// </summary>
		public static void WhenShown<T>(Action<T> act) where T : Form
		{
			// A Windows Forms timer ticks on the UI thread's message loop, so its tick runs inside
			// the modal loop that the next click starts.
			Timer t = new Timer();
			t.Interval = 50;
			t.Tick += delegate
			{
				foreach (Form f in Application.OpenForms)
				{
					// Only a visible form counts, so a form of type T that is still open but
					// hidden is passed over.
					if (f is T && f.Visible)
					{
						// The timer is stopped before act runs; otherwise it could tick again
						// inside any modal loop that act itself opens.
						t.Stop();
						t.Dispose();
						act((T)f);
						return;
					}
				}
			};
			t.Start();
		}

		/// <summary>
		/// Answers the next message box (Mono draws it as a form) with the given result.
		/// </summary>
		public static void AnswerMessageBox(DialogResult result)
		{
			Timer t = new Timer();
			t.Interval = 50;
			t.Tick += delegate
			{
				foreach (Form f in Application.OpenForms)
				{
					// Matched by type name, since that form's type is not public.
					if (f.GetType().Name == "MessageBoxForm" && f.Visible)
					{
						t.Stop();
						t.Dispose();
						// Setting DialogResult on a form shown modally closes it, and ShowDialog
						// returns this value.
						f.DialogResult = result;
						return;
					}
				}
			};
			t.Start();
		}

		/// <summary>
		/// Starts the main window, which opens the account search inside itself, and searches.
		/// </summary>
		public static frmFindAccount Search(frmMain main, string sText, string sSearchBy)
		{
			main.Show();
			// frmMain opens the search form when shown; IsOpen hands back that instance.
			frmFindAccount find = frmFindAccount.IsOpen();
			Find<TextBox>(find, "txtSearchText").Text = sText;
			Find<RadioButton>(find, sSearchBy).Checked = true;
			Click(find, "cmdSearch");
			return find;
		}

		public static frmAcctDetail OpenAccount(frmMain main)
		{
			frmFindAccount find = Search(main, "Smith", "optBuyLastName");
			// Rows[0] throws when the search found nothing.
			Find<UltraGrid>(find, "ugAccounts").Rows[0].Selected = true;
			Click(find, "cmdOpenAccount");
			// What the running program's message loop would do before the next click.
			Application.DoEvents();
			return frmAcctDetail.IsOpen();
		}
	}

	public class AccountSearchTests : IDisposable
	{
		frmMain main;

		public AccountSearchTests()
		{
			AcctTest.FreshDatabase();
			main = new frmMain();
		}

		public void Dispose()
		{
			main.Hide();
			Application.DoEvents();
		}

		[Fact]
		public void SearchByBuyerCoBuyerAndNumberListsTheAccountAndAPickOpensIt()
		{
			frmFindAccount find = AcctTest.Search(main, "smi", "optBuyLastName");
			UltraGrid grid = AcctTest.Find<UltraGrid>(find, "ugAccounts");
			Assert.Equal(1, grid.Rows.Count);
			// Cell 1 holds the account number.
			Assert.Equal("A1001", grid.Rows[0].Cells[1].Text);

			// Doe is the co-buyer's last name, so it matches nothing as a buyer and one account as
			// a co-buyer.
			AcctTest.Find<TextBox>(find, "txtSearchText").Text = "Doe";
			AcctTest.Find<RadioButton>(find, "optBuyLastName").Checked = true;
			AcctTest.Click(find, "cmdSearch");
			Assert.Equal(0, grid.Rows.Count);
			AcctTest.Find<RadioButton>(find, "optCoBuyLastName").Checked = true;
			AcctTest.Click(find, "cmdSearch");
			Assert.Equal(1, grid.Rows.Count);

			// Searching for 1001 finds A1001, so the account-number search matches part of the
			// number.
			AcctTest.Find<TextBox>(find, "txtSearchText").Text = "1001";
			AcctTest.Find<RadioButton>(find, "optAcctNumber").Checked = true;
			AcctTest.Click(find, "cmdSearch");
			Assert.Equal(1, grid.Rows.Count);

			// Another status holds no account.
			AcctTest.Find<ComboBox>(find, "cboStatus").SelectedValue = 2L;
			AcctTest.Click(find, "cmdSearch");
			Assert.Equal(0, grid.Rows.Count);
		}

		[Fact]
		public void AccountDetailShowsAccountTotalsPayoffBuyerVehiclePaymentsAndAmortization()
		{
			frmAcctDetail detail = AcctTest.OpenAccount(main);

			Assert.Same(main, detail.MdiParent);
			Assert.Equal("A1001", AcctTest.Find<TextBox>(detail, "txtAccountNumber").Text);
			Assert.Equal("Smith, John", AcctTest.Find<TextBox>(detail, "txtBuyerFullName").Text);
			Assert.Equal("Doe, Jane", AcctTest.Find<TextBox>(detail, "txtCoBuyerFullName").Text);
			Assert.Equal("2004 Ford Mustang", AcctTest.Find<TextBox>(detail, "txtVehicleYMM").Text);
			Assert.Equal("Active", AcctTest.Find<TextBox>(detail, "txtAcctStatus").Text);
			Assert.Equal("4", AcctTest.Find<TextBox>(detail, "ucLoanTerm").Text);
			Assert.Equal("$1,000.00", AcctTest.Find<TextBox>(detail, "txtAFLoanTotal").Text);
			Assert.Equal("$1,580.00", AcctTest.Find<TextBox>(detail, "txtAFTotalsGrand").Text);
			// 1000 principal + 80 interest due + 500 pickup
			Assert.Equal("$1,580.00", AcctTest.Find<TextBox>(detail, "txtASLoanPayoff").Text);
			Assert.Equal(0, AcctTest.Find<UltraGrid>(detail, "ugAllPayments").Rows.Count);
			// One row for each of the 4 payments in the loan term.
			Assert.Equal(4, AcctTest.Find<UltraGrid>(detail, "ugAmortSchedule").Rows.Count);
		}
	}

	public class AccountActionTests : IDisposable
	{
		frmMain main;
		frmAcctDetail detail;

		public AccountActionTests()
		{
			AcctTest.FreshDatabase();
			main = new frmMain();
			detail = AcctTest.OpenAccount(main);
		}

		/// <summary>
		/// Shows the payment history tab, where the account's action buttons are.
		/// </summary>
		void ShowPaymentHistory()
		{
			// Tabs are picked by position, so reordering them breaks these tests.
			AcctTest.Find<UltraTabControl>(detail, "utcAccountInfo").Tabs[3].Selected = true;
			AcctTest.Find<UltraTabControl>(detail, "utcPayHistory").Tabs[0].Selected = true;
		}

		public void Dispose()
		{
			main.Hide();
			Application.DoEvents();
		}

		string Box(string sName)
		{
			return AcctTest.Find<TextBox>(detail, sName).Text;
		}

		void AddPayment(string sAmount)
		{
			// Queued before the click, because the click shows frmPayment modally and only returns
			// after cmdSave closes it.
			AcctTest.WhenShown<frmPayment>(delegate(frmPayment f)
			{
				AcctTest.Find<TextBox>(f, "txtReceiptNo").Text = "R1";
				AcctTest.Find<TextBox>(f, "txtAmtPaid").Text = sAmount;
				AcctTest.Click(f, "cmdSave");
			});
			ShowPaymentHistory();
			AcctTest.Click(detail, "cmdAddPayment");
		}

		[Fact]
		public void AddPaymentSavesItAndRefreshesGridTotalsAndPayoff()
		{
			// Of 300 paid, 80 covers interest and 220 goes to principal, so 1000 - 220 leaves 780
			// on the loan.
			AddPayment("300");

			DataTable dt = FormKit.Query("SELECT AmtPaid, InterestPaid, PrincipalPaid, PmtStatus, ReceiptNo, UserRecNum FROM tblAcctPayments WHERE AcctID = 1");
			Assert.Equal(1, dt.Rows.Count);
			Assert.Equal(300.0, Convert.ToDouble(dt.Rows[0]["AmtPaid"]));
			// The interest due (80) is paid first, the rest goes to principal.
			Assert.Equal(80.0, Convert.ToDouble(dt.Rows[0]["InterestPaid"]));
			Assert.Equal(220.0, Convert.ToDouble(dt.Rows[0]["PrincipalPaid"]));
			Assert.Equal("OK", dt.Rows[0]["PmtStatus"].ToString());
			Assert.Equal("R1", dt.Rows[0]["ReceiptNo"].ToString());

			Assert.Equal(1, AcctTest.Find<UltraGrid>(detail, "ugAllPayments").Rows.Count);
			Assert.Equal("$220.00", Box("txtAFLoanPaidtoDate"));
			Assert.Equal("$780.00", Box("txtAFLoanRemainder"));
			// 780 principal + 0 interest due + 500 pickup
			Assert.Equal("$1,280.00", Box("txtASLoanPayoff"));
			// 1080 due by today less the 300 paid
			Assert.Equal("$780.00", Box("txtAmtPastDue"));
			Assert.Equal("$300.00", Box("txtAFPaidtoDateGrand"));
		}

		[Fact]
		public void VoidPaymentZeroesItAndRestoresThePayoff()
		{
			AddPayment("300");
			AcctTest.Find<UltraGrid>(detail, "ugAllPayments").Rows[0].Selected = true;
			// Queued before the click, which blocks on the confirmation box until it is answered.
			AcctTest.AnswerMessageBox(DialogResult.Yes);
			AcctTest.Click(detail, "cmdVoidPayment");

			DataTable dt = FormKit.Query("SELECT AmtPaid, PmtStatus FROM tblAcctPayments WHERE AcctID = 1");
			Assert.Equal("VOID", dt.Rows[0]["PmtStatus"].ToString());
			Assert.Equal(0.0, Convert.ToDouble(dt.Rows[0]["AmtPaid"]));
			// The voided payment counts for nothing, so the payoff is back to the seeded 1580.
			Assert.Equal("$1,580.00", Box("txtASLoanPayoff"));
			Assert.Equal("$1,580.00", Box("txtAFRemainderGrand"));
		}

		[Fact]
		public void MarkNsfMarksThePaymentBad()
		{
			AddPayment("300");
			AcctTest.Find<UltraGrid>(detail, "ugAllPayments").Rows[0].Selected = true;
			AcctTest.AnswerMessageBox(DialogResult.Yes);
			AcctTest.Click(detail, "cmdMarkNSF");

			DataTable dt = FormKit.Query("SELECT PrincipalPaid, PmtStatus FROM tblAcctPayments WHERE AcctID = 1");
			Assert.Equal("BAD", dt.Rows[0]["PmtStatus"].ToString());
			// A BAD payment keeps no principal, so the loan remainder stays at 1000 and nothing
			// counts as paid.
			Assert.Equal(0.0, Convert.ToDouble(dt.Rows[0]["PrincipalPaid"]));
			Assert.Equal("$1,000.00", Box("txtAFLoanRemainder"));
			Assert.Equal("$0.00", Box("txtAFPaidtoDateGrand"));
		}

		[Fact]
		public void AdjustmentIsSavedAndCountedInTheTotals()
		{
			int iListed = 0;
			AcctTest.WhenShown<frmAdjustment>(delegate(frmAdjustment f)
			{
				AcctTest.Find<TextBox>(f, "txtAdjDesc").Text = "Tire repair";
				AcctTest.Find<TextBox>(f, "txtAdjAmount").Text = "125.50";
				AcctTest.Click(f, "cmdSave");
				// Read before cmdClose, while the dialog's grid still exists.
				iListed = AcctTest.Find<UltraGrid>(f, "ugAdjustments").Rows.Count;
				AcctTest.Click(f, "cmdClose");
			});
			ShowPaymentHistory();
			AcctTest.Click(detail, "button2");

			Assert.Equal(1, iListed);
			DataTable dt = FormKit.Query("SELECT AdjDesc, AdjAmount FROM tblAcctAdjustments WHERE AcctID = 1");
			Assert.Equal("Tire repair", dt.Rows[0]["AdjDesc"].ToString());
			Assert.Equal(125.5, Convert.ToDouble(dt.Rows[0]["AdjAmount"]));
			Assert.Equal("$125.50", Box("txtAFAdjTotal"));
			// 1580 + 125.50 = 1705.50.
			Assert.Equal("$1,705.50", Box("txtASLoanPayoff"));

			// A credit that takes the total below zero is shown in parentheses and still counts.
			AcctTest.WhenShown<frmAdjustment>(delegate(frmAdjustment f)
			{
				AcctTest.Find<TextBox>(f, "txtAdjDesc").Text = "Credit";
				AcctTest.Find<TextBox>(f, "txtAdjAmount").Text = "-200";
				AcctTest.Click(f, "cmdSave");
				AcctTest.Click(f, "cmdClose");
			});
			AcctTest.Click(detail, "button2");
			// 125.50 - 200 = -74.50, and 1580 - 74.50 = 1505.50.
			Assert.Equal("($74.50)", Box("txtAFAdjTotal"));
			Assert.Equal("$1,505.50", Box("txtASLoanPayoff"));
		}

		[Fact]
		public void LateFeeIsSavedAndCountedInTheTotals()
		{
			AcctTest.WhenShown<frmLateFees>(delegate(frmLateFees f)
			{
				AcctTest.Find<TextBox>(f, "txtFeeAmount").Text = "25";
				AcctTest.Click(f, "cmdSave");
				AcctTest.Click(f, "cmdClose");
			});
			ShowPaymentHistory();
			AcctTest.Click(detail, "cmdFees1");

			DataTable dt = FormKit.Query("SELECT FeeAmount FROM tblAcctLateFees WHERE AcctID = 1");
			Assert.Equal(25.0, Convert.ToDouble(dt.Rows[0]["FeeAmount"]));
			Assert.Equal("$25.00", Box("txtAFLateFeesTotals"));
			// 1580 + 25 = 1605.
			Assert.Equal("$1,605.00", Box("txtASLoanPayoff"));
		}

		[Fact]
		public void DeferredPaymentIsSavedAndCountedInThePickupPaid()
		{
			int iScheduled = 0;
			AcctTest.WhenShown<frmDeferred>(delegate(frmDeferred f)
			{
				iScheduled = AcctTest.Find<UltraGrid>(f, "ugDeferredDown").Rows.Count;
				AcctTest.Find<TextBox>(f, "txtDefAmount").Text = "200";
				AcctTest.Click(f, "cmdAddPayment");
				AcctTest.Click(f, "cmdClose");
			});
			ShowPaymentHistory();
			AcctTest.Click(detail, "cmdDeferred1");

			// The seed holds one scheduled deferred payment; 200 paid out of the 500 pickup leaves
			// 300.
			Assert.Equal(1, iScheduled);
			DataTable dt = FormKit.Query("SELECT DefAmount FROM tblAcctDefPayments WHERE AcctID = 1");
			Assert.Equal(200.0, Convert.ToDouble(dt.Rows[0]["DefAmount"]));
			Assert.Equal("$200.00", Box("txtAFPickPaidtoDate"));
			Assert.Equal("$300.00", Box("txtAFPickupRemainder"));
		}

		[Fact]
		public void CouponBookAndAmortSchedulePrintOutsOpenInThePreview()
		{
			ShowPaymentHistory();
			AcctTest.Click(detail, "cmdPrintCouponBook");
			AcctTest.Find<UltraTabControl>(detail, "utcPayHistory").Tabs[1].Selected = true;
			AcctTest.Click(detail, "cmdPrintAmort");

			int iPreviews = 0;
			// Copied first, because closing a form inside the loop changes OpenForms.
			Form[] forms = new Form[Application.OpenForms.Count];
			((System.Collections.ICollection)Application.OpenForms).CopyTo(forms, 0);
			foreach (Form f in forms)
			{
				if (f is frmReportPreview)
				{
					DataDynamics.ActiveReports.Viewer.Viewer v = AcctTest.Find<DataDynamics.ActiveReports.Viewer.Viewer>(f, "arvMain");
					Assert.NotEqual(0, v.Document.Pages.Count);
					iPreviews++;
					f.Close();
				}
			}
			// One preview for the coupon book and one for the amortization schedule.
			Assert.Equal(2, iPreviews);
		}

		[Fact]
		public void BuyerDetailsAreSavedAndShownInTheAccount()
		{
			AcctTest.WhenShown<frmBuyer>(delegate(frmBuyer f)
			{
				AcctTest.Find<TextBox>(f, "tblBuyCurAddr1").Text = "9 Elm St";
				// Queued before the save, which shows a message box and waits on it.
				AcctTest.AnswerMessageBox(DialogResult.OK);
				AcctTest.Click(f, "cmdSave");
			});
			AcctTest.Find<UltraTabControl>(detail, "utcAccountInfo").Tabs[1].Selected = true;
			AcctTest.Find<UltraTabControl>(detail, "utCustomer").Tabs[0].Selected = true;
			AcctTest.Click(detail, "cmdCustomerDetails1");

			Assert.Equal("9 Elm St", FormKit.Query("SELECT Address1 FROM tblCustomers WHERE CustomerID = 1").Rows[0][0].ToString());
			Assert.Equal("9 Elm St", Box("tblBuyCurAddr1"));
		}

		/// <summary>
		/// With the database out of reach while the buyer screen opens, the blank screen can't be
		/// saved over the buyer; a save that fails keeps the screen and its input for another try.
		/// </summary>
		[Fact]
		public void BuyerDetailsThatFailToLoadOrSaveAreNotLost()
		{
			string sDb = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "PrilaNia.vdb3");
			AcctTest.Find<UltraTabControl>(detail, "utcAccountInfo").Tabs[1].Selected = true;
			AcctTest.Find<UltraTabControl>(detail, "utCustomer").Tabs[0].Selected = true;

			// With the file moved away, the buyer screen opens blank. It is moved back inside the
			// handler, so the save can reach the database. The first name still being John shows
			// that the blank screen was not saved over the buyer; the messages shown meanwhile are
			// answered by FormKit.AnswerMessages.
			File.Move(sDb, sDb + ".away");
			FormKit.AnswerMessages(delegate
			{
				AcctTest.WhenShown<frmBuyer>(delegate(frmBuyer f)
				{
					File.Move(sDb + ".away", sDb);
					AcctTest.Click(f, "cmdSave");
					f.Close();
				});
				AcctTest.Click(detail, "cmdCustomerDetails1");
			});
			Assert.Equal("John", FormKit.Query("SELECT ContactFirstName FROM tblCustomers WHERE CustomerID = 1").Rows[0][0].ToString());

			FormKit.AnswerMessages(delegate
			{
				AcctTest.WhenShown<frmBuyer>(delegate(frmBuyer f)
				{
					AcctTest.Find<TextBox>(f, "tblBuyCurAddr1").Text = "9 Elm St";
					// The first save fails while the file is away; the screen stays open with its
					// input, so the second save writes the address.
					File.Move(sDb, sDb + ".away");
					AcctTest.Click(f, "cmdSave");
					File.Move(sDb + ".away", sDb);
					AcctTest.Click(f, "cmdSave");
				});
				AcctTest.Click(detail, "cmdCustomerDetails1");
			});
			Assert.Equal("9 Elm St", FormKit.Query("SELECT Address1 FROM tblCustomers WHERE CustomerID = 1").Rows[0][0].ToString());
		}

		[Fact]
		public void StatusChangeIsSavedAndShownInTheHeader()
		{
			AcctTest.WhenShown<frmStatus>(delegate(frmStatus f)
			{
				AcctTest.Find<ComboBox>(f, "cboStatus").SelectedValue = 2L;
				AcctTest.Click(f, "cmdSave");
			});
			AcctTest.Click(detail, "cmdAcctStatus");

			Assert.Equal("2", FormKit.Query("SELECT AcctStatus FROM tblAccounts WHERE AcctID = 1").Rows[0][0].ToString());
			Assert.Equal("Paid Off", Box("txtAcctStatus"));
		}
	}

	public class MainMenuTests
	{
		/// <summary>
		/// The explorer bar's BHPH Reporting, BHPH Options and Exit BHPH items as frmMain dispatches them.
		/// Exit closes every window of the process, so each test class makes its own.
		/// </summary>
		[Fact]
		public void ReportingShowsThePreviewOptionsItsMessageAndExitClosesTheProgram()
		{
			AcctTest.FreshDatabase();
			frmMain main = new frmMain();
			main.Show();
			Infragistics.Win.UltraWinExplorerBar.UltraExplorerBar bar = FormKit.Get<Infragistics.Win.UltraWinExplorerBar.UltraExplorerBar>(main, "uxMainMenu");

			// Items are picked by position: 1 is Reporting, 2 is Options and 3 is Exit.
			bar.PerformItemClick(bar.Groups[0].Items[1]);
			Assert.Contains(main.MdiChildren, f => f is frmReportPreview);
			Form preview = Array.Find(main.MdiChildren, f => f is frmReportPreview);
			// The preview's first page must show the seeded account number.
			Assert.Contains(AcctTest.Find<DataDynamics.ActiveReports.Viewer.Viewer>(preview, "arvMain").Document.Pages[0].Items, it => it.Text == "A1001");

			// AnswerMessages returns the texts of the messages it answered; one must mention
			// System Options.
			Assert.Contains(FormKit.AnswerMessages(() => bar.PerformItemClick(bar.Groups[0].Items[2])), s => s.Contains("System Options."));

			bar.PerformItemClick(bar.Groups[0].Items[3]);
			// Exit disposes the main window and leaves no form open.
			Assert.True(main.IsDisposed);
			Assert.Empty(Application.OpenForms);
		}
	}
}
