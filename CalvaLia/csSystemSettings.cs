/*
 * Keeps one in-memory copy of a settings record (fees, tax rates, taxable flags, and inventory and
 * loan defaults) and moves it to and from tblSystemSettings. The Return...SQL getters build SQL
 * text from the current field values each time they are read. The four action methods each build
 * that text, get a connection from a new csGlobal, and hand both to a new csData that runs the
 * statement. SelectSystemSettings copies the first returned row into the properties, and
 * InsertSystemSettings records the new ID. Set the properties before calling Update or Insert,
 * because the SQL is built at call time. Failures land in ErrorReturn, which none of these methods
 * reset.
 */
using System;
using System.Data;
using System.Globalization;
using PrilaNia;


namespace CalvaLia
{
	/// <summary>
	/// Summary description for csSystemSettings.
	/// </summary>
	public class csSystemSettings
	{
		/// <summary>
		/// Holds the table from the last successful select or insert. A failed call leaves the
		/// previous table in place.
		/// </summary>
		private DataTable dtDataOut;
		/// <summary>
		/// An empty string means no failure has been recorded. Any of the four action methods
		/// copies the data layer's message here when its call fails, and a later success does not
		/// clear it.
		/// </summary>
		private string sErrorReturn = "";

		/// <summary>
		/// Starts at 1 until SelectSystemSettings or InsertSystemSettings replaces it. It is not
		/// used by the update or delete SQL.
		/// </summary>
		private long lSystemSetupID = 1;
		/// <summary>
		/// Each setting field from here down maps to the column of the same name. A new setting
		/// must be added to the select list, the update SET list, the insert column list, the
		/// insert value list at the matching position, and the copy step in SelectSystemSettings.
		/// </summary>
		private double dLicenseFeePercent;
		private double dRegistrationFee;
		private double dWeightFee;
		private double dTireWasteFee;
		private double dSmogExemptionFee;
		private double dDocumentStampFee;
		private double dDocumentFee;
		private double dDealerSmogFee;
		private double dSmogCertFee;
		private double dVehicleTitleFee;
		private double dDocumentFilingFee;
		private double dDefaultTaxRate;
		private double dDefaultStateTaxRate;
		private double dDefaultOtherTaxRate;
		private bool bWarrantyTaxable;
		private bool bMiscellaneousTaxable;
		private bool bPaidOtherTaxable;
		private bool bTradeInRebateTaxable;
		private double dTradeInTaxRebateRate;
		private double dLuxuryTaxRate;
		private double dLuxuryTaxFloorAmt;
		private double dLocalTaxRate;
		private double dLocalTaxCeilingAmt;
		/// <summary>
		/// The string defaults start empty rather than null. A setter can still store null, and
		/// SqlText writes that as an empty literal ''.
		/// </summary>
		private string sVehicleTypeDefault = "";
		private string sInventoryTypeDefault = "";
		private string sNewUsedDefault = "";
		private double dDealerPackDefault;
		private bool bUseAutoStockNumbering;
		/// <summary>
		/// The long fields are added to the SQL unquoted, by plain concatenation. For example, 1000
		/// becomes StartingStockNumber = 1000.
		/// </summary>
		private long lStartingStockNumber;
		private string sPayPeriodDefault = "";
		private long lLoanTermDefault;
		private long lFirstDueInDefault;
		private string sDealTypeDefault = "";
		private long lLenderDefault;
		private string sPaymentRoundingDefault = "";
		private string sInterestTypeDefault = "";
		private double dInterestRateDefault;
		private bool bUseOddDayCalculations;
		private bool bAllowPrePaids;
		private bool bChargeInterestOnPrePaids;

		/// <summary>
		/// A caller can replace this table. The next successful Select or Insert overwrites it.
		/// </summary>
		public DataTable DataOut
		{
			get{return dtDataOut;}
			set{dtDataOut = value;}
		}

		/// <summary>
		/// The public setter is the only way to put this back to empty. A caller that checks it
		/// after a call should clear it first, because the action methods write to it only on
		/// failure.
		/// </summary>
		public string ErrorReturn
		{
			get{return sErrorReturn;}
			set{sErrorReturn = value;}
		}

		/// <summary>
		/// Select and Insert overwrite this value. Setting it by hand does not choose which row the
		/// update or delete SQL touches.
		/// </summary>
		public long SystemSetupID
		{
			get{return lSystemSetupID;}
			set{lSystemSetupID = value;}
		}

		public double LicenseFeePercent
		{
			get{return dLicenseFeePercent;}
			set{dLicenseFeePercent = value;}
		}

		public double RegistrationFee
		{
			get{return dRegistrationFee;}
			set{dRegistrationFee = value;}
		}

		public double WeightFee
		{
			get{return dWeightFee;}
			set{dWeightFee = value;}
		}

