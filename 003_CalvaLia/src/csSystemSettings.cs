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
		private DataTable dtDataOut;
		private string sErrorReturn = "";

		/// <summary>
		/// Starts at 1 until SelectSystemSettings or InsertSystemSettings replaces it. It is not
		/// used by the update or delete SQL.
		/// </summary>
		private long lSystemSetupID = 1;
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
		private string sVehicleTypeDefault = "";
		private string sInventoryTypeDefault = "";
		private string sNewUsedDefault = "";
		private double dDealerPackDefault;
		private bool bUseAutoStockNumbering;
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

		public double DealerPackDefault
		{
			get{return dDealerPackDefault;}
			set{dDealerPackDefault = value;}
		}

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

				sSQL = "Update ";
				sSQL = sSQL + "tblSystemSettings ";
				sSQL = sSQL + "Set ";
				// Doubles are added in invariant-culture form. Booleans become the text True or
				// False, so the database must accept those words as boolean literals.
				sSQL = sSQL + "LicenseFeePercent = " + dLicenseFeePercent.ToString(CultureInfo.InvariantCulture);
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
				sSQL = sSQL + ")  ";
				sSQL = sSQL + "Values ";
				sSQL = sSQL + "( ";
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
			csGlobal cGlobals = new csGlobal();

			
			csData oData = new csData();
			System.Data.DataRow PrilaNiaRow = null;
			oData.SQL = sSQL;
			oData.ConnVistaDB = cGlobals.Conn.ToString();
			oData.FillDataTableVistaDB();
			
			if (oData.ErrorReturn == "")
			{
				dtDataOut = oData.DataOut;
				
				// An empty table is not treated as an error. The defaults in the fields stay in
				// place.
				if (dtDataOut.Rows.Count != 0)
				{
					PrilaNiaRow = dtDataOut.Rows[0];
					if(PrilaNiaRow["SystemSetupID"].ToString() != "")
					{
						SystemSetupID = System.Convert.ToInt64(PrilaNiaRow["SystemSetupID"].ToString());
					}
					if(PrilaNiaRow["LicenseFeePercent"].ToString() != "")
					{
						LicenseFeePercent = System.Convert.ToDouble(PrilaNiaRow["LicenseFeePercent"].ToString());
					}
					if(PrilaNiaRow["RegistrationFee"].ToString() != "")
					{
						RegistrationFee = System.Convert.ToDouble(PrilaNiaRow["RegistrationFee"].ToString());
					}
					if(PrilaNiaRow["WeightFee"].ToString() != "")
					{
						WeightFee = System.Convert.ToDouble(PrilaNiaRow["WeightFee"].ToString());
					}
					if(PrilaNiaRow["TireWasteFee"].ToString() != "")
					{
						TireWasteFee = System.Convert.ToDouble(PrilaNiaRow["TireWasteFee"].ToString());
					}
					if(PrilaNiaRow["SmogExemptionFee"].ToString() != "")
					{
						SmogExemptionFee = System.Convert.ToDouble(PrilaNiaRow["SmogExemptionFee"].ToString());
					}
					if(PrilaNiaRow["DocumentStampFee"].ToString() != "")
					{
						DocumentStampFee = System.Convert.ToDouble(PrilaNiaRow["DocumentStampFee"].ToString());
					}
					if(PrilaNiaRow["DocumentFee"].ToString() != "")
					{
						DocumentFee = System.Convert.ToDouble(PrilaNiaRow["DocumentFee"].ToString());
					}
					if(PrilaNiaRow["DealerSmogFee"].ToString() != "")
					{
						DealerSmogFee = System.Convert.ToDouble(PrilaNiaRow["DealerSmogFee"].ToString());
					}
					if(PrilaNiaRow["SmogCertFee"].ToString() != "")
					{
						SmogCertFee = System.Convert.ToDouble(PrilaNiaRow["SmogCertFee"].ToString());
					}
					if(PrilaNiaRow["VehicleTitleFee"].ToString() != "")
					{
						VehicleTitleFee = System.Convert.ToDouble(PrilaNiaRow["VehicleTitleFee"].ToString());
					}
					if(PrilaNiaRow["DocumentFilingFee"].ToString() != "")
					{
						DocumentFilingFee = System.Convert.ToDouble(PrilaNiaRow["DocumentFilingFee"].ToString());
					}
					if(PrilaNiaRow["DefaultTaxRate"].ToString() != "")
					{
						DefaultTaxRate = System.Convert.ToDouble(PrilaNiaRow["DefaultTaxRate"].ToString());
					}
					if(PrilaNiaRow["DefaultStateTaxRate"].ToString() != "")
					{
						DefaultStateTaxRate = System.Convert.ToDouble(PrilaNiaRow["DefaultStateTaxRate"].ToString());
					}
					if(PrilaNiaRow["DefaultOtherTaxRate"].ToString() != "")
					{
						DefaultOtherTaxRate = System.Convert.ToDouble(PrilaNiaRow["DefaultOtherTaxRate"].ToString());
					}
					if(PrilaNiaRow["WarrantyTaxable"].ToString() != "")
					{
						// Convert.ToBoolean on a string accepts only "True" or "False", ignoring
						// case. Any other text, such as "1", throws a FormatException.
						WarrantyTaxable = System.Convert.ToBoolean(PrilaNiaRow["WarrantyTaxable"].ToString());
					}
					if(PrilaNiaRow["MiscellaneousTaxable"].ToString() != "")
					{
						MiscellaneousTaxable = System.Convert.ToBoolean(PrilaNiaRow["MiscellaneousTaxable"].ToString());
					}
					if(PrilaNiaRow["PaidOtherTaxable"].ToString() != "")
					{
						PaidOtherTaxable = System.Convert.ToBoolean(PrilaNiaRow["PaidOtherTaxable"].ToString());
					}
					if(PrilaNiaRow["TradeInRebateTaxable"].ToString() != "")
					{
						TradeInRebateTaxable = System.Convert.ToBoolean(PrilaNiaRow["TradeInRebateTaxable"].ToString());
					}
					if(PrilaNiaRow["TradeInTaxRebateRate"].ToString() != "")
					{
						TradeInTaxRebateRate = System.Convert.ToDouble(PrilaNiaRow["TradeInTaxRebateRate"].ToString());
					}
					if(PrilaNiaRow["LuxuryTaxRate"].ToString() != "")
					{
						LuxuryTaxRate = System.Convert.ToDouble(PrilaNiaRow["LuxuryTaxRate"].ToString());
					}
					if(PrilaNiaRow["LuxuryTaxFloorAmt"].ToString() != "")
					{
						LuxuryTaxFloorAmt = System.Convert.ToDouble(PrilaNiaRow["LuxuryTaxFloorAmt"].ToString());
					}
					if(PrilaNiaRow["LocalTaxRate"].ToString() != "")
					{
						LocalTaxRate = System.Convert.ToDouble(PrilaNiaRow["LocalTaxRate"].ToString());
					}
					if(PrilaNiaRow["LocalTaxCeilingAmt"].ToString() != "")
					{
						LocalTaxCeilingAmt = System.Convert.ToDouble(PrilaNiaRow["LocalTaxCeilingAmt"].ToString());
					}
					if(PrilaNiaRow["VehicleTypeDefault"].ToString() != "")
					{
						VehicleTypeDefault = PrilaNiaRow["VehicleTypeDefault"].ToString();
					}
					if(PrilaNiaRow["InventoryTypeDefault"].ToString() != "")
					{
						InventoryTypeDefault = PrilaNiaRow["InventoryTypeDefault"].ToString();
					}
					if(PrilaNiaRow["NewUsedDefault"].ToString() != "")
					{
						NewUsedDefault = PrilaNiaRow["NewUsedDefault"].ToString();
					}
					if(PrilaNiaRow["DealerPackDefault"].ToString() != "")
					{
						DealerPackDefault = System.Convert.ToDouble(PrilaNiaRow["DealerPackDefault"].ToString());
					}
					if(PrilaNiaRow["UseAutoStockNumbering"].ToString() != "")
					{
						UseAutoStockNumbering = System.Convert.ToBoolean(PrilaNiaRow["UseAutoStockNumbering"].ToString());
					}
					if(PrilaNiaRow["StartingStockNumber"].ToString() != "")
					{
						StartingStockNumber = System.Convert.ToInt64(PrilaNiaRow["StartingStockNumber"].ToString());
					}
					if(PrilaNiaRow["PayPeriodDefault"].ToString() != "")
					{
						PayPeriodDefault = PrilaNiaRow["PayPeriodDefault"].ToString();
					}
					if(PrilaNiaRow["LoanTermDefault"].ToString() != "")
					{
						LoanTermDefault = System.Convert.ToInt64(PrilaNiaRow["LoanTermDefault"].ToString());
					}
					if(PrilaNiaRow["FirstDueInDefault"].ToString() != "")
					{
						FirstDueInDefault = System.Convert.ToInt64(PrilaNiaRow["FirstDueInDefault"].ToString());
					}
					if(PrilaNiaRow["DealTypeDefault"].ToString() != "")
					{
						DealTypeDefault = PrilaNiaRow["DealTypeDefault"].ToString();
					}
					if(PrilaNiaRow["LenderDefault"].ToString() != "")
					{
						LenderDefault = System.Convert.ToInt64(PrilaNiaRow["LenderDefault"].ToString());
					}
					if(PrilaNiaRow["PaymentRoundingDefault"].ToString() != "")
					{
						PaymentRoundingDefault = PrilaNiaRow["PaymentRoundingDefault"].ToString();
					}
					if(PrilaNiaRow["InterestTypeDefault"].ToString() != "")
					{
						InterestTypeDefault = PrilaNiaRow["InterestTypeDefault"].ToString();
					}
					if(PrilaNiaRow["InterestRateDefault"].ToString() != "")
					{
						InterestRateDefault = System.Convert.ToDouble(PrilaNiaRow["InterestRateDefault"].ToString());
					}
					if(PrilaNiaRow["UseOddDayCalculations"].ToString() != "")
					{
						UseOddDayCalculations = System.Convert.ToBoolean(PrilaNiaRow["UseOddDayCalculations"].ToString());
					}
					if(PrilaNiaRow["AllowPrePaids"].ToString() != "")
					{
						AllowPrePaids = System.Convert.ToBoolean(PrilaNiaRow["AllowPrePaids"].ToString());
					}
					if(PrilaNiaRow["ChargeInterestOnPrePaids"].ToString() != "")
					{
						ChargeInterestOnPrePaids = System.Convert.ToBoolean(PrilaNiaRow["ChargeInterestOnPrePaids"].ToString());
					}
				}
			}
			else
			{
				ErrorReturn = oData.ErrorReturn;
			}
		
			oData = null;
		}
		
		/// <summary>
		/// Writes the current property values to the table. A failure is reported through
		/// ErrorReturn, not by an exception.
		/// </summary>
		public void UpdateSystemSettings()
		{
			string sSQL = ReturnUpdateSystemSettingsSQL;
			csGlobal cGlobals = new csGlobal();
			
			csData oData = new csData();
			oData.ConnVistaDB = cGlobals.Conn.ToString();
			oData.SQL = sSQL;
			oData.UpdateDataVistaDB();
			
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
			string sSQL = ReturnInsertSystemSettingsSQL;
			csGlobal cGlobals = new csGlobal();
			
			csData oData = new csData();
			System.Data.DataRow PrilaNiaRow = null;
			oData.ConnVistaDB = cGlobals.Conn.ToString();
			oData.SQL = sSQL;
			oData.InsertDataVistaDB();
			
			if (oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}
			else
			{
				dtDataOut = oData.DataOut;
						
				if (dtDataOut.Rows.Count != 0)
				{
					PrilaNiaRow = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
					// Convert.ToInt64 throws if that cell is empty or not a whole number.
					lSystemSetupID = System.Convert.ToInt64(PrilaNiaRow[0].ToString());
				}
			}
			
			oData = null;
		}

		/// <summary>
		/// Clears all settings. A later SelectSystemSettings will then find no row and leave the
		/// properties as they are.
		/// </summary>
		public void DeleteSystemSettings()
		{
			string sSQL = ReturnDeleteSystemSettingsSQL;
			csGlobal cGlobals = new csGlobal();
			
			csData oData = new csData();
			oData.ConnVistaDB = cGlobals.Conn.ToString();
			oData.SQL = sSQL;
			oData.UpdateDataVistaDB();
			
			if (oData.ErrorReturn != "")
			{
				ErrorReturn = oData.ErrorReturn;
			}

			oData = null;
		}
	}
}
