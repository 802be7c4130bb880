/*
 * Drives the CalvaLia data classes against database files rebuilt before every test, so a test
 * sees only the rows it writes itself. Each test checks that ErrorReturn stays empty on success,
 * or non-empty when writes fail. It also checks the values that only come out right when the SQL
 * is translated as the data layer expects: joined names, a single TOP 1 row, a blob round trip, a
 * procedure filtered by a date range and the earliest due date.
 */
using System;
using System.Data;
using Xunit;

namespace CalvaLia.Tests
{
	/// <summary>
	/// The CalvaLia classes over PrilaNia.csData and the VistaDB stand-in, with the SQL they send.
	/// </summary>
	public class DataLayerTests
	{
		/// <summary>
		/// xUnit makes a new instance for each test, so this rebuilds the files before every test.
		/// </summary>
		public DataLayerTests()
		{
			FreshDatabase.Make();
		}

		[Fact]
		public void Salesman_list_joins_last_and_first_name_with_plus()
		{
			csEmployees cEmp = new csEmployees();
			cEmp.Firstname = "Ann";
			cEmp.Lastname = "Lee";
			cEmp.Title = "Salesman";
			cEmp.InsertEmployees();
			Assert.Equal("", cEmp.ErrorReturn);

			csEmployees cList = new csEmployees();
			cList.SelectSalesman();
			// Last name, a space, then first name.
			Assert.Equal("Lee Ann", cList.DataOut.Rows[0]["EmployeeName"]);
		}

		[Fact]
		public void Company_row_comes_through_select_top_1()
		{
			csMCI cMCI = new csMCI();
			cMCI.FilleMCITable();
			Assert.Single(cMCI.DataOut.Rows);
			// Convert.ToInt64 accepts whichever integer type the reader gives the column.
			Assert.Equal(1L, Convert.ToInt64(cMCI.DataOut.Rows[0]["SetupID"]));
		}

		[Fact]
		public void Vehicle_picture_is_stored_by_procedure_and_read_back()
		{
			// The bytes include 0 and 255, so the round trip has to keep data that is not text.
			byte[] byImage = { 137, 80, 78, 71, 0, 255 };
			csVehImages cImage = new csVehImages();
			cImage.VehID = 7;
			cImage.VehImgName = "front.png";
			cImage.VehImgDesc = "Front";
			cImage.VehImage = byImage;
			cImage.InsertVehImages();
			Assert.Equal("", cImage.ErrorReturn);
			// A positive id shows that the insert handed back the new row's id.
			Assert.True(cImage.VehImgID > 0);

			csVehImages cLoaded = new csVehImages();
			cLoaded.VehImgID = cImage.VehImgID;
			cLoaded.SelectVehImages();
			Assert.Equal("front.png", cLoaded.VehImgName);
			Assert.Equal(byImage, cLoaded.VehImage);
		}

		[Fact]
		public void Sold_deal_report_runs_its_procedure_over_the_date_range()
		{
			csVehicle cVeh = new csVehicle();
			cVeh.StockNumber = "A100";
			cVeh.Make = "Ford";
			cVeh.InsertVehicle();
			Assert.Equal("", cVeh.ErrorReturn);

			csDealMain cDeal = new csDealMain();
			cDeal.VehID = cVeh.VehicleID;
			cDeal.DealStatus = "Completed";
			// The sale is on the last day of the first range, at 15:30, and the first call must
			// still find it; the second range starts the next day and must find nothing.
			cDeal.SalesDate = new DateTime(2009, 3, 14, 15, 30, 0);
			cDeal.InsertDealMain();
			Assert.Equal("", cDeal.ErrorReturn);

			csReports cReports = new csReports();
			cReports.FinanceDealXML("3/1/2009", "3/14/2009", "Make");
			Assert.Equal("", cReports.ErrorReturn);
			Assert.Single(cReports.DataReturned.Rows);
			Assert.Equal("A100", cReports.DataReturned.Rows[0]["StockNumber"]);

			cReports.FinanceDealXML("3/15/2009", "3/31/2009", "Make");
			Assert.Empty(cReports.DataReturned.Rows);
		}

