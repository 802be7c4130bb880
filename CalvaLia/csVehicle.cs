/*
 * Holds one vehicle record as plain properties and moves it to and from the tblVehicles table
 * through SQL text built in private read-only properties. LoadVehicle, UpdateVehicle,
 * DeleteVehicle and InsertVehicle each build their statement from the current property values,
 * hand it with a connection from csGlobal to a new csData object, and run it. VehicleID is the
 * shared key: the Select, Update and Delete all filter on it, and InsertVehicle writes the new key
 * back into it from the table that csData returns. Failures that csData reports are copied into
 * this object's ErrorReturn text, so callers check that string after each call.
 */
namespace CalvaLia
{
	
	#region DataBase
		/// <summary>
		/// Summary description for Vehicle.
		/// </summary>
		public class csVehicle
		{
			#region Vehicle
				/// <summary>
				/// Table from the last successful LoadVehicle or InsertVehicle, or from a caller
				/// through DataOut. It is null until one of these assigns it. LoadVehicle reads row
				/// 0 of it and InsertVehicle reads its last row.
				/// </summary>
				private System.Data.DataTable dtDataOut;
				/// <summary>
				/// Key of the row in tblVehicles. It starts at 0, and the generated Select, Update
				/// and Delete all filter on it, so it must be set before those run: by assignment,
				/// by a prior load, or by InsertVehicle.
				/// </summary>
				private long sVehicleID;
				public long VehicleID
				{
					get 
					{
						return sVehicleID;
					}
					set
					{
						sVehicleID = value;
					}
				}

				/// <summary>
				/// String fields start as empty text, not null, so they can be concatenated without
				/// checks. An empty value is written as Null by the insert and as '' by the update,
				/// and LoadVehicle treats both alike.
				/// </summary>
				private string sStockNumber = "";
				public string StockNumber
				{
					get 
					{
						return sStockNumber;
					}
					set
					{
						sStockNumber = value;
					}
				}

				private string sVinNumber = "";
				public string VinNumber
				{
					get 
					{
						return sVinNumber;
					}
					set
					{
						sVinNumber = value;
					}
				}

				private string sVehicleYear = "";
				public string VehicleYear
				{
					get 
					{
						return sVehicleYear;
					}
					set
					{
						sVehicleYear = value;
					}
				}
	
				private string sMake = "";
				public string Make
				{
					get 
					{
						return sMake;
					}
					set
					{
						sMake = value;
					}
				}

				private string sModel = "";
				public string Model
				{
					get 
					{
						return sModel;
					}
					set
					{
						sModel = value;
					}
				}

				private string sBodyStyle = "";
				public string BodyStyle
				{
					get 
					{
						return sBodyStyle;
					}
					set
					{
						sBodyStyle = value;
					}
				}

				private string sColor = "";
				public string Color
				{
					get 
					{
						return sColor;
					}
					set
					{
						sColor = value;
					}
				}

				private string sTrimColor = "";
				public string TrimColor
				{
					get 
					{
						return sTrimColor;
					}
					set
					{
						sTrimColor = value;
					}
				}

				/// <summary>
				/// Integer fields default to 0 and stay at 0 after LoadVehicle when their column
				/// comes back as empty text.
				/// </summary>
				private int iMileageOut;
				public int MileageOut
				{
					get 
					{
						return iMileageOut;
					}
					set
					{
						iMileageOut = value;
					}
				}

				private int  iMileageIn;
				public int MileageIn
				{
					get 
					{
						return iMileageIn;
					}
					set
					{
						iMileageIn = value;
					}
				}

				private string sLicense = "";
				public string License
				{
					get 
					{
						return sLicense;
					}
					set
					{
						sLicense = value;
					}
				}

				private int iCylinders;
				public int Cylinders
				{
					get 
					{
						return iCylinders;
					}
					set
					{
						iCylinders = value;
					}
				}
	
				private string sTrans = "";
				public string Trans
				{
					get 
					{
						return sTrans;
					}
					set
					{
						sTrans = value;
					}
				}

				private string sFuelType = "";
				public string FuelType
				{
					get 
					{
						return sFuelType;
					}
					set
					{
						sFuelType = value;
					}
				}

				private string sEngine = "";
				public string Engine
				{
					get 
					{
						return sEngine;
					}
					set
					{
						sEngine = value;
					}
				}

				private string sDriveTrain = "";
				public string DriveTrain
				{
					get 
					{
						return sDriveTrain;
					}
					set
					{
						sDriveTrain = value;
					}
				}

				/// <summary>
				/// Date fields start at midnight of the day the object was built. A new vehicle
				/// inserted without setting them stores that date, and LoadVehicle keeps it when
				/// the column text is empty.
				/// </summary>
				private System.DateTime  dDateIn = System.DateTime.Today;
				public System.DateTime DateIn
				{
					get 
					{
						return dDateIn;
					}
					set
					{
						dDateIn = value;
					}
				}

				private string sLicState = "";
				public string LicState
				{
					get 
					{
						return sLicState;
					}
					set
					{
						sLicState = value;
					}
				}
	
				private System.DateTime  dRegExpDate = System.DateTime.Today;
				public System.DateTime RegExpDate
				{ 
					get 
					{
						return dRegExpDate;
					}
					set
					{
						dRegExpDate = value;
					}
				}

				private string sVehicleType = "";
				public string VehicleType
				{
					get 
					{
						return sVehicleType;
					}
					set
					{
						sVehicleType = value;
					}
				}

				private string sInventoryType = "";
				public string InventoryType
				{
					get 
					{
						return sInventoryType;
					}
					set
					{
						sInventoryType = value;
					}
				}

				private string sNewUsed = "";
				public string NewUsed
				{
					get 
					{
						return sNewUsed;
					}
					set
					{
						sNewUsed = value;
					}
				}

				private int iAge;
				public int Age
				{
					get 
					{
						return iAge;
					}
					set
					{
						iAge = value;
					}
				}

				/// <summary>
				/// Money fields are doubles. Both writers format them with the invariant culture,
				/// so the decimal mark is always a point in the SQL text.
				/// </summary>
				private double  sRetailBook;
				public double RetailBook
				{
					get 
					{
						return sRetailBook;
					}
					set
					{
						sRetailBook = value;
					}
				}

				private double  sWholesaleBook;
				public double WholesaleBook
				{
					get 
					{
						return sWholesaleBook;
					}
					set
					{
						sWholesaleBook = value;
					}
				}

				private double  dMSRP;
				public double MSRP
				{
					get 
					{
						return dMSRP;
					}
					set
					{
						dMSRP = value;
					}
				}