		public double TireWasteFee
		{
			get{return dTireWasteFee;}
			set{dTireWasteFee = value;}
		}

		public double SmogExemptionFee
		{
			get{return dSmogExemptionFee;}
			set{dSmogExemptionFee = value;}
		}

		public double DocumentStampFee
		{
			get{return dDocumentStampFee;}
			set{dDocumentStampFee = value;}
		}

		public double DocumentFee
		{
			get{return dDocumentFee;}
			set{dDocumentFee = value;}
		}

		public double DealerSmogFee
		{
			get{return dDealerSmogFee;}
			set{dDealerSmogFee = value;}
		}

		public double SmogCertFee
		{
			get{return dSmogCertFee;}
			set{dSmogCertFee = value;}
		}

		public double VehicleTitleFee
		{
			get{return dVehicleTitleFee;}
			set{dVehicleTitleFee = value;}
		}

		public double DocumentFilingFee
		{
			get{return dDocumentFilingFee;}
			set{dDocumentFilingFee = value;}
		}

		/// <summary>
		/// This rate and the others are stored and written back exactly as given. No range or unit
		/// is checked anywhere in this class.
		/// </summary>
		public double DefaultTaxRate
		{
			get{return dDefaultTaxRate;}
			set{dDefaultTaxRate = value;}
		}

		public double DefaultStateTaxRate
		{
			get{return dDefaultStateTaxRate;}
			set{dDefaultStateTaxRate = value;}
		}

		public double DefaultOtherTaxRate
		{
			get{return dDefaultOtherTaxRate;}
			set{dDefaultOtherTaxRate = value;}
		}

		/// <summary>
		/// This flag and the other booleans are written into the update and insert SQL as the words
		/// True or False.
		/// </summary>
		public bool WarrantyTaxable
		{
			get{return bWarrantyTaxable;}
			set{bWarrantyTaxable = value;}
		}

		public bool MiscellaneousTaxable
		{
			get{return bMiscellaneousTaxable;}
			set{bMiscellaneousTaxable = value;}
		}

		public bool PaidOtherTaxable
		{
			get{return bPaidOtherTaxable;}
			set{bPaidOtherTaxable = value;}
		}

		public bool TradeInRebateTaxable
		{
			get{return bTradeInRebateTaxable;}
			set{bTradeInRebateTaxable = value;}
		}

		public double TradeInTaxRebateRate
		{
			get{return dTradeInTaxRebateRate;}
			set{dTradeInTaxRebateRate = value;}
		}

		public double LuxuryTaxRate
		{
			get{return dLuxuryTaxRate;}
			set{dLuxuryTaxRate = value;}
		}

		public double LuxuryTaxFloorAmt
		{
			get{return dLuxuryTaxFloorAmt;}
			set{dLuxuryTaxFloorAmt = value;}
		}

		public double LocalTaxRate
		{
			get{return dLocalTaxRate;}
			set{dLocalTaxRate = value;}
		}

		public double LocalTaxCeilingAmt
		{
			get{return dLocalTaxCeilingAmt;}
			set{dLocalTaxCeilingAmt = value;}
		}

		public string VehicleTypeDefault
		{
			get{return sVehicleTypeDefault;}
			set{sVehicleTypeDefault = value;}
		}

		public string InventoryTypeDefault
		{
			get{return sInventoryTypeDefault;}
			set{sInventoryTypeDefault = value;}
		}

		public string NewUsedDefault
		{
			get{return sNewUsedDefault;}
			set{sNewUsedDefault = value;}
		}

		/// <summary>
		/// This is a double, so it goes through the invariant-culture formatting in both writers,
		/// like the fees.
		/// </summary>
		public double DealerPackDefault
		{
			get{return dDealerPackDefault;}
			set{dDealerPackDefault = value;}
		}

		/// <summary>
		/// This is read back through Convert.ToBoolean, so its stored form must come back as True
		/// or False text.
		/// </summary>
		public bool UseAutoStockNumbering
		{
			get{return bUseAutoStockNumbering;}
			set{bUseAutoStockNumbering = value;}
		}

		public long StartingStockNumber
		{
			get{return lStartingStockNumber;}
			set{lStartingStockNumber = value;}
		}

		public string PayPeriodDefault
		{
			get{return sPayPeriodDefault;}
			set{sPayPeriodDefault = value;}
		}

		public long LoanTermDefault
		{
			get{return lLoanTermDefault;}
			set{lLoanTermDefault = value;}
		}

		public long FirstDueInDefault
		{
			get{return lFirstDueInDefault;}
			set{lFirstDueInDefault = value;}
		}

		public string DealTypeDefault
		{
			get{return sDealTypeDefault;}
			set{sDealTypeDefault = value;}
		}

