/*
 * Covers the vehicle details form that opens from an account. Each test's constructor rebuilds the
 * database through FormKit, then inserts a vehicle with an accessories row, a buyer, and an
 * account linking the two. The test opens the account's detail form and then the vehicle form from
 * it. It saves a changed engine and reads it back from tblVehicles, then prints and exports the
 * report preview to text to check the vehicle's stock number and VIN.
 */
using System;
using System.Data;
using System.IO;
using System.Windows.Forms;
using Xunit;

namespace TELTETOR.Tests
{
    [Collection("TELTETOR")]
    public class VehicleTests
    {
        private long lAcctID;
        private long lVehID;

        public VehicleTests()
        {
            FormKit.FreshDatabase();
            CalvaLia.csVehicle v = new CalvaLia.csVehicle();
            v.StockNumber = "VT200";
            v.VinNumber = "2GTEST00000000002";
            v.VehicleYear = "2012";
            v.Make = "MakeC";
            v.Model = "ModelD";
            v.Engine = "V6";
            v.Sold = "Yes";
            v.InsertVehicle();
            lVehID = v.VehicleID;
            CalvaLia.csVehAccessories a = new CalvaLia.csVehAccessories();
            a.VehID = lVehID;
            // The accessories row is tied to the vehicle only by VehID; no other field is set.
            a.InsertVehAccessories();
            CalvaLia.csBuyer b = new CalvaLia.csBuyer();
            b.ContactFirstName = "Ben";
            b.ContactLastName = "Harrowgate";
            b.InsertCustomer();
            CalvaLia.csAccount c = new CalvaLia.csAccount();
            c.AcctNumber = "VT-1";
            c.VehicleID = lVehID;
            c.CustomerID = b.CustomerID;
            c.AcctStatus = 1;
            c.LoanTerm = 12;
            // AcctID is read after the insert, so the test can open this account's detail form.
            c.InsertAccount();
            lAcctID = c.AcctID;
        }

        private frmVehicle OpenVehicle(frmAcctDetail detail)
        {
            // The vehicle form takes its ID from the detail form, so this also checks that the
            // detail form loaded the account's vehicle.
            frmVehicle f = new frmVehicle(detail.VehID, detail);
            f.Show();
            return f;
        }

        /// <summary>
        /// Vehicle details: the account's vehicle opens with its record, a changed field is saved to the
        /// database, and Print runs rptVehDetails into the preview.
        /// </summary>
        [Fact]
        public void AccountVehicleOpensSavesAndPrints()
        {
            FormKit.AnswerMessages(() =>
            {
                frmAcctDetail detail = frmAcctDetail.GetChildInstance(lAcctID);
                detail.Show();
                frmVehicle f = OpenVehicle(detail);
                Assert.Equal("VT200", FormKit.Get<TextBox>(f, "txtvdStockNumber").Text);
                Assert.Equal("V6", FormKit.Get<TextBox>(f, "txtvdEngine").Text);

                FormKit.Get<TextBox>(f, "txtvdEngine").Text = "V8 Turbo";
                FormKit.Click(f, "cmdSave");
                DataTable dt = FormKit.Query("SELECT Engine FROM tblVehicles WHERE VehicleID = " + lVehID);
                // The value is read straight from the table, so the assert passes only if cmdSave
                // wrote to the database, not just to the form.
                Assert.Equal("V8 Turbo", dt.Rows[0]["Engine"].ToString());

                // A new vehicle form is opened after the save, so Print runs from a freshly loaded
                // form.
                f = OpenVehicle(detail);
                FormKit.Click(f, "cmdPrint");
                frmReportPreview preview = null;
                // The preview is found among the open forms; if several are open, the last one in
                // the list is used.
                foreach (Form o in Application.OpenForms) if (o is frmReportPreview) preview = (frmReportPreview)o;
                Assert.NotNull(preview);
                DataDynamics.ActiveReports.Viewer.Viewer viewer = FormKit.Get<DataDynamics.ActiveReports.Viewer.Viewer>(preview, "arvMain");
                string file = Path.Combine(Path.GetTempPath(), "vehdetails.txt");
                // Exporting the viewer's document to plain text lets the report's content be
                // checked as a string.
                new DataDynamics.ActiveReports.Export.Text.TextExport().Export(viewer.Document, file);
                string text = File.ReadAllText(file);
                Assert.Contains("VT200", text);
                Assert.Contains("2GTEST00000000002", text);
                preview.Close();
                f.Close();
                detail.Close();
            });
        }
    }
}