				private double  dAskingPrice;
				public double AskingPrice
				{
					get 
					{
						return dAskingPrice;
					}
					set
					{
						dAskingPrice = value;
					}
				}

				private double  dWebRetailPrice;
				public double WebRetailPrice
				{
					get 
					{
						return dWebRetailPrice;
					}
					set
					{
						dWebRetailPrice = value;
					}
				}

				private double  dWebWholesalePrice;
				public double WebWholesalePrice
				{
					get 
					{
						return dWebWholesalePrice;
					}
					set
					{
						dWebWholesalePrice = value;
					}
				}

				private string sVehicleSource = "";
				public string VehicleSource
				{
					get 
					{
						return sVehicleSource;
					}
					set
					{
						sVehicleSource = value;
					}
				}

				private double  dPurchaseAmount;
				public double PurchaseAmount
				{
					get 
					{
						return dPurchaseAmount;
					}
					set
					{
						dPurchaseAmount = value;
					}
				}

				private System.DateTime  dPurchaseDateDue = System.DateTime.Today;
				public System.DateTime PurchaseDateDue
				{
					get 
					{
						return dPurchaseDateDue;
					}
					set
					{
						dPurchaseDateDue = value;
					}
				}

				private System.DateTime  dPurchaseDatePaid = System.DateTime.Today;
				public System.DateTime PurchaseDatePaid
				{ 
					get 
					{
						return dPurchaseDatePaid;
					}
					set
					{
						dPurchaseDatePaid = value;
					}
				}
	
				private double  dVehicleCost;
				public double VehicleCost
				{
					get 
					{
						return dVehicleCost;
					}
					set
					{
						dVehicleCost = value;
					}
				}

				private double  dROTotals;
				public double ROTotals
				{
					get 
					{
						return dROTotals;
					}
					set
					{
						dROTotals = value;
					}
				}

				private double  dTotalCost;
				public double TotalCost
				{
					get 
					{
						return dTotalCost;
					}
					set
					{
						dTotalCost = value;
					}
				}

				private int  iROS;
				public int ROS
				{
					get 
					{
						return iROS;
					}
					set
					{
						iROS = value;
					}
				}
	
				private double  dLicenseFee;
				public double LicenseFee
				{
					get 
					{
						return dLicenseFee;
					}
					set
					{
						dLicenseFee = value;
					}
				}

				private double  dWeightFee;
				public double WeightFee
				{
					get 
					{
						return dWeightFee;
					}
					set
					{
						dWeightFee = value;
					}
				}

				private double  dTireWasteFee;
				public double TireWasteFee
				{ 
					get 
					{
						return dTireWasteFee;
					}
					set
					{
						dTireWasteFee = value;
					}
				}

				private string sLienHolder = "";
				public string LienHolder
				{
					get 
					{
						return sLienHolder;
					}
					set
					{
						sLienHolder = value;
					}
				}

				private string sContactPhone = "";
				public string ContactPhone
				{
					get 
					{
						return sContactPhone;
					}
					set
					{
						sContactPhone = value;
					}
				}

				private string sTires = "";
				public string Tires
				{
					get 
					{
						return sTires;
					}
					set
					{
						sTires = value;
					}
				}

				private string sIgnitionKeyNumber = "";
				public string IgnitionKeyNumber
				{
					get 
					{
						return sIgnitionKeyNumber;
					}
					set
					{
						sIgnitionKeyNumber = value;
					}
				}

				private double  dFloorAmount;
				public double FloorAmount
				{
					get 
					{
						return dFloorAmount;
					}
					set
					{
						dFloorAmount = value;
					}
				}

				private System.DateTime  dFloorDate = System.DateTime.Today;
				public System.DateTime FloorDate
				{
					get 
					{
						return dFloorDate;
					}
					set
					{
						dFloorDate = value;
					}
				}

				private System.DateTime  dFloorDateDue = System.DateTime.Today;
				public System.DateTime FloorDateDue
				{
					get 
					{
						return dFloorDateDue;
					}
					set
					{
						dFloorDateDue = value;
					}
				}

				private System.DateTime  dFloorDatePaid = System.DateTime.Today;
				public System.DateTime FloorDatePaid
				{ 
					get 
					{
						return dFloorDatePaid;
					}
					set
					{
						dFloorDatePaid = value;
					}
				}
	
				private string sBuyHowPaid = "";
				public string BuyHowPaid
				{
					get 
					{
						return sBuyHowPaid;
					}
					set
					{
						sBuyHowPaid = value;
					}
				}

				private System.DateTime  dBuyDatePaid = System.DateTime.Today;
				public System.DateTime BuyDatePaid
				{ 
					get 
					{
						return dBuyDatePaid;
					}
					set
					{
						dBuyDatePaid = value;
					}
				}

				/// <summary>
				/// Flags are written as 0 or 1 and read back with Convert.ToBoolean, so on load the
				/// column text must read as True or False.
				/// </summary>
				private bool bNotActMiles;
				public bool NotActMiles
				{
					get 
					{
						return bNotActMiles;
					}
					set
					{
						bNotActMiles = value;
					}
				}

				private bool bMilesExceeded;
				public bool MilesExceeded
				{
					get 
					{
						return bMilesExceeded;
					}
					set
					{
						bMilesExceeded = value;
					}
				}

				private string sDealerPack = "";
				public string DealerPack
				{
					get 
					{
						return sDealerPack;
					}
					set
					{
						sDealerPack = value;
					}
				}

				private string sLocation = "";
				public string Location
				{
					get 
					{
						return sLocation;
					}
					set
					{
						sLocation = value;
					}
				}


				private string sDealerBuyer = "";
				public string DealerBuyer
				{
					get 
					{
						return sDealerBuyer;
					}
					set
					{
						sDealerBuyer = value;
					}
				}

				private bool bTitleIn;
				public bool TitleIn
				{
					get 
					{
						return bTitleIn;
					}
					set
					{
						bTitleIn = value;
					}
				}

				private System.DateTime  dTitleInDate = System.DateTime.Today;
				public System.DateTime TitleInDate
				{
					get 
					{
						return dTitleInDate;
					}
					set
					{
						dTitleInDate = value;
					}
				}
	
				private string sTitleNumber = "";
				public string TitleNumber
				{
					get 
					{
						return sTitleNumber;
					}
					set
					{
						sTitleNumber = value;
					}
				}

				/// <summary>
				/// Sold starts as the text No rather than empty text, so a fresh insert stores 'No'
				/// instead of Null.
				/// </summary>
				private string sSold = "No";
				public string Sold
				{
					get 
					{
						return sSold;
					}
					set
					{
						sSold = value;
					}
				}