		public long LenderDefault
		{
			get{return lLenderDefault;}
			set{lLenderDefault = value;}
		}

		public string PaymentRoundingDefault
		{
			get{return sPaymentRoundingDefault;}
			set{sPaymentRoundingDefault = value;}
		}

		public string InterestTypeDefault
		{
			get{return sInterestTypeDefault;}
			set{sInterestTypeDefault = value;}
		}

		public double InterestRateDefault
		{
			get{return dInterestRateDefault;}
			set{dInterestRateDefault = value;}
		}

		/// <summary>
		/// Like the other flags, a NULL in this column leaves the current value in place when
		/// SelectSystemSettings runs.
		/// </summary>
		public bool UseOddDayCalculations
		{
			get{return bUseOddDayCalculations;}
			set{bUseOddDayCalculations = value;}
		}

		public bool AllowPrePaids
		{
			get{return bAllowPrePaids;}
			set{bAllowPrePaids = value;}
		}

		public bool ChargeInterestOnPrePaids
		{
			get{return bChargeInterestOnPrePaids;}
			set{bChargeInterestOnPrePaids = value;}
		}

		/// <summary>
		/// Doubles single quotes so a string value stays inside its SQL literal, and turns null
		/// into an empty literal. For example, O'Neil becomes O''Neil.
		/// </summary>
		private static string SqlText(string sValue)
		{
			// The caller adds the surrounding quotes; this method returns only the escaped inner
			// text. For example, the text ab'c comes back as ab''c.
			return sValue == null ? "" : sValue.Replace("'", "''");
		}

		/// <summary>
		/// Reads every settings row with no WHERE clause. SelectSystemSettings uses only the first
		/// row returned.
		/// </summary>
		public string ReturnSelectSystemSettingsSQL
		{
			get
			{
				string sSQL = "";

				sSQL = "SELECT ";
				// SelectSystemSettings reads the row by these exact column names. Renaming one
				// here without renaming the matching lookup makes the DataRow indexer throw.
				sSQL = sSQL + "SystemSetupID ";
				sSQL = sSQL + ",LicenseFeePercent ";
				sSQL = sSQL + ",RegistrationFee ";
				sSQL = sSQL + ",WeightFee ";
				sSQL = sSQL + ",TireWasteFee ";
				sSQL = sSQL + ",SmogExemptionFee ";
				sSQL = sSQL + ",DocumentStampFee ";
				sSQL = sSQL + ",DocumentFee ";
				sSQL = sSQL + ",DealerSmogFee ";
				sSQL = sSQL + ",SmogCertFee ";
				sSQL = sSQL + ",VehicleTitleFee ";
				sSQL = sSQL + ",DocumentFilingFee ";
				sSQL = sSQL + ",DefaultTaxRate ";
				sSQL = sSQL + ",DefaultStateTaxRate ";
				sSQL = sSQL + ",DefaultOtherTaxRate ";
				sSQL = sSQL + ",WarrantyTaxable ";
				sSQL = sSQL + ",MiscellaneousTaxable ";
				sSQL = sSQL + ",PaidOtherTaxable ";
				sSQL = sSQL + ",TradeInRebateTaxable ";
				sSQL = sSQL + ",TradeInTaxRebateRate ";
				sSQL = sSQL + ",LuxuryTaxRate ";
				sSQL = sSQL + ",LuxuryTaxFloorAmt ";
				sSQL = sSQL + ",LocalTaxRate ";
				sSQL = sSQL + ",LocalTaxCeilingAmt ";
				sSQL = sSQL + ",VehicleTypeDefault ";
				sSQL = sSQL + ",InventoryTypeDefault ";
				sSQL = sSQL + ",NewUsedDefault ";
				sSQL = sSQL + ",DealerPackDefault ";
				sSQL = sSQL + ",UseAutoStockNumbering ";
				sSQL = sSQL + ",StartingStockNumber ";
				sSQL = sSQL + ",PayPeriodDefault ";
				sSQL = sSQL + ",LoanTermDefault ";
				sSQL = sSQL + ",FirstDueInDefault ";
				sSQL = sSQL + ",DealTypeDefault ";
				sSQL = sSQL + ",LenderDefault ";
				sSQL = sSQL + ",PaymentRoundingDefault ";
				sSQL = sSQL + ",InterestTypeDefault ";
				sSQL = sSQL + ",InterestRateDefault ";
				sSQL = sSQL + ",UseOddDayCalculations ";
				sSQL = sSQL + ",AllowPrePaids ";
				sSQL = sSQL + ",ChargeInterestOnPrePaids ";
				// With no ORDER BY, the database decides which row comes first when the table
				// holds more than one.
				sSQL = sSQL + "FROM tblSystemSettings ";
				
				return sSQL;
			}
		}

