using System;
using Xunit;

namespace CalvaLia.Tests
{
	/// <summary>
	/// csBuyer as frmCustomerInfo uses it: insert, load, update, delete.
	/// </summary>
	public class BuyerTests
	{
		public BuyerTests()
		{
			FreshDatabase.Make();
		}

		[Fact]
		public void Customer_is_inserted_loaded_updated_and_deleted()
		{
			csBuyer cBuyer = new csBuyer();
			foreach (var p in typeof(csBuyer).GetProperties())
			{
				if (p.PropertyType == typeof(string) && p.Name != "ErrorReturn")
					p.SetValue(cBuyer, p.Name + " O'Neil");
			}
			cBuyer.ContactBDay = new DateTime(1970, 5, 6);
			cBuyer.SpouseDLExp = new DateTime(2012, 1, 31);
			cBuyer.ContactAge = 39;
			cBuyer.MonthlyGrossIncome = 3250.75;
			cBuyer.InsertCustomer();
			Assert.Equal("", cBuyer.ErrorReturn);
			Assert.True(cBuyer.CustomerID > 0);

			csBuyer cLoaded = new csBuyer();
			cLoaded.CustomerID = cBuyer.CustomerID;
			cLoaded.LoadCustomer();
			Assert.Equal("", cLoaded.ErrorReturn);
			foreach (var p in typeof(csBuyer).GetProperties())
			{
				if (p.Name != "DataOut")
					Assert.Equal(p.GetValue(cBuyer), p.GetValue(cLoaded));
			}

			cLoaded.City = "Fresno";
			cLoaded.UpdateCustomer();
			csBuyer cUpdated = new csBuyer();
			cUpdated.CustomerID = cBuyer.CustomerID;
			cUpdated.LoadCustomer();
			Assert.Equal("Fresno", cUpdated.City);
			Assert.Equal("ContactLastName O'Neil", cUpdated.ContactLastName);

			cUpdated.DeleteCustomer();
			csBuyer cGone = new csBuyer();
			cGone.CustomerID = cBuyer.CustomerID;
			cGone.LoadCustomer();
			Assert.Equal("No Customer Information Found", cGone.ErrorReturn);
		}
	}
}
