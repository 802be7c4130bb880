/*
 * Builds the New Account test, starting from FormKit, its shared toolkit. FormKit rebuilds the
 * database before each test, reads database rows to check what was saved, reaches the forms'
 * controls through reflection and drives them as a user would. AnswerMessages wraps each test body
 * so that any message box a form opens is closed before it can block the run. The test seeds a
 * buyer and a vehicle, picks both through their search forms, fills the loan fields, calculates
 * and saves. It then checks the account, the payment schedule and the deferred-down rows straight
 * from the tables.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Diagnostics;
using System.Globalization;
using System.IO;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using Xunit;

namespace TELTETOR.Tests
{
    /// <summary>
    /// What the new account and vehicle tests share: a fresh database from the shipped schema,
    /// the forms' controls by name, clicks, and message boxes answered as they open.
    /// </summary>
    internal static class FormKit
    {
        public static void FreshDatabase()
        {
            // The culture is fixed because the asserted texts depend on it: "$106.62" and
            // "1/15/2025" are en-US currency and short-date forms.
            Thread.CurrentThread.CurrentCulture = new CultureInfo("en-US");
            string data = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data");
            Directory.CreateDirectory(data);
            string db = Path.Combine(data, "PrilaNia.vdb3");
            // The old file is deleted first, so every test starts from the schema alone, with no
            // rows left from a previous test.
            if (File.Exists(db)) File.Delete(db);
            string script = Path.Combine(data, "PrilaNia.sql");
            // The sqlite3 command-line tool must be on the PATH; both paths are quoted so
            // directories with spaces still work.
            ProcessStartInfo psi = new ProcessStartInfo("sqlite3", "\"" + db + "\" \".read '" + script + "'\"");
            psi.UseShellExecute = false;
            // WaitForExit makes sure the schema is fully written before the caller inserts rows.
            Process.Start(psi).WaitForExit();
        }

        public static DataTable Query(string sql)
        {
            PrilaNia.csData d = new PrilaNia.csData();
            d.ConnVistaDB = new CalvaLia.csGlobal().Conn;
            d.SQL = sql;
            d.FillDataTableVistaDB();
            // An empty ErrorReturn is taken as success; any error text fails the test here, before
            // the caller reads DataOut.
            Assert.Equal("", d.ErrorReturn);
            return d.DataOut;
        }

        public static T Get<T>(object form, string name)
        {
            // Non-public fields are included so designer-made control fields can be reached. A
            // misspelt name makes GetField return null, and the call then throws a
            // NullReferenceException.
            return (T)form.GetType().GetField(name, BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public).GetValue(form);
        }

        public static void Click(object form, string button)
        {
            // PerformClick runs the button's Click handlers only while the button can be selected,
            // so a hidden or disabled button does nothing.
            Get<Button>(form, button).PerformClick();
        }

        public static void DoubleClick(Control c)
        {
            // OnDoubleClick is protected, so it is invoked through reflection; this raises the
            // control's DoubleClick handlers with no mouse input.
            typeof(Control).GetMethod("OnDoubleClick", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(c, new object[] { EventArgs.Empty });
        }

        /// <summary>Texts of the message boxes closed, and of window errors, while the action ran.</summary>
        public static List<string> AnswerMessages(Action action)
        {
            List<string> texts = new List<string>();
            // A Windows Forms timer ticks on the UI thread, and only while messages are pumped. A
            // modal message box runs such a loop, so the tick can close the box the action is
            // waiting on.
            System.Windows.Forms.Timer t = new System.Windows.Forms.Timer();
            t.Interval = 100;
            t.Tick += delegate
            {
                // The open forms are copied first because closing a form changes
                // Application.OpenForms during the loop.
                foreach (Form f in new List<Form>(OpenForms()))
                    if (f.GetType().Name.Contains("MessageBox"))
                    {
                        texts.Add(TextOf(f));
                        // Setting OK before closing makes the blocked Show call return OK, so code
                        // that branches on the answer takes the OK path.
                        f.DialogResult = DialogResult.OK;
                        f.Close();
                    }
            };
            // An exception raised in a window procedure ends the program in Mono unless handled.
            System.Threading.ThreadExceptionEventHandler onError = (s, e) => texts.Add(e.Exception.ToString());
            Application.ThreadException += onError;
            t.Start();
            try { action(); }
            finally { t.Stop(); t.Dispose(); Application.ThreadException -= onError; }
            return texts;
        }

        private static IEnumerable<Form> OpenForms()
        {
            // Application.OpenForms is a non-generic collection; yielding each item as Form lets
            // it be copied into a List<Form>.
            foreach (Form f in Application.OpenForms) yield return f;
        }

        private static string TextOf(Control c)
        {
            string s = c.Text;
            foreach (Control k in c.Controls) s += " " + TextOf(k);
            // Private string fields are read as well, to catch message text that a form keeps in a
            // field rather than in a control.
            foreach (FieldInfo fi in c.GetType().GetFields(BindingFlags.Instance | BindingFlags.NonPublic))
                if (fi.FieldType == typeof(string)) s += " " + fi.GetValue(c);
            return s;
        }
    }

    [Collection("TELTETOR")]
    public class NewAccountTests
    {
        private long lBuyerID;
        private long lVehID;

        /// <summary>
        /// xUnit creates a new instance for each test, so each test gets a fresh database and its
        /// own buyer and vehicle, whose IDs are kept for the asserts.
        /// </summary>
        public NewAccountTests()
        {
            FormKit.FreshDatabase();
            CalvaLia.csBuyer b = new CalvaLia.csBuyer();
            b.ContactFirstName = "Ana";
            b.ContactLastName = "Quillfeather";
            b.PhoneNumber = "555-0101";
            b.ContactBDay = new DateTime(1980, 5, 1);
            b.InsertCustomer();
            lBuyerID = b.CustomerID;
            CalvaLia.csVehicle v = new CalvaLia.csVehicle();
            v.StockNumber = "NA100";
            v.VinNumber = "1FTEST00000000001";
            v.VehicleYear = "2015";
            v.Make = "MakeA";
            v.Model = "ModelB";
            v.InsertVehicle();
            lVehID = v.VehicleID;
        }

        /// <summary>
        /// New Account: buyer and vehicle picked through their searches, loan calculated, two deferred
        /// rows added; the save writes the account, its whole schedule and both deferred rows.
        /// </summary>
        [Fact]
        public void NewAccountIsSavedWithScheduleAndDeferredDown()
        {
            FormKit.AnswerMessages(() =>
            {
                frmFindAccount find = new frmFindAccount();
                find.Show();
                frmNewAccount f = new frmNewAccount(find);
                f.Show();

                frmBuyerSearch bs = new frmBuyerSearch("Buyer", f);
                bs.Show();
                FormKit.Get<TextBox>(bs, "txtSearchText").Text = "Quill";
                // "Quill" is part of the seeded last name, and the database holds only that one
                // buyer, so exactly one row is expected.
                FormKit.Click(bs, "cmdOK");
                Infragistics.Win.UltraWinGrid.UltraGrid buyers = FormKit.Get<Infragistics.Win.UltraWinGrid.UltraGrid>(bs, "lvResults");
                Assert.Equal(1, buyers.Rows.Count);
                buyers.Rows[0].Selected = true;
                // The row must be selected before the double-click; the assert below shows that
                // the pick sets BuyerID on the new account form passed to the search.
                FormKit.DoubleClick(buyers);
                Assert.Equal(lBuyerID, f.BuyerID);
                Assert.Equal("Ana Quillfeather", FormKit.Get<TextBox>(f, "txtBuyerFullName").Text);

                frmVehicleSearch vs = new frmVehicleSearch(f);
                vs.Show();
                FormKit.Get<TextBox>(vs, "txtSearchText").Text = "NA100";
                FormKit.Click(vs, "cmdOK");
                Infragistics.Win.UltraWinGrid.UltraGrid vehicles = FormKit.Get<Infragistics.Win.UltraWinGrid.UltraGrid>(vs, "lvResults");
                vehicles.Rows[0].Selected = true;
                FormKit.DoubleClick(vehicles);
                Assert.Equal(lVehID, f.VehID);

                FormKit.Get<TextBox>(f, "txtAccountNumber").Text = "BH-2001";
                FormKit.Get<Infragistics.Win.UltraWinEditors.UltraCurrencyEditor>(f, "txtLoanAmount").Value = 1200m;
                FormKit.Get<Infragistics.Win.UltraWinEditors.UltraNumericEditor>(f, "txtIntRate").Value = 12.0;
                FormKit.Get<Infragistics.Win.UltraWinGrid.UltraCombo>(f, "ucLoanTerm").Text = "12";
                FormKit.Get<DateTimePicker>(f, "udLoanDate").Value = new DateTime(2024, 1, 15);
                FormKit.Click(f, "cmdCalcLoan");
                // This is the level-payment formula at 1% a month: 1200 × 0.01 / (1 − 1.01^−12) =
                // 12 / 0.11255 ≈ 106.62.
                Assert.Equal("$106.62", FormKit.Get<TextBox>(f, "txtPaymentAmt").Text);
                // Twelve monthly payments starting from 1/15/2024 put the last one on 1/15/2025.
                Assert.Equal("1/15/2025", FormKit.Get<TextBox>(f, "txtFinalDueDate").Text);

                Infragistics.Win.UltraWinEditors.UltraNumericEditor inDays = FormKit.Get<Infragistics.Win.UltraWinEditors.UltraNumericEditor>(f, "txtInDays");
                Infragistics.Win.UltraWinEditors.UltraCurrencyEditor defAmount = FormKit.Get<Infragistics.Win.UltraWinEditors.UltraCurrencyEditor>(f, "txtDefAmount");
                inDays.Value = 30; defAmount.Value = 100m;
                FormKit.Click(f, "cmdAddDeferred");
                inDays.Value = 60; defAmount.Value = 150m;
                FormKit.Click(f, "cmdAddDeferred");
                FormKit.Click(f, "cmdSaveAccount");

                DataTable acct = FormKit.Query("SELECT AcctID, CustomerID, VehicleID, LoanTerm, PaymentAmount, TDefeeredDown FROM tblAccounts WHERE AcctNumber = 'BH-2001'");
                Assert.Equal(1, acct.Rows.Count);
                Assert.Equal(lBuyerID, Convert.ToInt64(acct.Rows[0]["CustomerID"]));
                Assert.Equal(lVehID, Convert.ToInt64(acct.Rows[0]["VehicleID"]));
                Assert.Equal(106.62, Convert.ToDouble(acct.Rows[0]["PaymentAmount"]), 2);
                // The deferred total is the sum of the two rows added above: 100 + 150 = 250.
                Assert.Equal(250.0, Convert.ToDouble(acct.Rows[0]["TDefeeredDown"]), 2);
                string id = acct.Rows[0]["AcctID"].ToString();
                DataTable amort = FormKit.Query("SELECT PmtNo, DueDate FROM tblAcctAmort WHERE AcctID = " + id + " ORDER BY PmtNo");
                Assert.Equal(12, amort.Rows.Count);
                // Row 11 is the twelfth payment and must fall on the final due date shown on the
                // form.
                Assert.Equal(new DateTime(2025, 1, 15), Convert.ToDateTime(amort.Rows[11]["DueDate"]).Date);
                DataTable def = FormKit.Query("SELECT DefInDays, DefDateDue, DefAmount FROM tblDealDefferedDown WHERE AcctID = " + id + " ORDER BY DefInDays");
                Assert.Equal(2, def.Rows.Count);
                // Ordering by DefInDays makes row 1 the 60-day row: 1/15/2024 plus 60 days is
                // 3/15/2024, since February 2024 has 29 days.
                Assert.Equal(new DateTime(2024, 3, 15), Convert.ToDateTime(def.Rows[1]["DefDateDue"]).Date);
                Assert.Equal(150.0, Convert.ToDouble(def.Rows[1]["DefAmount"]), 2);
                find.Close();
            });
        }
    }
}