		/// <summary>
		/// This UPDATE has no WHERE clause, so it writes the same values into every row of
		/// tblSystemSettings.
		/// </summary>
		public string ReturnUpdateSystemSettingsSQL
		{
			get
			{
				string sSQL = "";

				// The SET list is assembled one column at a time. Only the first assignment has no
				// leading comma.
				sSQL = "Update ";
				sSQL = sSQL + "tblSystemSettings ";
				sSQL = sSQL + "Set ";
				// Doubles are added in invariant-culture form. Booleans become the text True or
				// False, so the database must accept those words as boolean literals.
				sSQL = sSQL + "LicenseFeePercent = " + dLicenseFeePercent.ToString(CultureInfo.InvariantCulture);
				// Invariant formatting keeps a dot as the decimal separator. For example, 7.25
				// stays 7.25 even under a culture that would print 7,25, where the comma would
				// split the SET list.
				sSQL = sSQL + ", RegistrationFee = " + dRegistrationFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", WeightFee = " + dWeightFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", TireWasteFee = " + dTireWasteFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", SmogExemptionFee = " + dSmogExemptionFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", DocumentStampFee = " + dDocumentStampFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", DocumentFee = " + dDocumentFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", DealerSmogFee = " + dDealerSmogFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", SmogCertFee = " + dSmogCertFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", VehicleTitleFee = " + dVehicleTitleFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", DocumentFilingFee = " + dDocumentFilingFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", DefaultTaxRate = " + dDefaultTaxRate.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", DefaultStateTaxRate = " + dDefaultStateTaxRate.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", DefaultOtherTaxRate = " + dDefaultOtherTaxRate.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", WarrantyTaxable = " + bWarrantyTaxable;
				sSQL = sSQL + ", MiscellaneousTaxable = " + bMiscellaneousTaxable;
				sSQL = sSQL + ", PaidOtherTaxable = " + bPaidOtherTaxable;
				sSQL = sSQL + ", TradeInRebateTaxable = " + bTradeInRebateTaxable;
				sSQL = sSQL + ", TradeInTaxRebateRate = " + dTradeInTaxRebateRate.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", LuxuryTaxRate = " + dLuxuryTaxRate.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", LuxuryTaxFloorAmt = " + dLuxuryTaxFloorAmt.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", LocalTaxRate = " + dLocalTaxRate.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", LocalTaxCeilingAmt = " + dLocalTaxCeilingAmt.ToString(CultureInfo.InvariantCulture);
				// Text columns are quoted, with embedded quotes doubled by SqlText. Numeric and
				// boolean columns are left unquoted.
				sSQL = sSQL + ", VehicleTypeDefault = '" + SqlText(sVehicleTypeDefault) + "'";
				sSQL = sSQL + ", InventoryTypeDefault = '" + SqlText(sInventoryTypeDefault) + "'";
				sSQL = sSQL + ", NewUsedDefault = '" + SqlText(sNewUsedDefault) + "'";
				sSQL = sSQL + ", DealerPackDefault = " + dDealerPackDefault.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", UseAutoStockNumbering = " + bUseAutoStockNumbering;
				// Long values have no fractional part, so they are concatenated without a culture
				// argument.
				sSQL = sSQL + ", StartingStockNumber = " + lStartingStockNumber;
				sSQL = sSQL + ", PayPeriodDefault = '" + SqlText(sPayPeriodDefault) + "'";
				sSQL = sSQL + ", LoanTermDefault = " + lLoanTermDefault;
				sSQL = sSQL + ", FirstDueInDefault = " + lFirstDueInDefault;
				sSQL = sSQL + ", DealTypeDefault = '" + SqlText(sDealTypeDefault) + "'";
				sSQL = sSQL + ", LenderDefault = " + lLenderDefault;
				sSQL = sSQL + ", PaymentRoundingDefault = '" + SqlText(sPaymentRoundingDefault) + "'";
				sSQL = sSQL + ", InterestTypeDefault = '" + SqlText(sInterestTypeDefault) + "'";
				sSQL = sSQL + ", InterestRateDefault = " + dInterestRateDefault.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", UseOddDayCalculations = " + bUseOddDayCalculations;
				sSQL = sSQL + ", AllowPrePaids = " + bAllowPrePaids;
				sSQL = sSQL + ", ChargeInterestOnPrePaids = " + bChargeInterestOnPrePaids;
				
				// For example, with LicenseFeePercent 0.65 and RegistrationFee 30, the text starts
				// "Update tblSystemSettings Set LicenseFeePercent = 0.65, RegistrationFee = 30".
				// There is no trailing separator after ChargeInterestOnPrePaids.
				return sSQL;
			}
		}