				/// <summary>
				/// The VehWarrantyPlan fields are read by LoadVehicle and written by UpdateVehicle.
				/// ReturnVehicleInsert does not list them, so a row made by InsertVehicle gets
				/// whatever the table supplies for those columns until an update runs.
				/// </summary>
				private int  iVehWarrantyPlanBuyerGuide;
				public int VehWarrantyPlanBuyerGuide
				{
					get 
					{
						return iVehWarrantyPlanBuyerGuide;
					}
					set
					{
						iVehWarrantyPlanBuyerGuide = value;
					}
				}

				/// <summary>
				/// Starts as the text UnChecked, which UpdateVehicle writes unless a caller or
				/// LoadVehicle replaces it.
				/// </summary>
				private string sVehWarrantyPlanService = "UnChecked";
				public string VehWarrantyPlanService
				{
					get 
					{
						return sVehWarrantyPlanService;
					}
					set
					{
						sVehWarrantyPlanService = value;
					}
				}

				private int  iVehWarrantyPlanOptions;
				public int VehWarrantyPlanOptions
				{
					get 
					{
						return iVehWarrantyPlanOptions;
					}
					set
					{
						iVehWarrantyPlanOptions = value;
					}
				}

				private int  iVehWarrantyPlanLabor;
				public int VehWarrantyPlanLabor
				{ 
					get 
					{
						return iVehWarrantyPlanLabor;
					}
					set
					{
						iVehWarrantyPlanLabor = value;
					}
				}

				private int  iVehWarrantyPlanParts;
				public int VehWarrantyPlanParts
				{
					get 
					{
						return iVehWarrantyPlanParts;
					}
					set
					{
						iVehWarrantyPlanParts = value;
					}
				}

				private string sVehWarrantyPlanSystems = "";
				public string VehWarrantyPlanSystems
				{
					get 
					{
						return sVehWarrantyPlanSystems;
					}
					set
					{
						sVehWarrantyPlanSystems = value;
					}
				}

				private string sVehWarrantyPlanDuration = "";
				public string VehWarrantyPlanDuration
				{ 
					get 
					{
						return sVehWarrantyPlanDuration;
					}
					set
					{
						sVehWarrantyPlanDuration = value;
					}
				}

				/// <summary>
				/// Exposes dtDataOut. A table assigned here stays until the next successful
				/// LoadVehicle or InsertVehicle replaces it.
				/// </summary>
				public System.Data.DataTable DataOut
				{
					get 
					{
						return dtDataOut;
					}
					set
					{
						dtDataOut = value;
					}
				}

				/// <summary>
				/// Set by the database methods when csData reports a message, and by LoadVehicle
				/// when no row matches. None of them clears it first, so a message from an earlier
				/// call remains after a later successful one unless the caller resets it.
				/// </summary>
				private string sErrorReturn = "";
				public string ErrorReturn
				{
					get 
					{
						return sErrorReturn;
					}
					set
					{
						sErrorReturn = value;
					}
				}

				/// <summary>
				/// Builds the Select for one row. LoadVehicle reads the result by column name, so
				/// every column it reads must appear in this list; a name missing here makes the
				/// DataRow indexer throw during the load.
				/// </summary>
				private string ReturnVehicleSelect
				{
					get
					{
						string SQL = "";
						SQL = "SELECT VehicleID, StockNumber, VinNumber, VehicleYear, Make, Model, BodyStyle, ";
						SQL += "Color, TrimColor, MileageIn, MileageOut, License, Cylinders, Trans, FuelType, ";
						SQL += "Engine, DriveTrain ";
						SQL += ", DateIn ";
						SQL += ", LicState ";
						SQL += ", RegExpDate ";
						SQL += ", VehicleType ";
						SQL += ", InventoryType ";
						SQL += ", NewUsed ";
						SQL += ", Age ";
						SQL += ", RetailBook ";
						SQL += ", WholesaleBook ";
						SQL += ", MSRP ";
						SQL += ", AskingPrice ";
						SQL += ", WebRetailPrice ";
						SQL += ", WebWholesalePrice ";
						SQL += ", VehicleSource ";
						SQL += ", PurchaseAmount ";
						SQL += ", PurchaseDateDue ";
						SQL += ", PurchaseDatePaid ";
						SQL += ", VehicleCost ";
						SQL += ", ROTotals ";
						SQL += ", TotalCost ";
						SQL += ", ROS ";
						SQL += ", LicenseFee ";
						SQL += ", WeightFee ";
						SQL += ", TireWasteFee ";
						SQL += ", LienHolder ";
						SQL += ", ContactPhone ";
						SQL += ", Tires ";
						SQL += ", IgnitionKeyNumber ";
						SQL += ", FloorAmount ";
						SQL += ", FloorDate ";
						SQL += ", FloorDateDue ";
						SQL += ", FloorDatePaid ";
						SQL += ", BuyHowPaid ";
						SQL += ", BuyDatePaid ";
						SQL += ", NotActMiles ";
						SQL += ", MilesExceeded ";
						SQL += ", DealerPack ";
						SQL += ", Location ";
						SQL += ", DealerBuyer ";
						SQL += ", TitleIn ";
						SQL += ", TitleInDate ";
						SQL += ", TitleNumber ";
						SQL += ", Sold ";
						SQL += ", VehWarrantyPlanBuyerGuide ";
						SQL += ", VehWarrantyPlanService ";
						SQL += ", VehWarrantyPlanOptions ";
						SQL += ", VehWarrantyPlanLabor ";
						SQL += ", VehWarrantyPlanParts ";
						SQL += ", VehWarrantyPlanSystems ";
						SQL += ", VehWarrantyPlanDuration ";
						SQL += "FROM tblVehicles ";
						// VehicleID is a long, so its text is digits with at most a leading minus.
						// With the default 0, the query matches only a row whose key is 0.
						SQL += "WHERE VehicleID = " + VehicleID + " ";

						return SQL;
					}
				}