		[Fact]
		public void Next_payment_is_the_earliest_due_date_from_today_on()
		{
			// The schedule's rows go in out of order, and one is already past.
			DateTime dToday = DateTime.Today;
			foreach (DateTime dDue in new[] { dToday.AddDays(20), dToday.AddDays(1), dToday.AddDays(-1) })
			{
				PrilaNia.csData oData = new PrilaNia.csData();
				oData.ConnVistaDB = new csGlobal().Conn;
				oData.SQL = "INSERT INTO tblAcctAmort (AcctID, DueDate) VALUES (1, @DueDate)";
				// The due date goes in as M/d/yyyy text, which the parameter conversion stores as
				// ISO text so that it compares as a date.
				oData.SetSQLParameter("@DueDate", dDue.ToString("M/d/yyyy", System.Globalization.CultureInfo.InvariantCulture));
				oData.UpdateDataParams();
				Assert.Equal("", oData.ErrorReturn);
			}

			csPayments cPayment = new csPayments();
			cPayment.AcctID = 1;
			cPayment.LoadNextPayment();
			// The row for yesterday is past, and the row 20 days out is later than tomorrow's.
			Assert.Equal(dToday.AddDays(1), cPayment.NextPayment);
		}

		[Fact]
		public void Account_schedule_and_deferred_rows_that_cannot_be_written_report_an_error()
		{
			csAccount cAcct = new csAccount();
			cAcct.AcctNumber = "1001";
			cAcct.InsertAccount();
			Assert.Equal("", cAcct.ErrorReturn);

			csFinance cFinance = new csFinance();
			cFinance.Payments = 2;
			cFinance.IntRate = 10;
			cFinance.Principal = 1000;
			cFinance.StartDate = new DateTime(2009, 4, 1);
			// Two payments at 10% on 1000 from 2009-04-01 give the schedule that
			// InsertAmortSchedule is asked to write.
			cFinance.ReturnPaymentAmt();
			cFinance.Return78AmortSchedule();
			DataTable dtDeferred = new DataTable();
			dtDeferred.Columns.Add("Due In Days", typeof(int));
			dtDeferred.Columns.Add("Date Due", typeof(DateTime));
			dtDeferred.Columns.Add("Deferred Amount", typeof(double));
			dtDeferred.Rows.Add(30, new DateTime(2009, 5, 1), 250.0);
			DataTable dtDeferredIDs = new DataTable();
			dtDeferredIDs.Columns.Add("DefferedDownID", typeof(long));
			dtDeferredIDs.Rows.Add(1L);

			// The database refuses every write to the two tables.
			foreach (string sTable in new[] { "tblAcctAmort", "tblDealDefferedDown" })
			{
				PrilaNia.csData oData = new PrilaNia.csData();
				oData.ConnVistaDB = new csGlobal().Conn;
				// With both tables gone, every later write to them fails.
				oData.SQL = "DROP TABLE " + sTable;
				oData.UpdateDataVistaDB();
				Assert.Equal("", oData.ErrorReturn);
			}

			cAcct.InsertAmortSchedule(cFinance.AmortSch);
			// Each call must report the failure through ErrorReturn rather than throw.
			Assert.NotEqual("", cAcct.ErrorReturn);

			csAccount cDeferred = new csAccount();
			cDeferred.InsertDeferredDown(dtDeferred);
			Assert.NotEqual("", cDeferred.ErrorReturn);

			csAccount cLink = new csAccount();
			cLink.UpdateDefferedDown(dtDeferredIDs, cAcct.AcctID);
			Assert.NotEqual("", cLink.ErrorReturn);
		}
	}
}