		/// <summary>
		/// SystemSetupID is not in the column list, so the database must supply it. The value list
		/// must stay in the same order as the column list above it.
		/// </summary>
		public string ReturnInsertSystemSettingsSQL
		{
			get
			{
				string sSQL = "";

				// The insert names 40 columns and supplies 40 values. A change to one list must be
				// mirrored in the other at the same position.
				sSQL = "Insert Into ";
				sSQL = sSQL + "tblSystemSettings ";
				sSQL = sSQL + "( ";
				sSQL = sSQL + "LicenseFeePercent ";
				sSQL = sSQL + ",RegistrationFee ";
				sSQL = sSQL + ",WeightFee ";
				sSQL = sSQL + ",TireWasteFee ";
				sSQL = sSQL + ",SmogExemptionFee ";
				sSQL = sSQL + ",DocumentStampFee ";
				sSQL = sSQL + ",DocumentFee ";
				sSQL = sSQL + ",DealerSmogFee ";
				sSQL = sSQL + ",SmogCertFee ";
				sSQL = sSQL + ",VehicleTitleFee ";
				sSQL = sSQL + ",DocumentFilingFee ";
				sSQL = sSQL + ",DefaultTaxRate ";
				sSQL = sSQL + ",DefaultStateTaxRate ";
				sSQL = sSQL + ",DefaultOtherTaxRate ";
				sSQL = sSQL + ",WarrantyTaxable ";
				sSQL = sSQL + ",MiscellaneousTaxable ";
				sSQL = sSQL + ",PaidOtherTaxable ";
				sSQL = sSQL + ",TradeInRebateTaxable ";
				sSQL = sSQL + ",TradeInTaxRebateRate ";
				sSQL = sSQL + ",LuxuryTaxRate ";
				sSQL = sSQL + ",LuxuryTaxFloorAmt ";
				sSQL = sSQL + ",LocalTaxRate ";
				sSQL = sSQL + ",LocalTaxCeilingAmt ";
				sSQL = sSQL + ",VehicleTypeDefault ";
				sSQL = sSQL + ",InventoryTypeDefault ";
				sSQL = sSQL + ",NewUsedDefault ";
				sSQL = sSQL + ",DealerPackDefault ";
				sSQL = sSQL + ",UseAutoStockNumbering ";
				sSQL = sSQL + ",StartingStockNumber ";
				sSQL = sSQL + ",PayPeriodDefault ";
				sSQL = sSQL + ",LoanTermDefault ";
				sSQL = sSQL + ",FirstDueInDefault ";
				sSQL = sSQL + ",DealTypeDefault ";
				sSQL = sSQL + ",LenderDefault ";
				sSQL = sSQL + ",PaymentRoundingDefault ";
				sSQL = sSQL + ",InterestTypeDefault ";
				sSQL = sSQL + ",InterestRateDefault ";
				sSQL = sSQL + ",UseOddDayCalculations ";
				sSQL = sSQL + ",AllowPrePaids ";
				sSQL = sSQL + ",ChargeInterestOnPrePaids ";
				// This closes the column list. The value list that follows must start with
				// LicenseFeePercent, as this one does.
				sSQL = sSQL + ")  ";
				sSQL = sSQL + "Values ";
				sSQL = sSQL + "( ";
				// The first value has no leading comma, to match the first column name.
				sSQL = sSQL + dLicenseFeePercent.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dRegistrationFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dWeightFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dTireWasteFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dSmogExemptionFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dDocumentStampFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dDocumentFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dDealerSmogFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dSmogCertFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dVehicleTitleFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dDocumentFilingFee.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dDefaultTaxRate.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dDefaultStateTaxRate.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dDefaultOtherTaxRate.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + bWarrantyTaxable;
				sSQL = sSQL + ", " + bMiscellaneousTaxable;
				sSQL = sSQL + ", " + bPaidOtherTaxable;
				sSQL = sSQL + ", " + bTradeInRebateTaxable;
				sSQL = sSQL + ", " + dTradeInTaxRebateRate.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dLuxuryTaxRate.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dLuxuryTaxFloorAmt.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dLocalTaxRate.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + dLocalTaxCeilingAmt.ToString(CultureInfo.InvariantCulture);
				// Text values are wrapped in quotes after SqlText escapes them. The trailing space
				// inside the SQL is only whitespace between tokens.
				sSQL = sSQL + ", '" + SqlText(sVehicleTypeDefault) + "' ";
				sSQL = sSQL + ", '" + SqlText(sInventoryTypeDefault) + "' ";
				sSQL = sSQL + ", '" + SqlText(sNewUsedDefault) + "' ";
				sSQL = sSQL + ", " + dDealerPackDefault.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + bUseAutoStockNumbering;
				sSQL = sSQL + ", " + lStartingStockNumber;
				sSQL = sSQL + ", '" + SqlText(sPayPeriodDefault) + "' ";
				sSQL = sSQL + ", " + lLoanTermDefault;
				sSQL = sSQL + ", " + lFirstDueInDefault;
				sSQL = sSQL + ", '" + SqlText(sDealTypeDefault) + "' ";
				sSQL = sSQL + ", " + lLenderDefault;
				sSQL = sSQL + ", '" + SqlText(sPaymentRoundingDefault) + "' ";
				sSQL = sSQL + ", '" + SqlText(sInterestTypeDefault) + "' ";
				sSQL = sSQL + ", " + dInterestRateDefault.ToString(CultureInfo.InvariantCulture);
				sSQL = sSQL + ", " + bUseOddDayCalculations;
				sSQL = sSQL + ", " + bAllowPrePaids;
				sSQL = sSQL + ", " + bChargeInterestOnPrePaids;
				// This closes the value list. Nothing is appended after it, so the whole statement
				// is one INSERT.
				sSQL = sSQL + ") ";
	
				return sSQL;
			}
		}