				/// <summary>
				/// Builds an Update that writes every property except VehicleID back to the row
				/// with the current key. Text goes through SqlText, so empty strings are stored as
				/// '' rather than Null. Numbers, integers included, are sent as quoted text, and
				/// the database is left to convert them.
				/// </summary>
				private string ReturnVehicleUpdate
				{
					get
					{
						string SQL = "";
						SQL = "UPDATE tblVehicles SET ";
						SQL = SQL + "StockNumber = " + SqlText(this.StockNumber);
						SQL = SQL + ", VehicleType = " + SqlText(this.VehicleType);
						SQL = SQL + ", InventoryType = " + SqlText(this.InventoryType);
						SQL = SQL + ", NewUsed = " + SqlText(this.NewUsed);
						SQL = SQL + ", VinNumber = " + SqlText(this.VinNumber);
						SQL = SQL + ", VehicleYear = " + SqlText(this.VehicleYear);
						SQL = SQL + ", Make = " + SqlText(this.Make);
						SQL = SQL + ", Model = " + SqlText(this.Model);
						SQL = SQL + ", BodyStyle = " + SqlText(this.BodyStyle);
						SQL = SQL + ", Color = " + SqlText(this.Color);
						SQL = SQL + ", TrimColor = " + SqlText(this.TrimColor);
						// An int concatenated to a string gives plain digits, so a reading of
						// 45210 becomes MileageIn = '45210'.
						SQL = SQL + ", MileageIn = '" + this.MileageIn + "'";
						SQL = SQL + ", MileageOut = '" + this.MileageOut + "'";
						SQL = SQL + ", License = " + SqlText(this.License);
						SQL = SQL + ", LicState = " + SqlText(this.LicState);
						// Dates are sent as invariant yyyy-MM-dd HH:mm:ss text, so the client's
						// culture does not change the literal that is sent.
						SQL = SQL + ", RegExpDate = '" + this.RegExpDate.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", Cylinders = '" + this.Cylinders + "'";
						SQL = SQL + ", Trans = " + SqlText(this.Trans);
						SQL = SQL + ", FuelType = " + SqlText(this.FuelType);
						SQL = SQL + ", Engine = " + SqlText(this.Engine);
						SQL = SQL + ", DriveTrain = " + SqlText(this.DriveTrain);
						SQL = SQL + ", DateIn = '" + this.DateIn.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", Age = '" + this.Age + "'";
						// The invariant culture keeps the decimal mark a point on any machine, so
						// 1499.95 becomes RetailBook = '1499.95'.
						SQL = SQL + ", RetailBook = '" + this.RetailBook.ToString(System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", WholesaleBook = '" + this.WholesaleBook.ToString(System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", MSRP = '" + this.MSRP.ToString(System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", AskingPrice = '" + this.AskingPrice.ToString(System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", WebRetailPrice = '" + this.WebRetailPrice.ToString(System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", WebWholesalePrice = '" + this.WebWholesalePrice.ToString(System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", VehicleSource = " + SqlText(this.VehicleSource);
						SQL = SQL + ", PurchaseAmount = '" + this.PurchaseAmount.ToString(System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", PurchaseDateDue = '" + this.PurchaseDateDue.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", PurchaseDatePaid = '" + this.PurchaseDatePaid.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", VehicleCost = '" + this.VehicleCost.ToString(System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", ROTotals = '" + this.ROTotals.ToString(System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", TotalCost = '" + this.TotalCost.ToString(System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", ROS = '" + this.ROS + "'";
						SQL = SQL + ", LicenseFee = '" + this.LicenseFee.ToString(System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", WeightFee = '" + this.WeightFee.ToString(System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", TireWasteFee = '" + this.TireWasteFee.ToString(System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", LienHolder = " + SqlText(this.LienHolder);
						SQL = SQL + ", ContactPhone = " + SqlText(this.ContactPhone);
						SQL = SQL + ", Tires = " + SqlText(this.Tires);
						SQL = SQL + ", IgnitionKeyNumber = " + SqlText(this.IgnitionKeyNumber);
						SQL = SQL + ", FloorAmount = '" + this.FloorAmount.ToString(System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", FloorDate = '" + this.FloorDate.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", FloorDateDue = '" + this.FloorDateDue.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", FloorDatePaid = '" + this.FloorDatePaid.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", BuyHowPaid = " + SqlText(this.BuyHowPaid);
						SQL = SQL + ", BuyDatePaid = '" + this.BuyDatePaid.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "'";
						// A bool concatenated to empty text reads True or False. False gives
						// NotActMiles = '0' and true gives '1'.
						SQL = SQL + ((""+this.NotActMiles) == "False" ? ", NotActMiles = '0'" : ", NotActMiles = '1'");
						SQL = SQL + ((""+this.MilesExceeded) == "False" ? ", MilesExceeded = '0'" : ", MilesExceeded = '1'");
						SQL = SQL + ", DealerPack = " + SqlText(this.DealerPack);
						SQL = SQL + ", Location = " + SqlText(this.Location);
						SQL = SQL + ", DealerBuyer = " + SqlText(this.DealerBuyer);
						SQL = SQL + ((""+this.TitleIn) == "False" ? ", TitleIn = '0'" : ", TitleIn = '1'");
						SQL = SQL + ", TitleInDate = '" + this.TitleInDate.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "'";
						SQL = SQL + ", TitleNumber = " + SqlText(this.TitleNumber);
						SQL = SQL + ", Sold = " + SqlText(this.Sold);
						SQL = SQL + ", VehWarrantyPlanBuyerGuide = '" + this.VehWarrantyPlanBuyerGuide + "'";
						SQL = SQL + ", VehWarrantyPlanService = " + SqlText(this.VehWarrantyPlanService);
						SQL = SQL + ", VehWarrantyPlanOptions = '" + this.VehWarrantyPlanOptions + "'";
						SQL = SQL + ", VehWarrantyPlanLabor = '" + this.VehWarrantyPlanLabor + "'";
						SQL = SQL + ", VehWarrantyPlanParts = '" + this.VehWarrantyPlanParts + "'";
						SQL = SQL + ", VehWarrantyPlanSystems = " + SqlText(this.VehWarrantyPlanSystems);
						SQL = SQL + ", VehWarrantyPlanDuration = " + SqlText(this.VehWarrantyPlanDuration);
						SQL = SQL + "Where VehicleID = " + this.VehicleID;
						SQL.Replace("''","Null");

						return SQL;
					}
				}

				/// <summary>
				/// Builds an Insert that lists the columns in sqlFields and their values in
				/// sqlValues in the same order. The two strings must stay in step, so a column
				/// added to one needs its value at the same place in the other. VehicleID is not
				/// supplied here; InsertVehicle reads the key back afterwards.
				/// </summary>
				private string ReturnVehicleInsert
				{
					get
					{
						string SQL = "";
						string sqlFields = "";
						string sqlValues = "";

						sqlFields += "StockNumber, ";
						// SqlTextOrNull stores an empty property as Null here, where UpdateVehicle
						// would store ''. LoadVehicle skips empty column text in both cases, so
						// both read back as empty.
						sqlValues += SqlTextOrNull(this.StockNumber) + ", ";
						sqlFields += "VinNumber, ";
						sqlValues += SqlTextOrNull(this.VinNumber) + ", ";
						sqlFields += "VehicleYear, ";
						sqlValues += SqlTextOrNull(this.VehicleYear) + ", ";
						sqlFields += "Make, ";
						sqlValues += SqlTextOrNull(this.Make) + ", ";
						sqlFields += "Model, ";
						sqlValues += SqlTextOrNull(this.Model) + ", ";
						sqlFields += "BodyStyle, ";
						sqlValues += SqlTextOrNull(this.BodyStyle) + ", ";
						sqlFields += "Color, ";
						sqlValues += SqlTextOrNull(this.Color) + ", ";
						sqlFields += "TrimColor, ";
						sqlValues += SqlTextOrNull(this.TrimColor) + ", ";
						sqlFields += "MileageIn, ";
						// Integers are quoted here, as in the update, so a reading of 45210 is
						// written as '45210'.
						sqlValues += "'" + this.MileageIn.ToString() + "', ";
						sqlFields += "License, ";
						sqlValues += SqlTextOrNull(this.License) + ", ";
						sqlFields += "Cylinders, ";
						sqlValues += "'" + this.Cylinders.ToString() + "', ";
						sqlFields += "Trans, ";
						sqlValues += SqlTextOrNull(this.Trans) + ", ";
						sqlFields += "FuelType, ";
						sqlValues += SqlTextOrNull(this.FuelType) + ", ";
						sqlFields += "Engine , ";
						sqlValues += SqlTextOrNull(this.Engine) + ", ";
						sqlFields += "DriveTrain, ";
						sqlValues += SqlTextOrNull(this.DriveTrain) + ", ";
						sqlFields += "DateIn, ";
						// Dates use a fixed invariant pattern of year-month-day followed by
						// 24-hour time, so the literal is the same whatever the machine culture.
						sqlValues += "'" + this.DateIn.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "', ";
						sqlFields += "LicState, ";
						sqlValues += SqlTextOrNull(this.LicState) + ", ";
						sqlFields += "RegExpDate, ";
						sqlValues += "'" + this.RegExpDate.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "', ";
						sqlFields += "MileageOut, ";
						sqlValues += "'" + this.MileageOut.ToString() + "', ";
						sqlFields += "VehicleType, ";
						sqlValues += SqlTextOrNull(this.VehicleType) + ", ";
						sqlFields += "InventoryType, ";
						sqlValues += SqlTextOrNull(this.InventoryType) + ", ";
						sqlFields += "NewUsed, ";
						sqlValues += SqlTextOrNull(this.NewUsed) + ", ";
						sqlFields += "Age, ";
						sqlValues += "'" + this.Age.ToString() + "', ";
						sqlFields += "RetailBook, ";
						// Money is written unquoted, unlike the update. Double.ToString uses the
						// invariant culture, and any "$" or "," is then removed, so 1234.5 goes
						// in as 1234.5. Because the value is not quoted, the text left after this
						// cleanup must read as a plain number.
						sqlValues += System.Convert.ToString(this.RetailBook.ToString(System.Globalization.CultureInfo.InvariantCulture)).Replace("$","").Replace(",","") + ", ";
						sqlFields += "WholesaleBook, ";
						sqlValues += System.Convert.ToString(this.WholesaleBook.ToString(System.Globalization.CultureInfo.InvariantCulture)).Replace("$","").Replace(",","") + ", ";
						sqlFields += "MSRP, ";
						sqlValues += System.Convert.ToString(this.MSRP.ToString(System.Globalization.CultureInfo.InvariantCulture)).Replace("$","").Replace(",","") + ", ";
						sqlFields += "AskingPrice, ";
						sqlValues += System.Convert.ToString(this.AskingPrice.ToString(System.Globalization.CultureInfo.InvariantCulture)).Replace("$","").Replace(",","") + ", ";
						sqlFields += "WebRetailPrice, ";
						sqlValues += System.Convert.ToString(this.WebRetailPrice.ToString(System.Globalization.CultureInfo.InvariantCulture)).Replace("$","").Replace(",","") + ", ";
						sqlFields += "WebWholesalePrice, ";
						sqlValues += System.Convert.ToString(this.WebWholesalePrice.ToString(System.Globalization.CultureInfo.InvariantCulture)).Replace("$","").Replace(",","") + ", ";
						sqlFields += "VehicleSource, ";
						sqlValues += SqlTextOrNull(this.VehicleSource) + ", ";
						sqlFields += "PurchaseAmount, ";
						sqlValues += System.Convert.ToString(this.PurchaseAmount.ToString(System.Globalization.CultureInfo.InvariantCulture)).Replace("$","").Replace(",","") + ", ";
						sqlFields += "PurchaseDateDue, ";
						sqlValues += "'" + this.PurchaseDateDue.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "', ";
						sqlFields += "PurchaseDatePaid, ";
						sqlValues += "'" + this.PurchaseDatePaid.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "', ";
						sqlFields += "VehicleCost, ";
						sqlValues += System.Convert.ToString(this.VehicleCost.ToString(System.Globalization.CultureInfo.InvariantCulture)).Replace("$","").Replace(",","") + ", ";
						sqlFields += "ROTotals, ";
						sqlValues += System.Convert.ToString(this.ROTotals.ToString(System.Globalization.CultureInfo.InvariantCulture)).Replace("$","").Replace(",","") + ", ";
						sqlFields += "TotalCost, ";
						sqlValues += System.Convert.ToString(this.TotalCost.ToString(System.Globalization.CultureInfo.InvariantCulture)).Replace("$","").Replace(",","") + ", ";
						sqlFields += "ROS, ";
						sqlValues += "'" + this.ROS.ToString() + "', ";
						sqlFields += "LicenseFee, ";
						sqlValues += System.Convert.ToString(this.LicenseFee.ToString(System.Globalization.CultureInfo.InvariantCulture)).Replace("$","").Replace(",","") + ", ";
						sqlFields += "WeightFee, ";
						sqlValues += System.Convert.ToString(this.WeightFee.ToString(System.Globalization.CultureInfo.InvariantCulture)).Replace("$","").Replace(",","") + ", ";
						sqlFields += "TireWasteFee, ";
						sqlValues += System.Convert.ToString(this.TireWasteFee.ToString(System.Globalization.CultureInfo.InvariantCulture)).Replace("$","").Replace(",","") + ", ";
						sqlFields += "LienHolder, ";
						sqlValues += SqlTextOrNull(this.LienHolder) + ", ";
						sqlFields += "ContactPhone, ";
						sqlValues += SqlTextOrNull(this.ContactPhone) + ", ";
						sqlFields += "Tires, ";
						sqlValues += SqlTextOrNull(this.Tires) + ", ";
						sqlFields += "IgnitionKeyNumber, ";
						sqlValues += SqlTextOrNull(this.IgnitionKeyNumber) + ", ";
						sqlFields += "FloorAmount, ";
						sqlValues += System.Convert.ToString(this.FloorAmount.ToString(System.Globalization.CultureInfo.InvariantCulture)).Replace("$","").Replace(",","") + ", ";
						sqlFields += "FloorDate, ";
						sqlValues += "'" + this.FloorDate.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "', ";
						sqlFields += "FloorDateDue, ";
						sqlValues += "'" + this.FloorDateDue.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "', ";
						sqlFields += "FloorDatePaid, ";
						sqlValues += "'" + this.FloorDatePaid.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "', ";
						sqlFields += "BuyHowPaid, ";
						sqlValues += SqlTextOrNull(this.BuyHowPaid) + ", ";
						sqlFields += "BuyDatePaid, ";
						sqlValues += "'" + this.BuyDatePaid.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "', ";
						sqlFields += "NotActMiles, ";
						// Flags are written unquoted. bool.ToString gives True or False, and the
						// two replacements turn that into 1 or 0.
						sqlValues += this.NotActMiles.ToString().Replace("False","0").Replace("True","1") + ", ";
						sqlFields += "MilesExceeded, ";
						sqlValues += this.MilesExceeded.ToString().Replace("False","0").Replace("True","1") + ", ";
						sqlFields += "DealerPack, ";
						sqlValues += SqlTextOrNull(this.DealerPack) + ", ";
						sqlFields += "Location, ";
						sqlValues += SqlTextOrNull(this.Location) + ", ";
						sqlFields += "DealerBuyer, ";
						sqlValues += SqlTextOrNull(this.DealerBuyer) + ", ";
						sqlFields += "TitleIn, ";
						sqlValues += this.TitleIn.ToString().Replace("False","0").Replace("True","1") + ", ";
						sqlFields += "TitleInDate, ";
						sqlValues += "'" + this.TitleInDate.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "', ";
						sqlFields += "TitleNumber, ";
						sqlValues += SqlTextOrNull(this.TitleNumber) + ", ";
						// Sold is last, so neither its name nor its value carries a trailing
						// comma. A column added after it must also add the missing comma to this
						// pair.
						sqlFields += "Sold ";
						sqlValues += SqlTextOrNull(this.Sold) + " ";

						// Joins the two lists into Insert Into tblVehicles (fields) Values
						// (values).
						SQL = "Insert Into tblVehicles (";
						SQL += sqlFields;
						SQL += ") Values (";
						SQL += sqlValues.ToString();
						SQL += ")";
						// Removes every dollar sign from the whole statement, including signs
						// inside quoted text, so a DealerPack of $500 is stored as 500.
						SQL = SQL.Replace("$","");

						return SQL;
					}
				}

				/// <summary>
				/// Builds a Delete for the row with the current key. VehicleID must be set first,
				/// because the default 0 targets only a row keyed 0.
				/// </summary>
				private string ReturnVehicleDelete
				{
					get
					{
						string SQL = "";
						SQL = "Delete ";
						SQL += "FROM tblVehicles ";
						SQL += "WHERE VehicleID = " + this.VehicleID + " ";

						return SQL;
					}
				}

				/// <summary>
				/// Quotes text for SQL by doubling each single quote, so it's becomes 'it''s'. A
				/// null value turns into empty text through the concatenation and comes out as ''.
				/// </summary>
				private static string SqlText(string value)
				{
					return "'" + ("" + value).Replace("'", "''") + "'";
				}

				/// <summary>
				/// Works like SqlText, but null or empty input yields the bare keyword Null, so the
				/// column gets no value rather than an empty string. A single space is not empty,
				/// so it is quoted as ' '.
				/// </summary>
				private static string SqlTextOrNull(string value)
				{
					if (value == null || value == "")
					{
						return "Null";
					}
					return SqlText(value);
				}
			#endregion Vehicle

			/// <summary>
			/// All state comes from the field initialisers, so a new instance already has empty
			/// text, zero numbers, false flags, today's dates, Sold set to No and
			/// VehWarrantyPlanService set to UnChecked.
			/// </summary>
			public csVehicle(){}

			/// <summary>
			/// Fills the properties from the row whose key is VehicleID and keeps the whole result
			/// table in DataOut. A column whose text is empty, as NULL values give, leaves its
			/// property at the current value, so loading into an object that is already in use
			/// keeps those earlier values.
			/// </summary>
			public void LoadVehicle()
			{
				// The Select is built from VehicleID as it stands when the method is entered.
				string strSelect = this.ReturnVehicleSelect;
				// Each call makes its own csGlobal and csData, and csData receives its connection
				// and SQL through properties before it runs. This class keeps no connection
				// between calls.
				CalvaLia.csGlobal global = new CalvaLia.csGlobal();
				PrilaNia.csData data = new PrilaNia.csData();
				System.Data.DataRow dr = null;

				data.ConnVistaDB = global.Conn;
				data.SQL = strSelect;
				// The outcome is read from data.ErrorReturn. Empty text means the query ran and
				// data.DataOut holds the result.
				data.FillDataTableVistaDB();
				if (data.ErrorReturn == "") 
				{
					this.dtDataOut = data.DataOut;
					// With zero rows, the not-found message is set and every property stays
					// unchanged.
					if (dtDataOut.Rows.Count > 0) 
					{
						// Only row 0 is read, and any further rows are ignored.
						dr = dtDataOut.Rows[0];
						// Each column is checked for empty text before conversion, because Convert
						// and Parse throw on the empty text that a DBNull value gives through
						// ToString.
						if (dr["VehicleID"].ToString() != "") 
						{
							// The key is reassigned from the row, and it matches the key that was
							// queried.
							this.VehicleID = System.Convert.ToInt64(dr["VehicleID"].ToString());
						}
						if (dr["StockNumber"].ToString() != "") 
						{
							this.StockNumber = dr["StockNumber"].ToString();
						}
						if (dr["VinNumber"].ToString() != "") 
						{
							this.VinNumber = dr["VinNumber"].ToString();
						}
						if (dr["VehicleYear"].ToString() != "") 
						{
							this.VehicleYear = dr["VehicleYear"].ToString();
						}
						if (dr["Make"].ToString() != "") 
						{
							this.Make = dr["Make"].ToString();
						}
						if (dr["Model"].ToString() != "") 
						{
							this.Model = dr["Model"].ToString();
						}
						if (dr["BodyStyle"].ToString() != "") 
						{
							this.BodyStyle = dr["BodyStyle"].ToString();
						}
						if (dr["Color"].ToString() != "") 
						{
							this.Color = dr["Color"].ToString();
						}
						if (dr["TrimColor"].ToString() != "") 
						{
							this.TrimColor = dr["TrimColor"].ToString();
						}
						if (dr["MileageOut"].ToString() != "") 
						{
							// Whole-number columns go through Convert.ToInt32 on their text. Text
							// with a decimal part or outside the int range throws, which ends the
							// load with an exception instead of an ErrorReturn message.
							this.MileageOut = System.Convert.ToInt32(dr["MileageOut"].ToString());
						}
						if (dr["MileageIn"].ToString() != "") 
						{
							this.MileageIn = System.Convert.ToInt32(dr["MileageIn"].ToString());
						}
						if (dr["License"].ToString() != "") 
						{
							this.License = dr["License"].ToString();
						}
						if (dr["Cylinders"].ToString() != "") 
						{
							this.Cylinders = System.Convert.ToInt32(dr["Cylinders"].ToString());
						}
						if (dr["Trans"].ToString() != "") 
						{
							this.Trans = dr["Trans"].ToString();
						}
						if (dr["FuelType"].ToString() != "") 
						{
							this.FuelType = dr["FuelType"].ToString();
						}
						if (dr["Engine"].ToString() != "") 
						{
							this.Engine = dr["Engine"].ToString();
						}
						if (dr["DriveTrain"].ToString() != "") 
						{
							this.DriveTrain = dr["DriveTrain"].ToString();
						}
						if (dr["DateIn"].ToString() != "") 
						{
							// Dates are parsed with DateTime.Parse under the current culture, so
							// the text the data layer gives must fit that culture's date format,
							// unlike the invariant text the writers send.
							this.DateIn = System.DateTime.Parse(dr["DateIn"].ToString());
						}
						if (dr["LicState"].ToString() != "") 
						{
							this.LicState = dr["LicState"].ToString();
						}
						if (dr["RegExpDate"].ToString() != "") 
						{
							this.RegExpDate = System.DateTime.Parse(dr["RegExpDate"].ToString());
						}
						if (dr["VehicleType"].ToString() != "") 
						{
							this.VehicleType = dr["VehicleType"].ToString();
						}
						if (dr["InventoryType"].ToString() != "") 
						{
							this.InventoryType = dr["InventoryType"].ToString();
						}
						if (dr["NewUsed"].ToString() != "") 
						{
							this.NewUsed = dr["NewUsed"].ToString();
						}
						if (dr["Age"].ToString() != "") 
						{
							this.Age = System.Convert.ToInt32(dr["Age"].ToString());
						}
						if (dr["RetailBook"].ToString() != "") 
						{
							this.RetailBook = System.Convert.ToDouble(dr["RetailBook"].ToString());
						}
						if (dr["WholesaleBook"].ToString() != "") 
						{
							this.WholesaleBook = System.Convert.ToDouble(dr["WholesaleBook"].ToString());
						}
						if (dr["MSRP"].ToString() != "") 
						{
							this.MSRP = System.Convert.ToDouble(dr["MSRP"].ToString());
						}
						if (dr["AskingPrice"].ToString() != "") 
						{
							this.AskingPrice = System.Convert.ToDouble(dr["AskingPrice"].ToString());
						}
						if (dr["WebRetailPrice"].ToString() != "") 
						{
							this.WebRetailPrice = System.Convert.ToDouble(dr["WebRetailPrice"].ToString());
						}
						if (dr["WebWholesalePrice"].ToString() != "") 
						{
							this.WebWholesalePrice = System.Convert.ToDouble(dr["WebWholesalePrice"].ToString());
						}
						if (dr["VehicleSource"].ToString() != "") 
						{
							this.VehicleSource = dr["VehicleSource"].ToString();
						}
						if (dr["PurchaseAmount"].ToString() != "") 
						{
							this.PurchaseAmount = System.Convert.ToDouble(dr["PurchaseAmount"].ToString());
						}
						if (dr["PurchaseDateDue"].ToString() != "") 
						{
							this.PurchaseDateDue = System.DateTime.Parse(dr["PurchaseDateDue"].ToString());
						}
						if (dr["PurchaseDatePaid"].ToString() != "") 
						{
							this.PurchaseDatePaid = System.DateTime.Parse(dr["PurchaseDatePaid"].ToString());
						}
						if (dr["VehicleCost"].ToString() != "") 
						{
							this.VehicleCost = System.Convert.ToDouble(dr["VehicleCost"].ToString());
						}
						if (dr["ROTotals"].ToString() != "") 
						{
							this.ROTotals = System.Convert.ToDouble(dr["ROTotals"].ToString());
						}
						if (dr["TotalCost"].ToString() != "") 
						{
							this.TotalCost = System.Convert.ToDouble(dr["TotalCost"].ToString());
						}
						if (dr["ROS"].ToString() != "") 
						{
							this.ROS = System.Convert.ToInt32(dr["ROS"].ToString());
						}
						if (dr["LicenseFee"].ToString() != "") 
						{
							this.LicenseFee = System.Convert.ToDouble(dr["LicenseFee"].ToString());
						}
						if (dr["WeightFee"].ToString() != "") 
						{
							this.WeightFee = System.Convert.ToDouble(dr["WeightFee"].ToString());
						}
						if (dr["TireWasteFee"].ToString() != "") 
						{
							this.TireWasteFee = System.Convert.ToDouble(dr["TireWasteFee"].ToString());
						}
						if (dr["LienHolder"].ToString() != "") 
						{
							this.LienHolder = dr["LienHolder"].ToString();
						}
						if (dr["ContactPhone"].ToString() != "") 
						{
							this.ContactPhone = dr["ContactPhone"].ToString();
						}
						if (dr["Tires"].ToString() != "") 
						{
							this.Tires = dr["Tires"].ToString();
						}
						if (dr["IgnitionKeyNumber"].ToString() != "") 
						{
							this.IgnitionKeyNumber = dr["IgnitionKeyNumber"].ToString();
						}
						if (dr["FloorAmount"].ToString() != "") 
						{
							this.FloorAmount = System.Convert.ToDouble(dr["FloorAmount"].ToString());
						}
						if (dr["FloorDate"].ToString() != "") 
						{
							this.FloorDate = System.DateTime.Parse(dr["FloorDate"].ToString());
						}
						if (dr["FloorDateDue"].ToString() != "") 
						{
							this.FloorDateDue = System.DateTime.Parse(dr["FloorDateDue"].ToString());
						}
						if (dr["FloorDatePaid"].ToString() != "") 
						{
							this.FloorDatePaid = System.DateTime.Parse(dr["FloorDatePaid"].ToString());
						}
						if (dr["BuyHowPaid"].ToString() != "") 
						{
							this.BuyHowPaid = dr["BuyHowPaid"].ToString();
						}
						if (dr["BuyDatePaid"].ToString() != "") 
						{
							this.BuyDatePaid = System.DateTime.Parse(dr["BuyDatePaid"].ToString());
						}
						if (dr["NotActMiles"].ToString() != "") 
						{
							// Convert.ToBoolean accepts only True or False text, in any case and
							// with surrounding spaces. A column holding a bool gives that text
							// through ToString, while text such as 1 throws.
							this.NotActMiles = System.Convert.ToBoolean(dr["NotActMiles"].ToString());
						}
						if (dr["MilesExceeded"].ToString() != "") 
						{
							this.MilesExceeded = System.Convert.ToBoolean(dr["MilesExceeded"].ToString());
						}
						if (dr["DealerPack"].ToString() != "") 
						{
							this.DealerPack = dr["DealerPack"].ToString();
						}
						if (dr["Location"].ToString() != "") 
						{
							this.Location = dr["Location"].ToString();
						}
						if (dr["DealerBuyer"].ToString() != "") 
						{
							this.DealerBuyer = dr["DealerBuyer"].ToString();
						}
						if (dr["TitleIn"].ToString() != "") 
						{
							this.TitleIn = System.Convert.ToBoolean(dr["TitleIn"].ToString());
						}
						if (dr["TitleInDate"].ToString() != "") 
						{
							this.TitleInDate = System.DateTime.Parse(dr["TitleInDate"].ToString());
						}
						if (dr["TitleNumber"].ToString() != "") 
						{
							this.TitleNumber = dr["TitleNumber"].ToString();
						}
						if (dr["Sold"].ToString() != "") 
						{
							this.Sold = dr["Sold"].ToString();
						}
						if (dr["VehWarrantyPlanBuyerGuide"].ToString() != "") 
						{
							this.VehWarrantyPlanBuyerGuide = System.Convert.ToInt32(dr["VehWarrantyPlanBuyerGuide"].ToString());
						}
						if (dr["VehWarrantyPlanService"].ToString() != "") 
						{
							this.VehWarrantyPlanService = dr["VehWarrantyPlanService"].ToString();
						}
						if (dr["VehWarrantyPlanOptions"].ToString() != "") 
						{
							this.VehWarrantyPlanOptions = System.Convert.ToInt32(dr["VehWarrantyPlanOptions"].ToString());
						}
						if (dr["VehWarrantyPlanLabor"].ToString() != "") 
						{
							this.VehWarrantyPlanLabor = System.Convert.ToInt32(dr["VehWarrantyPlanLabor"].ToString());
						}
						if (dr["VehWarrantyPlanParts"].ToString() != "") 
						{
							this.VehWarrantyPlanParts = System.Convert.ToInt32(dr["VehWarrantyPlanParts"].ToString());
						}
						if (dr["VehWarrantyPlanSystems"].ToString() != "") 
						{
							this.VehWarrantyPlanSystems = dr["VehWarrantyPlanSystems"].ToString();
						}
						if (dr["VehWarrantyPlanDuration"].ToString() != "") 
						{
							this.VehWarrantyPlanDuration = dr["VehWarrantyPlanDuration"].ToString();
						}
					}
					else
					{
						// Set only when the query succeeded but matched nothing, for example when
						// VehicleID is still 0.
						this.ErrorReturn = "No Vehicle Information Found";
					}
				} 
				else 
				{
					// There was an Error
					this.ErrorReturn = data.ErrorReturn;
				}
			}

			/// <summary>
			/// Writes the current properties over the row with key VehicleID. Success is silent,
			/// and ErrorReturn changes only when csData reports a message.
			/// </summary>
			public void UpdateVehicle()
			{
				string strUpdate = this.ReturnVehicleUpdate;
				CalvaLia.csGlobal global = new CalvaLia.csGlobal();
				PrilaNia.csData data = new PrilaNia.csData();

				data.ConnVistaDB = global.Conn;
				data.SQL = strUpdate;
				data.UpdateDataVistaDB();
				// A non-empty message from csData replaces ErrorReturn, and an empty one leaves
				// the earlier value in place.
				if (data.ErrorReturn != "") 
				{
					// There was an Error
					this.ErrorReturn = data.ErrorReturn;
				} 
			}

			/// <summary>
			/// Removes the row with key VehicleID. The properties, VehicleID included, keep their
			/// values, so a later InsertVehicle can write the same data as a new row.
			/// </summary>
			public void DeleteVehicle()
			{
				string strDelete = this.ReturnVehicleDelete;
				CalvaLia.csGlobal global = new CalvaLia.csGlobal();
				PrilaNia.csData data = new PrilaNia.csData();

				data.ConnVistaDB = global.Conn;
				data.SQL = strDelete;
				// The Delete runs through UpdateDataVistaDB, the same call UpdateVehicle uses, and
				// its result is checked the same way.
				data.UpdateDataVistaDB();
				if (data.ErrorReturn != "") 
				{
					// There was an Error
					this.ErrorReturn = data.ErrorReturn;
				}
				data = null;
			}

			/// <summary>
			/// Adds a new row from the current properties. On success it stores the key returned by
			/// csData in VehicleID, so later Load, Update or Delete calls address the new row.
			/// </summary>
			public void InsertVehicle()
			{
				string strInsert = this.ReturnVehicleInsert;
				CalvaLia.csGlobal global = new CalvaLia.csGlobal();
				PrilaNia.csData data = new PrilaNia.csData();
				System.Data.DataRow dr = null;

				data.ConnVistaDB = global.Conn;
				data.SQL = strInsert;
				// After this call, Rows is read with no null check, so data.DataOut must be set
				// whenever csData reports no error.
				data.InsertDataVistaDB(); 
				if (data.ErrorReturn != "") 
				{
					// There was an Error
					this.ErrorReturn = data.ErrorReturn;
				}
				else
				{
					// Record Inserted, so retrieve the new VehicleID
					this.dtDataOut = data.DataOut;
					// With zero rows, VehicleID keeps its old value and no error is recorded.
					if (dtDataOut.Rows.Count > 0) 
					{
						// The last row is taken and its first column is read as the key. If the
						// table holds rows with keys 7, 8 and 9, the new VehicleID becomes 9.
						dr = dtDataOut.Rows[this.dtDataOut.Rows.Count - 1];
						// Assigns the backing field directly, which has the same effect as the
						// VehicleID setter. Convert.ToInt64 throws if the cell's text is empty or
						// not a whole number.
						this.sVehicleID = System.Convert.ToInt64(dr[0].ToString());
					}
				}
			}
		}
	#endregion DataBase
}