		/// <summary>
		/// Deletes every row of tblSystemSettings, because there is no WHERE clause.
		/// </summary>
		public string ReturnDeleteSystemSettingsSQL
		{
			get
			{
				string sSQL = "";

				// The result is "Delete FROM tblSystemSettings", which the data layer runs through
				// its update call.
				sSQL = "Delete ";
				sSQL = sSQL + "FROM tblSystemSettings ";

				return sSQL;
			}
		}

		/// <summary>
		/// Copies the first returned row into the properties. A column whose value reads as empty
		/// text leaves its property unchanged. If no rows come back, every property keeps its
		/// current value. A value that cannot be converted throws from Convert.
		/// </summary>
		public void SelectSystemSettings()
		{
			string sSQL = ReturnSelectSystemSettingsSQL;
			// A fresh csGlobal is created on each call only to read its Conn value, which is
			// passed to csData below.
			csGlobal cGlobals = new csGlobal();

			
			csData oData = new csData();
			System.Data.DataRow drRow = null;
			// Both the SQL text and the connection are assigned before FillDataTableVistaDB runs,
			// so their order between these two lines does not matter.
			oData.SQL = sSQL;
			oData.ConnVistaDB = cGlobals.Conn;
			oData.FillDataTableVistaDB();
			
			// Only an empty error string counts as success. DataOut is read only on this branch.
			if (oData.ErrorReturn == "")
			{
				// The stored table is replaced even when it has no rows.
				dtDataOut = oData.DataOut;
				
				// An empty table is not treated as an error. The defaults in the fields stay in
				// place.
				if (dtDataOut.Rows.Count != 0)
				{
					drRow = dtDataOut.Rows[0];
					// DBNull.Value.ToString() returns an empty string, so a database NULL takes
					// this skip path too.
					if(drRow["SystemSetupID"].ToString() != "")
					{
						// Convert.ToInt64 parses the text with the current culture. A value with a
						// fractional part or non-digit text throws.
						SystemSetupID = System.Convert.ToInt64(drRow["SystemSetupID"].ToString());
					}
					if(drRow["LicenseFeePercent"].ToString() != "")
					{
						// The cell is formatted to text and parsed back with the same current
						// culture, so the two steps agree. For example, a stored 7.25 becomes the
						// text 7.25 and then the double 7.25 again.
						LicenseFeePercent = System.Convert.ToDouble(drRow["LicenseFeePercent"].ToString());
					}
					if(drRow["RegistrationFee"].ToString() != "")
					{
						RegistrationFee = System.Convert.ToDouble(drRow["RegistrationFee"].ToString());
					}
					if(drRow["WeightFee"].ToString() != "")
					{
						WeightFee = System.Convert.ToDouble(drRow["WeightFee"].ToString());
					}
					if(drRow["TireWasteFee"].ToString() != "")
					{
						TireWasteFee = System.Convert.ToDouble(drRow["TireWasteFee"].ToString());
					}
					if(drRow["SmogExemptionFee"].ToString() != "")
					{
						SmogExemptionFee = System.Convert.ToDouble(drRow["SmogExemptionFee"].ToString());
					}
					if(drRow["DocumentStampFee"].ToString() != "")
					{
						DocumentStampFee = System.Convert.ToDouble(drRow["DocumentStampFee"].ToString());
					}
					if(drRow["DocumentFee"].ToString() != "")
					{
						DocumentFee = System.Convert.ToDouble(drRow["DocumentFee"].ToString());
					}
					if(drRow["DealerSmogFee"].ToString() != "")
					{
						DealerSmogFee = System.Convert.ToDouble(drRow["DealerSmogFee"].ToString());
					}
					if(drRow["SmogCertFee"].ToString() != "")
					{
						SmogCertFee = System.Convert.ToDouble(drRow["SmogCertFee"].ToString());
					}
					if(drRow["VehicleTitleFee"].ToString() != "")
					{
						VehicleTitleFee = System.Convert.ToDouble(drRow["VehicleTitleFee"].ToString());
					}
					if(drRow["DocumentFilingFee"].ToString() != "")
					{
						DocumentFilingFee = System.Convert.ToDouble(drRow["DocumentFilingFee"].ToString());
					}
					if(drRow["DefaultTaxRate"].ToString() != "")
					{
						DefaultTaxRate = System.Convert.ToDouble(drRow["DefaultTaxRate"].ToString());
					}
					if(drRow["DefaultStateTaxRate"].ToString() != "")
					{
						DefaultStateTaxRate = System.Convert.ToDouble(drRow["DefaultStateTaxRate"].ToString());
					}
					if(drRow["DefaultOtherTaxRate"].ToString() != "")
					{
						DefaultOtherTaxRate = System.Convert.ToDouble(drRow["DefaultOtherTaxRate"].ToString());
					}
					// If the column is a boolean type, its ToString gives True or False, which the
					// conversion below accepts.
					if(drRow["WarrantyTaxable"].ToString() != "")
					{
						// Convert.ToBoolean on a string accepts only "True" or "False", ignoring
						// case. Any other text, such as "1", throws a FormatException.
						WarrantyTaxable = System.Convert.ToBoolean(drRow["WarrantyTaxable"].ToString());
					}
					if(drRow["MiscellaneousTaxable"].ToString() != "")
					{
						MiscellaneousTaxable = System.Convert.ToBoolean(drRow["MiscellaneousTaxable"].ToString());
					}
					if(drRow["PaidOtherTaxable"].ToString() != "")
					{
						PaidOtherTaxable = System.Convert.ToBoolean(drRow["PaidOtherTaxable"].ToString());
					}
					if(drRow["TradeInRebateTaxable"].ToString() != "")
					{
						TradeInRebateTaxable = System.Convert.ToBoolean(drRow["TradeInRebateTaxable"].ToString());
					}
					if(drRow["TradeInTaxRebateRate"].ToString() != "")
					{
						TradeInTaxRebateRate = System.Convert.ToDouble(drRow["TradeInTaxRebateRate"].ToString());
					}
					if(drRow["LuxuryTaxRate"].ToString() != "")
					{
						LuxuryTaxRate = System.Convert.ToDouble(drRow["LuxuryTaxRate"].ToString());
					}
					if(drRow["LuxuryTaxFloorAmt"].ToString() != "")
					{
						LuxuryTaxFloorAmt = System.Convert.ToDouble(drRow["LuxuryTaxFloorAmt"].ToString());
					}
					if(drRow["LocalTaxRate"].ToString() != "")
					{
						LocalTaxRate = System.Convert.ToDouble(drRow["LocalTaxRate"].ToString());
					}
					if(drRow["LocalTaxCeilingAmt"].ToString() != "")
					{
						LocalTaxCeilingAmt = System.Convert.ToDouble(drRow["LocalTaxCeilingAmt"].ToString());
					}
					if(drRow["VehicleTypeDefault"].ToString() != "")
					{
						// String columns are copied as they are. A stored empty string cannot
						// clear a property through this method, because empty text is skipped.
						VehicleTypeDefault = drRow["VehicleTypeDefault"].ToString();
					}
					if(drRow["InventoryTypeDefault"].ToString() != "")
					{
						InventoryTypeDefault = drRow["InventoryTypeDefault"].ToString();
					}
					if(drRow["NewUsedDefault"].ToString() != "")
					{
						NewUsedDefault = drRow["NewUsedDefault"].ToString();
					}
					if(drRow["DealerPackDefault"].ToString() != "")
					{
						DealerPackDefault = System.Convert.ToDouble(drRow["DealerPackDefault"].ToString());
					}
					if(drRow["UseAutoStockNumbering"].ToString() != "")
					{
						UseAutoStockNumbering = System.Convert.ToBoolean(drRow["UseAutoStockNumbering"].ToString());
					}
					if(drRow["StartingStockNumber"].ToString() != "")
					{
						// An exception on any column stops the copy partway. Properties earlier in
						// this sequence keep their new values, and later ones keep their old
						// values.
						StartingStockNumber = System.Convert.ToInt64(drRow["StartingStockNumber"].ToString());
					}
					if(drRow["PayPeriodDefault"].ToString() != "")
					{
						PayPeriodDefault = drRow["PayPeriodDefault"].ToString();
					}
					if(drRow["LoanTermDefault"].ToString() != "")
					{
						LoanTermDefault = System.Convert.ToInt64(drRow["LoanTermDefault"].ToString());
					}
					if(drRow["FirstDueInDefault"].ToString() != "")
					{
						FirstDueInDefault = System.Convert.ToInt64(drRow["FirstDueInDefault"].ToString());
					}
					if(drRow["DealTypeDefault"].ToString() != "")
					{
						DealTypeDefault = drRow["DealTypeDefault"].ToString();
					}
					if(drRow["LenderDefault"].ToString() != "")
					{
						LenderDefault = System.Convert.ToInt64(drRow["LenderDefault"].ToString());
					}
					if(drRow["PaymentRoundingDefault"].ToString() != "")
					{
						PaymentRoundingDefault = drRow["PaymentRoundingDefault"].ToString();
					}
					if(drRow["InterestTypeDefault"].ToString() != "")
					{
						InterestTypeDefault = drRow["InterestTypeDefault"].ToString();
					}
					if(drRow["InterestRateDefault"].ToString() != "")
					{
						InterestRateDefault = System.Convert.ToDouble(drRow["InterestRateDefault"].ToString());
					}
					if(drRow["UseOddDayCalculations"].ToString() != "")
					{
						UseOddDayCalculations = System.Convert.ToBoolean(drRow["UseOddDayCalculations"].ToString());
					}
					if(drRow["AllowPrePaids"].ToString() != "")
					{
						AllowPrePaids = System.Convert.ToBoolean(drRow["AllowPrePaids"].ToString());
					}
					if(drRow["ChargeInterestOnPrePaids"].ToString() != "")
					{
						ChargeInterestOnPrePaids = System.Convert.ToBoolean(drRow["ChargeInterestOnPrePaids"].ToString());
					}
				}
			}
			else
			{
				// On failure no property is touched, and dtDataOut still holds whatever it held
				// before.
				ErrorReturn = oData.ErrorReturn;
			}
		
			// This only drops the local reference to the data object.
			oData = null;
		}
		
		/// <summary>
		/// Writes the current property values to the table. A failure is reported through
		/// ErrorReturn, not by an exception.
		/// </summary>
		public void UpdateSystemSettings()
		{
			// The SQL reflects the property values as they are at this moment.
			string sSQL = ReturnUpdateSystemSettingsSQL;
			csGlobal cGlobals = new csGlobal();
			
			csData oData = new csData();
			oData.ConnVistaDB = cGlobals.Conn;
			oData.SQL = sSQL;
			// The same UpdateDataVistaDB call also runs the delete statement in
			// DeleteSystemSettings.
			oData.UpdateDataVistaDB();
			
			// A success leaves ErrorReturn as it was, including any older message.
			if (oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}

			oData = null;
		}

		/// <summary>
		/// After the insert, the ID is taken from the first column of the last row in the DataOut
		/// returned by the data layer. If that table has no rows, SystemSetupID keeps its old
		/// value.
		/// </summary>
		public void InsertSystemSettings()
		{
			// A failed insert leaves both SystemSetupID and dtDataOut unchanged.
			string sSQL = ReturnInsertSystemSettingsSQL;
			csGlobal cGlobals = new csGlobal();
			
			csData oData = new csData();
			System.Data.DataRow drRow = null;
			oData.ConnVistaDB = cGlobals.Conn;
			oData.SQL = sSQL;
			// InsertDataVistaDB runs the statement, and DataOut is then read for the new key.
			oData.InsertDataVistaDB();
			
			if (oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}
			else
			{
				// The table from the insert call replaces the one from any earlier Select.
				dtDataOut = oData.DataOut;
						
				if (dtDataOut.Rows.Count != 0)
				{
					// The index is Count - 1. With 3 rows, for example, Rows[2] is used, and
					// drRow[0] is its first column.
					drRow = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
					// Convert.ToInt64 throws if that cell is empty or not a whole number.
					lSystemSetupID = System.Convert.ToInt64(drRow[0].ToString());
				}
			}
			
			// Only the local reference is cleared. dtDataOut keeps the returned table.
			oData = null;
		}

		/// <summary>
		/// Clears all settings. A later SelectSystemSettings will then find no row and leave the
		/// properties as they are.
		/// </summary>
		public void DeleteSystemSettings()
		{
			// This deletes rows in the database only. The in-memory properties keep their values,
			// so a following UpdateSystemSettings writes nothing because no row is left to update.
			string sSQL = ReturnDeleteSystemSettingsSQL;
			csGlobal cGlobals = new csGlobal();
			
			csData oData = new csData();
			oData.ConnVistaDB = cGlobals.Conn;
			oData.SQL = sSQL;
			// The delete goes through the update call because it returns no rows to read.
			oData.UpdateDataVistaDB();
			
			if (oData.ErrorReturn != "")
			{
				// On failure, the rows may still be present. The caller must check ErrorReturn to
				// know.
				ErrorReturn = oData.ErrorReturn;
			}

			oData = null;
		}
	}
}
