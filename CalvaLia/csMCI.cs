/*
 * Maps one row of tblMCI, keyed by SetupID, onto typed fields and moves it between those fields
 * and the database as SQL text. A caller either sets SetupID and calls SelectMCI to copy that
 * row's columns into the properties, or sets properties and calls InsertMCI, which writes a new
 * row and takes its key from the returned table. After that, UpdateMCI writes every field back and
 * DeleteMCI removes the row, both filtered on the same key. The four statement properties rebuild
 * their text from the fields each time they are read, and each method reads its statement once and
 * hands it to csData. Errors reach the caller only through ErrorReturn, and returned tables only
 * through DataOut.
 */
using System;
using System.Data;
using System.Globalization;
using PrilaNia;

namespace CalvaLia
{
    /// <summary>
    /// Holds the single master settings record from tblMCI as one field per column, and builds and
    /// runs the select, insert, update and delete statements for it. Each method opens its own
    /// csData with the connection from a new csGlobal, so no connection state is kept between
    /// calls.
    /// </summary>
    public class csMCI
    {
        #region Class Data
            /// <summary>
            /// Filled by FilleMCITable, SelectMCI and InsertMCI. It stays null until one of them
            /// succeeds.
            /// </summary>
            private DataTable dtDataOut = null;
            /// <summary>
            /// Only assigned when a database call reports an error. A later successful call does
            /// not clear it.
            /// </summary>
            private string  sErrorReturn = "";

            /// <summary>
            /// Key of the settings row. Select, update and delete all filter on it, and InsertMCI
            /// sets it from the insert result.
            /// </summary>
            private long lSetupID;
            /// <summary>
            /// Numeric form of the first tax rate. sSalesTaxRateTxt is stored in its own column,
            /// and no code in this class derives one from the other, so the two can hold unrelated
            /// values.
            /// </summary>
            private double dSalesTaxRate;
            private double dSalesTaxRate2;
            /// <summary>
            /// Text fields start as empty strings, so the SQL builders write them as '' until a
            /// caller assigns something. SqlText's null branch is reached only if null is assigned
            /// through a property.
            /// </summary>
            private string sSalesTaxRateTxt = "";
            private string sSalesTaxRate2Txt = "";
            private string sCompanyName = "";
            private string sAddress = "";
            private string sCity = "";
            private string sStateOrProvince = "";
            private string sPostalCode = "";
            private string sCountry = "";
            private string sPhoneNumber = "";
            private string sFaxNumber = "";
            private string sEmailAddr = "";
            private string sWebsite = "";
            /// <summary>
            /// Like every text setting, this is sent as a quoted literal, so digits in it are
            /// stored as text. SelectMCI copies the column back as a string with no conversion.
            /// </summary>
            private string sDealerNo = "";
            private string sDefaultPaymentTerms = "";
            private string sDefaultInvoiceDescription = "";
            private string sInvoice = "";
            private string sExtra = "";
            private string sPartsDisclaimer = "";
            /// <summary>
            /// Long free-text settings such as this one go into the statement whole. This class
            /// applies no length limit to them.
            /// </summary>
            private string sImportantNotice = "";
            /// <summary>
            /// Whole-number settings are held as long, because SelectMCI reads them with
            /// Convert.ToInt64.
            /// </summary>
            private long lReportFontSize;
            /// <summary>
            /// Font settings are kept as plain text. Nothing in this class checks them against
            /// anything.
            /// </summary>
            private string sHeaderFont = "";
            private string sDisclaimFont = "";
            /// <summary>
            /// Flags start false, so an object inserted without changes stores False in every
            /// boolean column.
            /// </summary>
            private bool bDone;
            private string sReg = "";
            /// <summary>
            /// Held and written as text, quoted like the other strings. It is never parsed as a
            /// number anywhere in this class.
            /// </summary>
            private string sUserID = "";
            private bool bTParts;
            private bool bTCores;
            /// <summary>
            /// Only the text is stored. Nothing in this class reads the location or keeps it in
            /// step with bHasLogo.
            /// </summary>
            private string sLogoLocation = "";
            private bool bHasLogo;
            private bool bUseSec;
            private string sDefInvoice = "";
            private bool bUseDefaultMarkup;
            /// <summary>
            /// Stored and written separately from bUseDefaultMarkup. This class never checks one
            /// against the other, so a markup value is kept even while the flag is false.
            /// </summary>
            private double dDefaultMarkup;
            private bool bInventoryWarning;
            private bool bUseShopCharge;
            private bool bShowHT;
            private bool bShowPM;
            /// <summary>
            /// Whole-number codes like this are written as bare numbers and read back with
            /// Convert.ToInt64. This class puts no range on them, so any long value is stored as
            /// set.
            /// </summary>
            private long lShowNumType;
            private long lShowHazAs;
            private bool bShowFET;
            private bool bPrintDisclaimer;
            private long lDefPrint;
            private bool bPartAutoMarkUp;
            private bool bShowTips;
            private bool bPrintHeader;
            private bool bMultPrinters;
            private bool bRecordIntPart;
            /// <summary>
            /// A separate column from lReportFontSize, and each is sent and loaded on its own.
            /// </summary>
            private long lHeaderFontSize;
            private bool bUseCash;
            private bool bPrntSig;
            private bool bPrntBk;
            /// <summary>
            /// The column of the same name appears in the select list, the update Set list, the
            /// insert column list and the SelectMCI lookup. A change to the column name must
            /// therefore be made in all four places.
            /// </summary>
            private long lDefExchance;
            /// <summary>
            /// UpdateMCI writes every field, this one included. Whatever this object holds replaces
            /// the stored value even when only some other setting was changed.
            /// </summary>
            private long lInvoiceNumber;
            private string sHowTax = "";
            private string sHowTaxCharge = "";
            /// <summary>
            /// Stored as text only. The SQL builders format every double with the invariant culture
            /// and never consult this value.
            /// </summary>
            private string sCurrencyFormat = "";
            /// <summary>
            /// Both BHPH amounts default to 0 and, like every field, are written by both UpdateMCI
            /// and InsertMCI.
            /// </summary>
            private double dBHPHLateCharge;
            private double dBHPHLatePercent;
            private long lBHPHGracePerion;
            /// <summary>
            /// This is the last column in every statement builder. A new column added after it must
            /// also go last in each list, so that the insert's columns and values stay aligned.
            /// </summary>
            private long lBHPHStartInvNum;

        #endregion

        #region Public Properties

            /// <summary>
            /// Shared output of FilleMCITable, SelectMCI and InsertMCI. Each one replaces it on
            /// success, so after a sequence of calls it reflects only the last successful one.
            /// </summary>
            public DataTable  DataOut
            {
                // A table assigned here is never read by this class's own methods. Each of them
                // replaces dtDataOut before it touches any rows.
                set { dtDataOut = value; }
                get { return dtDataOut; }
            }    
            
            /// <summary>
            /// To tell whether a particular call failed, set this to an empty string before the
            /// call and test it afterwards.
            /// </summary>
            public string ErrorReturn
            {
                get { return sErrorReturn; }
                set { sErrorReturn = value; }
            }
            
            /// <summary>
            /// The statement properties read the field at the moment they are read. A change here
            /// shows up in the next select, update or delete text with no other step.
            /// </summary>
            public long SetupID
            {
                get { return lSetupID; }
                set { lSetupID = value; }
            }

            /// <summary>
            /// There is no range check. Any double, including a negative one, is stored and written
            /// as given.
            /// </summary>
            public double SalesTaxRate
            {
                get { return dSalesTaxRate; }
                set { dSalesTaxRate = value; }
            }
            
            public double SalesTaxRate2
            {
                get { return dSalesTaxRate2; }
                set { dSalesTaxRate2 = value; }
            }
            
            /// <summary>
            /// Assigning this leaves SalesTaxRate unchanged, and assigning SalesTaxRate leaves this
            /// unchanged.
            /// </summary>
            public string SalesTaxRateTxt
            {
                get { return sSalesTaxRateTxt; }
                set { sSalesTaxRateTxt = value; }
            }
            
            public string SalesTaxRate2Txt
            {
                get { return sSalesTaxRate2Txt; }
                set { sSalesTaxRate2Txt = value; }
            }
            
            /// <summary>
            /// Null may be assigned. The builders then write CompanyName = '' through SqlText. A
            /// later SelectMCI on the same object reads that empty column and skips it, so the
            /// property stays null.
            /// </summary>
            public string CompanyName
            {
                get { return sCompanyName; }
                set { sCompanyName = value; }
            }
            
            public string Address
            {
                get { return sAddress; }
                set { sAddress = value; }
            }
            
            public string City
            {
                get { return sCity; }
                set { sCity = value; }
            }
            
            public string StateOrProvince
            {
                get { return sStateOrProvince; }
                set { sStateOrProvince = value; }
            }
            
            public string PostalCode
            {
                get { return sPostalCode; }
                set { sPostalCode = value; }
            }
            
            public string Country
            {
                get { return sCountry; }
                set { sCountry = value; }
            }
            
            public string PhoneNumber
            {
                get { return sPhoneNumber; }
                set { sPhoneNumber = value; }
            }
            
            public string FaxNumber
            {
                get { return sFaxNumber; }
                set { sFaxNumber = value; }
            }
            
            public string EmailAddr
            {
                get { return sEmailAddr; }
                set { sEmailAddr = value; }
            }
            
            public string Website
            {
                get { return sWebsite; }
                set { sWebsite = value; }
            }
            
            public string DealerNo
            {
                get { return sDealerNo; }
                set { sDealerNo = value; }
            }
            
            public string DefaultPaymentTerms
            {
                get { return sDefaultPaymentTerms; }
                set { sDefaultPaymentTerms = value; }
            }
            
            public string DefaultInvoiceDescription
            {
                get { return sDefaultInvoiceDescription; }
                set { sDefaultInvoiceDescription = value; }
            }
            
            public string Invoice
            {
                get { return sInvoice; }
                set { sInvoice = value; }
            }
            
            public string Extra
            {
                get { return sExtra; }
                set { sExtra = value; }
            }
            
            public string PartsDisclaimer
            {
                get { return sPartsDisclaimer; }
                set { sPartsDisclaimer = value; }
            }
            
            public string ImportantNotice
            {
                get { return sImportantNotice; }
                set { sImportantNotice = value; }
            }
            
            /// <summary>
            /// Defaults to 0, and a 0 is written like any other value. An inserted row therefore
            /// gets ReportFontSize 0 unless this is set first.
            /// </summary>
            public long ReportFontSize
            {
                get { return lReportFontSize; }
                set { lReportFontSize = value; }
            }
            
            public string HeaderFont
            {
                get { return sHeaderFont; }
                set { sHeaderFont = value; }
            }
            
            public string DisclaimFont
            {
                get { return sDisclaimFont; }
                set { sDisclaimFont = value; }
            }
            
            /// <summary>
            /// No method in this class branches on any of the boolean settings. They are only
            /// stored, written and loaded.
            /// </summary>
            public bool Done
            {
                get { return bDone; }
                set { bDone = value; }
            }
            
            public string Reg
            {
                get { return sReg; }
                set { sReg = value; }
            }
            
            public string UserID
            {
                get { return sUserID; }
                set { sUserID = value; }
            }
            
            public bool TParts
            {
                get { return bTParts; }
                set { bTParts = value; }
            }
            
            public bool TCores
            {
                get { return bTCores; }
                set { bTCores = value; }
            }
            
            public string LogoLocation
            {
                get { return sLogoLocation; }
                set { sLogoLocation = value; }
            }
            
            public bool HasLogo
            {
                get { return bHasLogo; }
                set { bHasLogo = value; }
            }
            
            public bool UseSec
            {
                get { return bUseSec; }
                set { bUseSec = value; }
            }
            
            public string DefInvoice
            {
                get { return sDefInvoice; }
                set { sDefInvoice = value; }
            }
            
            public bool UseDefaultMarkup
            {
                get { return bUseDefaultMarkup; }
                set { bUseDefaultMarkup = value; }
            }
            
            /// <summary>
            /// Example: with 1.25 here, the update text contains DefaultMarkup = 1.25, and the
            /// insert text contains , 1.25 in the matching value position.
            /// </summary>
            public double DefaultMarkup
            {
                get { return dDefaultMarkup; }
                set { dDefaultMarkup = value; }
            }
            
            public bool InventoryWarning
            {
                get { return bInventoryWarning; }
                set { bInventoryWarning = value; }
            }
            
            public bool UseShopCharge
            {
                get { return bUseShopCharge; }
                set { bUseShopCharge = value; }
            }
            
            public bool ShowHT
            {
                get { return bShowHT; }
                set { bShowHT = value; }
            }
            
            public bool ShowPM
            {
                get { return bShowPM; }
                set { bShowPM = value; }
            }
            
            public long ShowNumType
            {
                get { return lShowNumType; }
                set { lShowNumType = value; }
            }
            
            public long ShowHazAs
            {
                get { return lShowHazAs; }
                set { lShowHazAs = value; }
            }
            
            public bool ShowFET
            {
                get { return bShowFET; }
                set { bShowFET = value; }
            }
            
            public bool PrintDisclaimer
            {
                get { return bPrintDisclaimer; }
                set { bPrintDisclaimer = value; }
            }
            
            public long DefPrint
            {
                get { return lDefPrint; }
                set { lDefPrint = value; }
            }
            
            public bool PartAutoMarkUp
            {
                get { return bPartAutoMarkUp; }
                set { bPartAutoMarkUp = value; }
            }
            
            public bool ShowTips
            {
                get { return bShowTips; }
                set { bShowTips = value; }
            }
            
            public bool PrintHeader
            {
                get { return bPrintHeader; }
                set { bPrintHeader = value; }
            }
            
            public bool MultPrinters
            {
                get { return bMultPrinters; }
                set { bMultPrinters = value; }
            }
            
            public bool RecordIntPart
            {
                get { return bRecordIntPart; }
                set { bRecordIntPart = value; }
            }
            
            public long HeaderFontSize
            {
                get { return lHeaderFontSize; }
                set { lHeaderFontSize = value; }
            }
            
            public bool UseCash
            {
                get { return bUseCash; }
                set { bUseCash = value; }
            }
            
            public bool PrntSig
            {
                get { return bPrntSig; }
                set { bPrntSig = value; }
            }
            
            public bool PrntBk
            {
                get { return bPrntBk; }
                set { bPrntBk = value; }
            }
            
            public long DefExchance
            {
                get { return lDefExchance; }
                set { lDefExchance = value; }
            }
            
            /// <summary>
            /// A plain setter. Assigning a number here changes nothing in the database until
            /// UpdateMCI or InsertMCI runs.
            /// </summary>
            public long InvoiceNumber
            {
                get { return lInvoiceNumber; }
                set { lInvoiceNumber = value; }
            }
            
            public string HowTax
            {
                get { return sHowTax; }
                set { sHowTax = value; }
            }
            
            public string HowTaxCharge
            {
                get { return sHowTaxCharge; }
                set { sHowTaxCharge = value; }
            }
            
            public string CurrencyFormat
            {
                get { return sCurrencyFormat; }
                set { sCurrencyFormat = value; }
            }
            
            public double BHPHLateCharge
            {
                get { return dBHPHLateCharge; }
                set { dBHPHLateCharge  =value; }
            }
            
            /// <summary>
            /// Written exactly as set, with no conversion between a fraction and a percentage in
            /// either direction.
            /// </summary>
            public double BHPHLatePercent
            {
                get { return dBHPHLatePercent; }
                set { dBHPHLatePercent = value; }
            }
            
            public long BHPHGracePerion
            {
                get { return lBHPHGracePerion; }
                set { lBHPHGracePerion = value; }
            }
            
            public long BHPHStartInvNum
            {
                get { return lBHPHStartInvNum; }
                set { lBHPHStartInvNum = value; }
            }

        #endregion

        #region SQL

            /// <summary>
            /// Quotes text for a SQL literal by doubling every single quote, so "Joe's Garage"
            /// becomes "Joe''s Garage" and the closing quote stays where it belongs. A null value
            /// becomes an empty literal, which keeps the statement well formed.
            /// </summary>
            private static string SqlText(string sValue)
            {
                // Replace returns a new string, so the field keeps its single quotes. Only the
                // statement text gets the doubled form.
                return sValue == null ? "" : sValue.Replace("'", "''");
            }

            /// <summary>
            /// Lists every column that SelectMCI reads back by name. A column dropped from this
            /// list makes the matching dr[...] lookup in SelectMCI throw.
            /// </summary>
            public string ReturnSelectMCISQL
            {
                // The text is rebuilt on every read. Two reads around a change of SetupID give two
                // different statements.
                get
                {
                    string sSQL = "";
                    // Each name after SetupID starts with a comma and ends with a space. A new
                    // column is added as one more line of the form ,Name placed before FROM.
                    sSQL = sSQL + "SELECT ";
                    sSQL = sSQL + "SetupID ";
                    sSQL = sSQL + ",SalesTaxRate ";
                    sSQL = sSQL + ",SalesTaxRate2 ";
                    sSQL = sSQL + ",SalesTaxRateTxt ";
                    sSQL = sSQL + ",SalesTaxRate2Txt ";
                    sSQL = sSQL + ",CompanyName ";
                    sSQL = sSQL + ",Address ";
                    sSQL = sSQL + ",City ";
                    sSQL = sSQL + ",StateOrProvince ";
                    sSQL = sSQL + ",PostalCode ";
                    sSQL = sSQL + ",Country ";
                    sSQL = sSQL + ",PhoneNumber ";
                    sSQL = sSQL + ",FaxNumber ";
                    sSQL = sSQL + ",EmailAddr ";
                    sSQL = sSQL + ",Website ";
                    sSQL = sSQL + ",DealerNo ";
                    sSQL = sSQL + ",DefaultPaymentTerms ";
                    sSQL = sSQL + ",DefaultInvoiceDescription ";
                    sSQL = sSQL + ",Invoice ";
                    sSQL = sSQL + ",Extra ";
                    sSQL = sSQL + ",PartsDisclaimer ";
                    sSQL = sSQL + ",ImportantNotice ";
                    sSQL = sSQL + ",ReportFontSize ";
                    sSQL = sSQL + ",HeaderFont ";
                    sSQL = sSQL + ",DisclaimFont ";
                    sSQL = sSQL + ",Done ";
                    sSQL = sSQL + ",Reg ";
                    sSQL = sSQL + ",UserID ";
                    sSQL = sSQL + ",TParts ";
                    sSQL = sSQL + ",TCores ";
                    sSQL = sSQL + ",LogoLocation ";
                    sSQL = sSQL + ",HasLogo ";
                    sSQL = sSQL + ",UseSec ";
                    sSQL = sSQL + ",DefInvoice ";
                    sSQL = sSQL + ",UseDefaultMarkup ";
                    sSQL = sSQL + ",DefaultMarkup ";
                    sSQL = sSQL + ",InventoryWarning ";
                    sSQL = sSQL + ",UseShopCharge ";
                    sSQL = sSQL + ",ShowHT ";
                    sSQL = sSQL + ",ShowPM ";
                    sSQL = sSQL + ",ShowNumType ";
                    sSQL = sSQL + ",ShowHazAs ";
                    sSQL = sSQL + ",ShowFET ";
                    sSQL = sSQL + ",PrintDisclaimer ";
                    sSQL = sSQL + ",DefPrint ";
                    sSQL = sSQL + ",PartAutoMarkUp ";
                    sSQL = sSQL + ",ShowTips ";
                    sSQL = sSQL + ",PrintHeader ";
                    sSQL = sSQL + ",MultPrinters ";
                    sSQL = sSQL + ",RecordIntPart ";
                    sSQL = sSQL + ",HeaderFontSize ";
                    sSQL = sSQL + ",UseCash ";
                    sSQL = sSQL + ",PrntSig ";
                    sSQL = sSQL + ",PrntBk ";
                    sSQL = sSQL + ",DefExchance ";
                    sSQL = sSQL + ",InvoiceNumber ";
                    sSQL = sSQL + ",HowTax ";
                    sSQL = sSQL + ",HowTaxCharge ";
                    sSQL = sSQL + ",CurrencyFormat ";
                    sSQL = sSQL + ",BHPHLateCharge ";
                    sSQL = sSQL + ",BHPHLatePercent ";
                    sSQL = sSQL + ",BHPHGracePerion ";
                    sSQL = sSQL + ",BHPHStartInvNum ";
                    sSQL = sSQL + "FROM tblMCI ";

                    // The key is appended as a bare number. With the default SetupID of 0, only a
                    // row whose key is 0 is selected.
                    sSQL = sSQL + "WHERE SetupID = " + lSetupID;
                    
                    // Example: with SetupID 7 the text ends in FROM tblMCI WHERE SetupID = 7.
                    return sSQL;
                }
            }

            /// <summary>
            /// Writes every setting back to the row matching lSetupID. SetupID itself is never in
            /// the Set list, so the key cannot change here.
            /// </summary>
            public string ReturnUpdateMCISQL
            {
                // Like the select, this is rebuilt from the current fields on each read, so it
                // captures values as they are at that instant.
                get
                {
                    string sSQL = "";
                    sSQL = sSQL + "Update ";
                    sSQL = sSQL + "tblMCI ";
                    // Set is followed directly by the first assignment, with no comma. Every later
                    // assignment begins with a comma and space, so the list stays comma-separated
                    // with 62 assignments in all.
                    sSQL = sSQL + "Set ";
                    // Numbers and booleans are appended without quotes. Doubles use the invariant
                    // culture, so a rate of 0.075 is always written as 0.075, and a bool is
                    // written as True or False.
                    sSQL = sSQL + "SalesTaxRate = " + dSalesTaxRate.ToString(CultureInfo.InvariantCulture);
                    sSQL = sSQL + ", SalesTaxRate2 = " + dSalesTaxRate2.ToString(CultureInfo.InvariantCulture); 
                    sSQL = sSQL + ", SalesTaxRateTxt = '" + SqlText(sSalesTaxRateTxt) + "'"; 
                    sSQL = sSQL + ", SalesTaxRate2Txt = '" + SqlText(sSalesTaxRate2Txt) + "'"; 
                    // Example: a company name of Parts 'n' More becomes CompanyName = 'Parts ''n''
                    // More', and the doubled quotes are read by the database as single quotes
                    // inside the literal.
                    sSQL = sSQL + ", CompanyName = '" + SqlText(sCompanyName) + "'"; 
                    sSQL = sSQL + ", Address = '" + SqlText(sAddress) + "'"; 
                    sSQL = sSQL + ", City = '" + SqlText(sCity) + "'"; 
                    sSQL = sSQL + ", StateOrProvince = '" + SqlText(sStateOrProvince) + "'"; 
                    sSQL = sSQL + ", PostalCode = '" + SqlText(sPostalCode) + "'"; 
                    sSQL = sSQL + ", Country = '" + SqlText(sCountry) + "'"; 
                    sSQL = sSQL + ", PhoneNumber = '" + SqlText(sPhoneNumber) + "'"; 
                    sSQL = sSQL + ", FaxNumber = '" + SqlText(sFaxNumber) + "'"; 
                    sSQL = sSQL + ", EmailAddr = '" + SqlText(sEmailAddr) + "'"; 
                    sSQL = sSQL + ", Website = '" + SqlText(sWebsite) + "'"; 
                    sSQL = sSQL + ", DealerNo = '" + SqlText(sDealerNo) + "'"; 
                    sSQL = sSQL + ", DefaultPaymentTerms = '" + SqlText(sDefaultPaymentTerms) + "'"; 
                    sSQL = sSQL + ", DefaultInvoiceDescription = '" + SqlText(sDefaultInvoiceDescription) + "'"; 
                    sSQL = sSQL + ", Invoice = '" + SqlText(sInvoice) + "'"; 
                    sSQL = sSQL + ", Extra = '" + SqlText(sExtra) + "'"; 
                    sSQL = sSQL + ", PartsDisclaimer = '" + SqlText(sPartsDisclaimer) + "'"; 
                    sSQL = sSQL + ", ImportantNotice = '" + SqlText(sImportantNotice) + "'"; 
                    // A long is appended with no quotes. With ReportFontSize 10 this piece reads ,
                    // ReportFontSize = 10.
                    sSQL = sSQL + ", ReportFontSize = " + lReportFontSize;
                    sSQL = sSQL + ", HeaderFont = '" + SqlText(sHeaderFont) + "'"; 
                    sSQL = sSQL + ", DisclaimFont = '" + SqlText(sDisclaimFont) + "'"; 
                    // Boolean fields are concatenated directly, so the text True or False goes
                    // into the statement.
                    sSQL = sSQL + ", Done = " + bDone;
                    sSQL = sSQL + ", Reg = '" + SqlText(sReg) + "'"; 
                    sSQL = sSQL + ", UserID = '" + SqlText(sUserID) + "'"; 
                    sSQL = sSQL + ", TParts = " + bTParts;
                    sSQL = sSQL + ", TCores = " + bTCores;
                    sSQL = sSQL + ", LogoLocation = '" + SqlText(sLogoLocation) + "'"; 
                    sSQL = sSQL + ", HasLogo = " + bHasLogo;
                    sSQL = sSQL + ", UseSec = " + bUseSec;
                    sSQL = sSQL + ", DefInvoice = '" + SqlText(sDefInvoice) + "'"; 
                    sSQL = sSQL + ", UseDefaultMarkup = " + bUseDefaultMarkup;
                    // Example: a markup of 1.25 is written as DefaultMarkup = 1.25 under any
                    // regional setting, because of the invariant culture.
                    sSQL = sSQL + ", DefaultMarkup = " + dDefaultMarkup.ToString(CultureInfo.InvariantCulture);
                    sSQL = sSQL + ", InventoryWarning = " + bInventoryWarning;
                    sSQL = sSQL + ", UseShopCharge = " + bUseShopCharge;
                    sSQL = sSQL + ", ShowHT = " + bShowHT;
                    sSQL = sSQL + ", ShowPM = " + bShowPM;
                    sSQL = sSQL + ", ShowNumType = " + lShowNumType;
                    sSQL = sSQL + ", ShowHazAs = " + lShowHazAs;
                    sSQL = sSQL + ", ShowFET = " + bShowFET;
                    sSQL = sSQL + ", PrintDisclaimer = " + bPrintDisclaimer;
                    sSQL = sSQL + ", DefPrint = " + lDefPrint;
                    sSQL = sSQL + ", PartAutoMarkUp = " + bPartAutoMarkUp;
                    sSQL = sSQL + ", ShowTips = " + bShowTips;
                    sSQL = sSQL + ", PrintHeader = " + bPrintHeader;
                    sSQL = sSQL + ", MultPrinters = " + bMultPrinters;
                    sSQL = sSQL + ", RecordIntPart = " + bRecordIntPart;
                    sSQL = sSQL + ", HeaderFontSize = " + lHeaderFontSize;
                    sSQL = sSQL + ", UseCash = " + bUseCash;
                    sSQL = sSQL + ", PrntSig = " + bPrntSig;
                    sSQL = sSQL + ", PrntBk = " + bPrntBk;
                    sSQL = sSQL + ", DefExchance = " + lDefExchance;
                    sSQL = sSQL + ", InvoiceNumber = " + lInvoiceNumber;
                    sSQL = sSQL + ", HowTax = '" + SqlText(sHowTax) + "'"; 
                    sSQL = sSQL + ", HowTaxCharge = '" + SqlText(sHowTaxCharge) + "'"; 
                    sSQL = sSQL + ", CurrencyFormat = '" + SqlText(sCurrencyFormat) + "'"; 
                    sSQL = sSQL + ", BHPHLateCharge = " + dBHPHLateCharge.ToString(CultureInfo.InvariantCulture);
                    sSQL = sSQL + ", BHPHLatePercent = " + dBHPHLatePercent.ToString(CultureInfo.InvariantCulture);
                    sSQL = sSQL + ", BHPHGracePerion = " + lBHPHGracePerion;
                    sSQL = sSQL + ", BHPHStartInvNum = " + lBHPHStartInvNum;
                    // The leading space keeps WHERE apart from the last value. Without it the
                    // numeric value and the keyword would run together.
                    sSQL = sSQL + " WHERE SetupID = " + lSetupID;

                    // Example: with BHPHStartInvNum 1000 and SetupID 7, the statement ends ,
                    // BHPHStartInvNum = 1000 WHERE SetupID = 7.
                    return sSQL;
                }
            }

            /// <summary>
            /// Adds a new settings row. The column list and the Values list must stay in the same
            /// order and have the same count, or values land in the wrong columns or the insert
            /// fails.
            /// </summary>
            public string ReturnInsertMCISQL
            {
                // Rebuilt from the current fields on each read, like the other statement
                // properties.
                get
                {
                    string sSQL = "";

                    sSQL = sSQL + "Insert Into ";
                    sSQL = sSQL + "tblMCI ";
                    // Each column after the first starts with a comma and ends with a space,
                    // giving text such as ( SalesTaxRate ,SalesTaxRate2 ,SalesTaxRateTxt.
                    sSQL = sSQL + "( ";
                    // SetupID is not in the column list. InsertMCI reads the key back from the
                    // returned table instead.
                    sSQL = sSQL + "SalesTaxRate ";
                    sSQL = sSQL + ",SalesTaxRate2 ";
                    sSQL = sSQL + ",SalesTaxRateTxt ";
                    sSQL = sSQL + ",SalesTaxRate2Txt ";
                    sSQL = sSQL + ",CompanyName ";
                    sSQL = sSQL + ",Address ";
                    sSQL = sSQL + ",City ";
                    sSQL = sSQL + ",StateOrProvince ";
                    sSQL = sSQL + ",PostalCode ";
                    sSQL = sSQL + ",Country ";
                    sSQL = sSQL + ",PhoneNumber ";
                    sSQL = sSQL + ",FaxNumber ";
                    sSQL = sSQL + ",EmailAddr ";
                    sSQL = sSQL + ",Website ";
                    sSQL = sSQL + ",DealerNo ";
                    sSQL = sSQL + ",DefaultPaymentTerms ";
                    sSQL = sSQL + ",DefaultInvoiceDescription ";
                    sSQL = sSQL + ",Invoice ";
                    sSQL = sSQL + ",Extra ";
                    sSQL = sSQL + ",PartsDisclaimer ";
                    sSQL = sSQL + ",ImportantNotice ";
                    sSQL = sSQL + ",ReportFontSize ";
                    sSQL = sSQL + ",HeaderFont ";
                    sSQL = sSQL + ",DisclaimFont ";
                    sSQL = sSQL + ",Done ";
                    sSQL = sSQL + ",Reg ";
                    sSQL = sSQL + ",UserID ";
                    sSQL = sSQL + ",TParts ";
                    sSQL = sSQL + ",TCores ";
                    sSQL = sSQL + ",LogoLocation ";
                    sSQL = sSQL + ",HasLogo ";
                    sSQL = sSQL + ",UseSec ";
                    sSQL = sSQL + ",DefInvoice ";
                    sSQL = sSQL + ",UseDefaultMarkup ";
                    sSQL = sSQL + ",DefaultMarkup ";
                    sSQL = sSQL + ",InventoryWarning ";
                    sSQL = sSQL + ",UseShopCharge ";
                    sSQL = sSQL + ",ShowHT ";
                    sSQL = sSQL + ",ShowPM ";
                    sSQL = sSQL + ",ShowNumType ";
                    sSQL = sSQL + ",ShowHazAs ";
                    sSQL = sSQL + ",ShowFET ";
                    sSQL = sSQL + ",PrintDisclaimer ";
                    sSQL = sSQL + ",DefPrint ";
                    sSQL = sSQL + ",PartAutoMarkUp ";
                    sSQL = sSQL + ",ShowTips ";
                    sSQL = sSQL + ",PrintHeader ";
                    sSQL = sSQL + ",MultPrinters ";
                    sSQL = sSQL + ",RecordIntPart ";
                    sSQL = sSQL + ",HeaderFontSize ";
                    sSQL = sSQL + ",UseCash ";
                    sSQL = sSQL + ",PrntSig ";
                    sSQL = sSQL + ",PrntBk ";
                    sSQL = sSQL + ",DefExchance ";
                    sSQL = sSQL + ",InvoiceNumber ";
                    sSQL = sSQL + ",HowTax ";
                    sSQL = sSQL + ",HowTaxCharge ";
                    sSQL = sSQL + ",CurrencyFormat ";
                    sSQL = sSQL + ",BHPHLateCharge ";
                    sSQL = sSQL + ",BHPHLatePercent ";
                    sSQL = sSQL + ",BHPHGracePerion ";
                    sSQL = sSQL + ",BHPHStartInvNum ";
                    // Closes the column list. The 62 column names before it match, one for one,
                    // the 62 values that follow.
                    sSQL = sSQL + ")  ";
                    
                    sSQL = sSQL + "Values ";
                    sSQL = sSQL + "( ";
                    // The first value has no leading comma because it matches the first column,
                    // SalesTaxRate.
                    sSQL = sSQL + dSalesTaxRate.ToString(CultureInfo.InvariantCulture);
                    // Every value after the first is preceded by exactly one comma, whether it is
                    // a number, a bool or a quoted string, which keeps the value count equal to
                    // the column count.
                    sSQL = sSQL + ", " + dSalesTaxRate2.ToString(CultureInfo.InvariantCulture);
                    // Text values are quoted through SqlText. Numeric and boolean values in this
                    // list are not quoted.
                    sSQL = sSQL + ", '" + SqlText(sSalesTaxRateTxt) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sSalesTaxRate2Txt) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sCompanyName) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sAddress) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sCity) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sStateOrProvince) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sPostalCode) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sCountry) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sPhoneNumber) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sFaxNumber) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sEmailAddr) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sWebsite) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sDealerNo) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sDefaultPaymentTerms) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sDefaultInvoiceDescription) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sInvoice) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sExtra) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sPartsDisclaimer) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sImportantNotice) + "' "; 
                    // ReportFontSize sits between ImportantNotice and HeaderFont, as in the column
                    // list. Moving either one without the other shifts every value after it into
                    // the wrong column.
                    sSQL = sSQL + ", " + lReportFontSize;
                    sSQL = sSQL + ", '" + SqlText(sHeaderFont) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sDisclaimFont) + "' "; 
                    sSQL = sSQL + ", " + bDone;
                    sSQL = sSQL + ", '" + SqlText(sReg) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sUserID) + "' "; 
                    sSQL = sSQL + ", " + bTParts;
                    sSQL = sSQL + ", " + bTCores;
                    sSQL = sSQL + ", '" + SqlText(sLogoLocation) + "' "; 
                    sSQL = sSQL + ", " + bHasLogo;
                    sSQL = sSQL + ", " + bUseSec;
                    sSQL = sSQL + ", '" + SqlText(sDefInvoice) + "' "; 
                    sSQL = sSQL + ", " + bUseDefaultMarkup;
                    sSQL = sSQL + ", " + dDefaultMarkup.ToString(CultureInfo.InvariantCulture);
                    sSQL = sSQL + ", " + bInventoryWarning;
                    sSQL = sSQL + ", " + bUseShopCharge;
                    sSQL = sSQL + ", " + bShowHT;
                    sSQL = sSQL + ", " + bShowPM;
                    sSQL = sSQL + ", " + lShowNumType;
                    sSQL = sSQL + ", " + lShowHazAs;
                    sSQL = sSQL + ", " + bShowFET;
                    sSQL = sSQL + ", " + bPrintDisclaimer;
                    sSQL = sSQL + ", " + lDefPrint;
                    sSQL = sSQL + ", " + bPartAutoMarkUp;
                    sSQL = sSQL + ", " + bShowTips;
                    sSQL = sSQL + ", " + bPrintHeader;
                    sSQL = sSQL + ", " + bMultPrinters;
                    sSQL = sSQL + ", " + bRecordIntPart;
                    sSQL = sSQL + ", " + lHeaderFontSize;
                    sSQL = sSQL + ", " + bUseCash;
                    sSQL = sSQL + ", " + bPrntSig;
                    sSQL = sSQL + ", " + bPrntBk;
                    sSQL = sSQL + ", " + lDefExchance;
                    // InvoiceNumber goes in as given. The insert does not compute or increment it.
                    sSQL = sSQL + ", " + lInvoiceNumber;
                    sSQL = sSQL + ", '" + SqlText(sHowTax) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sHowTaxCharge) + "' "; 
                    sSQL = sSQL + ", '" + SqlText(sCurrencyFormat) + "' "; 
                    sSQL = sSQL + ", " + dBHPHLateCharge.ToString(CultureInfo.InvariantCulture);
                    sSQL = sSQL + ", " + dBHPHLatePercent.ToString(CultureInfo.InvariantCulture);
                    sSQL = sSQL + ", " + lBHPHGracePerion;
                    sSQL = sSQL + ", " + lBHPHStartInvNum;
 
                    // The closing parenthesis must follow the last value, BHPHStartInvNum.
                    sSQL = sSQL + ") ";

                    // Example: with every field at its default, the Values part begins ( 0, 0, ''
                    // , '' and each flag appears as False.
                    return sSQL;
                }
            }

            /// <summary>
            /// Removes only the row whose key equals lSetupID, so SetupID must be loaded or set
            /// first.
            /// </summary>
            public string ReturnDeleteMCISQL
            {
                // Rebuilt from lSetupID on each read, so the key at that moment decides which row
                // the text names.
                get
                {
                    string sSQL = "";
                    sSQL = sSQL + "Delete ";
                    sSQL = sSQL + "FROM tblMCI ";

                    // Example: with SetupID 7 the text is Delete FROM tblMCI WHERE SetupID = 7.
                    sSQL = sSQL + "WHERE SetupID = " + lSetupID;

                    return sSQL;
                }
            }
        #endregion
        
        #region Fill Routines

            /// <summary>
            /// Fills dtDataOut with the contact columns of at most one row, with no WHERE and no
            /// ORDER BY. The class fields are not set. On an error dtDataOut keeps its old value,
            /// and the error text is copied into ErrorReturn.
            /// </summary>
            public void FilleMCITable()
            {
                string sSQL = "";

                // TOP 1 limits the result to a single row even if the table holds more than one.
                sSQL = "Select TOP 1 SetupID ";
                // Nine contact columns follow the key. Country, which the full select includes, is
                // not among them.
                sSQL = sSQL + ",CompanyName ";
                sSQL = sSQL + ",Address ";
                sSQL = sSQL + ",City ";
                sSQL = sSQL + ",StateOrProvince ";
                sSQL = sSQL + ",PostalCode ";
                sSQL = sSQL + ",PhoneNumber ";
                sSQL = sSQL + ",FaxNumber ";
                sSQL = sSQL + ",EmailAddr ";
                sSQL = sSQL + ",Website ";
                
                // The two leading spaces keep FROM apart from the last column name.
                sSQL = sSQL + "  FROM tblMCI ";

                // A new csGlobal is created on each call only to read its Conn. Nothing from it is
                // kept after the method returns.
                csGlobal goGlobal = new csGlobal();
                
                csData oData = new csData();
                oData.ConnVistaDB = goGlobal.Conn;
                oData.SQL = sSQL;
                oData.FillDataTableVistaDB();

                // Success is judged only by csData's ErrorReturn being empty. The returned table
                // is not checked for rows here.
                if (oData.ErrorReturn == "")
                {

                    // DataOut then holds at most one row of ten columns: SetupID and the nine
                    // contact columns.
                    dtDataOut = oData.DataOut;
                }
                else
                {
                    ErrorReturn = oData.ErrorReturn;
                }

            }



            /// <summary>
            /// Loads the row for lSetupID into the properties. If the query fails or returns no
            /// rows, every property keeps its current value, and a failure sets ErrorReturn.
            /// </summary>
            public void SelectMCI()
            {

                // The statement is captured once here, so the value of SetupID at this point picks
                // the row that is read.
                string sSQL = ReturnSelectMCISQL;

                csGlobal goGlobal = new csGlobal();

                csData oData = new csData();
                // Set only when the result holds at least one row.
                DataRow dr = null;

                oData.ConnVistaDB = goGlobal.Conn;
                oData.SQL = sSQL;
                oData.FillDataTableVistaDB();

                if (oData.ErrorReturn == "")
                {

                    // DataOut is replaced even when the result is empty. An empty table after the
                    // call means no row matched SetupID.
                    dtDataOut = oData.DataOut;

                    // Only the first row is read. The key filter is expected to match a single
                    // row.
                    if (dtDataOut.Rows.Count != 0)
                    {
                        dr = dtDataOut.Rows[0];

                        // A null column gives an empty string from ToString, so each check skips
                        // DBNull and leaves the field's previous value in place instead of writing
                        // an empty or zero value.
                        if (dr["SetupID"].ToString() != "")
                        {
                            // The Convert calls parse the text form of the value using the current
                            // culture. Text that does not parse throws, and nothing here catches
                            // it.
                            SetupID = Convert.ToInt64(dr["SetupID"].ToString());
                        }
                        // Example: a stored rate of 0.075 becomes the double 0.075 when the
                        // current culture uses a period as its decimal separator.
                        if (dr["SalesTaxRate"].ToString() != "")
                        {
                            SalesTaxRate = Convert.ToDouble(dr["SalesTaxRate"].ToString());
                        }
                        if (dr["SalesTaxRate2"].ToString() != "")
                        {
                            SalesTaxRate2 = Convert.ToDouble(dr["SalesTaxRate2"].ToString());
                        }
                        // Text columns are copied in their ToString form. A column holding an
                        // empty string is treated the same as a null one, so a blank stored value
                        // never clears a non-empty property.
                        if (dr["SalesTaxRateTxt"].ToString() != "")
                        {
                            SalesTaxRateTxt = dr["SalesTaxRateTxt"].ToString();
                        }
                        if (dr["SalesTaxRate2Txt"].ToString() != "")
                        {
                            SalesTaxRate2Txt = dr["SalesTaxRate2Txt"].ToString();
                        }
                        if (dr["CompanyName"].ToString() != "")
                        {
                            CompanyName = dr["CompanyName"].ToString();
                        }
                        if (dr["Address"].ToString() != "")
                        {
                            Address = dr["Address"].ToString();
                        }
                        if (dr["City"].ToString() != "")
                        {
                            City = dr["City"].ToString();
                        }
                        if (dr["StateOrProvince"].ToString() != "")
                        {
                            StateOrProvince = dr["StateOrProvince"].ToString();
                        }
                        if (dr["PostalCode"].ToString() != "")
                        {
                            PostalCode = dr["PostalCode"].ToString();
                        }
                        if (dr["Country"].ToString() != "")
                        {
                            Country = dr["Country"].ToString();
                        }
                        if (dr["PhoneNumber"].ToString() != "")
                        {
                            PhoneNumber = dr["PhoneNumber"].ToString();
                        }
                        if (dr["FaxNumber"].ToString() != "")
                        {
                            FaxNumber = dr["FaxNumber"].ToString();
                        }
                        if (dr["EmailAddr"].ToString() != "")
                        {
                            EmailAddr = dr["EmailAddr"].ToString();
                        }
                        if (dr["Website"].ToString() != "")
                        {
                            Website = dr["Website"].ToString();
                        }
                        if (dr["DealerNo"].ToString() != "")
                        {
                            DealerNo = dr["DealerNo"].ToString();
                        }
                        if (dr["DefaultPaymentTerms"].ToString() != "")
                        {
                            DefaultPaymentTerms = dr["DefaultPaymentTerms"].ToString();
                        }
                        if (dr["DefaultInvoiceDescription"].ToString() != "")
                        {
                            DefaultInvoiceDescription = dr["DefaultInvoiceDescription"].ToString();
                        }
                        if (dr["Invoice"].ToString() != "")
                        {
                            Invoice = dr["Invoice"].ToString();
                        }
                        if (dr["Extra"].ToString() != "")
                        {
                            Extra = dr["Extra"].ToString();
                        }
                        if (dr["PartsDisclaimer"].ToString() != "")
                        {
                            PartsDisclaimer = dr["PartsDisclaimer"].ToString();
                        }
                        if (dr["ImportantNotice"].ToString() != "")
                        {
                            ImportantNotice = dr["ImportantNotice"].ToString();
                        }
                        // Convert.ToInt64 on a string needs a whole number. A stored 12 loads as
                        // 12, while text such as 10.5 does not parse.
                        if (dr["ReportFontSize"].ToString() != "")
                        {
                            ReportFontSize = Convert.ToInt64(dr["ReportFontSize"].ToString());
                        }
                        if (dr["HeaderFont"].ToString() != "")
                        {
                            HeaderFont = dr["HeaderFont"].ToString();
                        }
                        if (dr["DisclaimFont"].ToString() != "")
                        {
                            DisclaimFont = dr["DisclaimFont"].ToString();
                        }
                        // Convert.ToBoolean on a string accepts only True or False, in any letter
                        // case. Any other stored text, such as 1, throws.
                        if (dr["Done"].ToString() != "")
                        {
                            Done = Convert.ToBoolean(dr["Done"].ToString());
                        }
                        if (dr["Reg"].ToString() != "")
                        {
                            Reg = dr["Reg"].ToString();
                        }
                        if (dr["UserID"].ToString() != "")
                        {
                            UserID = dr["UserID"].ToString();
                        }
                        // Each later flag is read the same way as Done: it is skipped when null or
                        // empty, and otherwise passed to Convert.ToBoolean.
                        if (dr["TParts"].ToString() != "")
                        {
                            TParts = Convert.ToBoolean(dr["TParts"].ToString());
                        }
                        if (dr["TCores"].ToString() != "")
                        {
                            TCores = Convert.ToBoolean(dr["TCores"].ToString());
                        }
                        if (dr["LogoLocation"].ToString() != "")
                        {
                            LogoLocation = dr["LogoLocation"].ToString();
                        }
                        if (dr["HasLogo"].ToString() != "")
                        {
                            HasLogo = Convert.ToBoolean(dr["HasLogo"].ToString());
                        }
                        if (dr["UseSec"].ToString() != "")
                        {
                            UseSec = Convert.ToBoolean(dr["UseSec"].ToString());
                        }
                        if (dr["DefInvoice"].ToString() != "")
                        {
                            DefInvoice = dr["DefInvoice"].ToString();
                        }
                        if (dr["UseDefaultMarkup"].ToString() != "")
                        {
                            UseDefaultMarkup = Convert.ToBoolean(dr["UseDefaultMarkup"].ToString());
                        }
                        if (dr["DefaultMarkup"].ToString() != "")
                        {
                            // The text form of a double is parsed back with the same culture that
                            // produced it, so a value written under one decimal separator and read
                            // under another will not match.
                            DefaultMarkup = Convert.ToDouble(dr["DefaultMarkup"].ToString());
                        }
                        if (dr["InventoryWarning"].ToString() != "")
                        {
                            InventoryWarning = Convert.ToBoolean(dr["InventoryWarning"].ToString());
                        }
                        if (dr["UseShopCharge"].ToString() != "")
                        {
                            UseShopCharge = Convert.ToBoolean(dr["UseShopCharge"].ToString());
                        }
                        if (dr["ShowHT"].ToString() != "")
                        {
                            ShowHT = Convert.ToBoolean(dr["ShowHT"].ToString());
                        }
                        if (dr["ShowPM"].ToString() != "")
                        {
                            ShowPM = Convert.ToBoolean(dr["ShowPM"].ToString());
                        }
                        // ShowNumType and ShowHazAs load as longs. Text holding a number beyond
                        // the long range makes Convert.ToInt64 throw an OverflowException.
                        if (dr["ShowNumType"].ToString() != "")
                        {
                            ShowNumType = Convert.ToInt64(dr["ShowNumType"].ToString());
                        }
                        if (dr["ShowHazAs"].ToString() != "")
                        {
                            ShowHazAs = Convert.ToInt64(dr["ShowHazAs"].ToString());
                        }
                        if (dr["ShowFET"].ToString() != "")
                        {
                            ShowFET = Convert.ToBoolean(dr["ShowFET"].ToString());
                        }
                        if (dr["PrintDisclaimer"].ToString() != "")
                        {
                            PrintDisclaimer = Convert.ToBoolean(dr["PrintDisclaimer"].ToString());
                        }
                        if (dr["DefPrint"].ToString() != "")
                        {
                            DefPrint = Convert.ToInt64(dr["DefPrint"].ToString());
                        }
                        if (dr["PartAutoMarkUp"].ToString() != "")
                        {
                            PartAutoMarkUp = Convert.ToBoolean(dr["PartAutoMarkUp"].ToString());
                        }
                        if (dr["ShowTips"].ToString() != "")
                        {
                            ShowTips = Convert.ToBoolean(dr["ShowTips"].ToString());
                        }
                        if (dr["PrintHeader"].ToString() != "")
                        {
                            PrintHeader = Convert.ToBoolean(dr["PrintHeader"].ToString());
                        }
                        if (dr["MultPrinters"].ToString() != "")
                        {
                            MultPrinters = Convert.ToBoolean(dr["MultPrinters"].ToString());
                        }
                        if (dr["RecordIntPart"].ToString() != "")
                        {
                            RecordIntPart = Convert.ToBoolean(dr["RecordIntPart"].ToString());
                        }
                        if (dr["HeaderFontSize"].ToString() != "")
                        {
                            HeaderFontSize = Convert.ToInt64(dr["HeaderFontSize"].ToString());
                        }
                        if (dr["UseCash"].ToString() != "")
                        {
                            UseCash = Convert.ToBoolean(dr["UseCash"].ToString());
                        }
                        if (dr["PrntSig"].ToString() != "")
                        {
                            PrntSig = Convert.ToBoolean(dr["PrntSig"].ToString());
                        }
                        if (dr["PrntBk"].ToString() != "")
                        {
                            PrntBk = Convert.ToBoolean(dr["PrntBk"].ToString());
                        }
                        if (dr["DefExchance"].ToString() != "")
                        {
                            DefExchance = Convert.ToInt64(dr["DefExchance"].ToString());
                        }
                        // The invoice number is loaded like any other setting, and nothing here
                        // increments it.
                        if (dr["InvoiceNumber"].ToString() != "")
                        {
                            InvoiceNumber = Convert.ToInt64(dr["InvoiceNumber"].ToString());
                        }
                        if (dr["HowTax"].ToString() != "")
                        {
                            HowTax = dr["HowTax"].ToString();
                        }
                        if (dr["HowTaxCharge"].ToString() != "")
                        {
                            HowTaxCharge = dr["HowTaxCharge"].ToString();
                        }
                        if (dr["CurrencyFormat"].ToString() != "")
                        {
                            CurrencyFormat = dr["CurrencyFormat"].ToString();
                        }
                        if (dr["BHPHLateCharge"].ToString() != "")
                        {
                            BHPHLateCharge = Convert.ToDouble(dr["BHPHLateCharge"].ToString());
                        }
                        if (dr["BHPHLatePercent"].ToString() != "")
                        {
                            BHPHLatePercent = Convert.ToDouble(dr["BHPHLatePercent"].ToString());
                        }
                        if (dr["BHPHGracePerion"].ToString() != "")
                        {
                            BHPHGracePerion = Convert.ToInt64(dr["BHPHGracePerion"].ToString());
                        }
                        // This is the last column read. Once it is done, every field whose column
                        // was non-empty holds the row's value, and the rest keep what they held
                        // before.
                        if (dr["BHPHStartInvNum"].ToString() != "")
                        {
                            BHPHStartInvNum = Convert.ToInt64(dr["BHPHStartInvNum"].ToString());
                        }
                    }
                }
                else
                {
                    // dtDataOut is also left as it was, so DataOut still shows the result of any
                    // earlier successful call.
                    ErrorReturn = oData.ErrorReturn;
                }
                // Dropping the reference is all that happens here; csData is not closed or
                // disposed in this class.
                oData = null;
            }
            

            /// <summary>
            /// Runs ReturnUpdateMCISQL against the row matching lSetupID. The key must be loaded
            /// first, or the update targets the default key of 0.
            /// </summary>
            public void UpdateMCI()
            {
                // Every field goes into the statement, so the whole row is rewritten from this
                // object, not only the values changed since SelectMCI.
                string sSQL = ReturnUpdateMCISQL;

                csGlobal goGlobal = new csGlobal();

                csData oData = new csData();

                oData.ConnVistaDB = goGlobal.Conn;
                oData.SQL = sSQL;
                // UpdateDataVistaDB is used for both the update and the delete statements.
                oData.UpdateDataVistaDB();

                // UpdateMCI leaves dtDataOut and all fields as they were, on success or failure.
                // Only ErrorReturn can change.
                if (oData.ErrorReturn != "")
                {
                    ErrorReturn = oData.ErrorReturn;
                }
                oData = null;
            }


            /// <summary>
            /// Inserts the current field values as a new row, then takes the new key from the
            /// returned table.
            /// </summary>
            public void InsertMCI()
            {

                // SetupID is left out of the insert, so the value lSetupID holds before the call
                // has no effect on the new row.
                string sSQL = ReturnInsertMCISQL;

                csGlobal goGlobal = new csGlobal();

                csData oData = new csData();
                DataRow dr = null;

                oData.ConnVistaDB = goGlobal.Conn;
                oData.SQL = sSQL;
                oData.InsertDataVistaDB();

                // On failure lSetupID is left unchanged, so it still holds whatever key it had
                // before the call.
                if (oData.ErrorReturn != "")
                {
                    ErrorReturn = oData.ErrorReturn;
                }
                else
                {
                    // DataOut is replaced by the table the insert returns. After a successful
                    // insert it no longer holds an earlier select result.
                    dtDataOut = oData.DataOut;

                    if (dtDataOut.Rows.Count != 0)
                    {
                        // The key is taken from the first column of the last returned row. If no
                        // row comes back, lSetupID stays unchanged.
                        dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                        // Example: if the returned rows have first-column values 5 and 9, lSetupID
                        // becomes 9. The value is parsed from its text form, so a non-numeric
                        // first column throws.
                        lSetupID = Convert.ToInt64(dr[0].ToString());
                    }
                }
                oData = null;
            }


            /// <summary>
            /// Deletes the row matching lSetupID. The field values in this object are kept after
            /// the row is gone.
            /// </summary>
            public void DeleteMCI()
            {
                // The statement is captured here, so the key at this moment decides which row is
                // removed.
                string sSQL = ReturnDeleteMCISQL;

                csGlobal goGlobal = new csGlobal();

                csData oData = new csData();
                oData.ConnVistaDB = goGlobal.Conn;
                oData.SQL = sSQL;
                oData.UpdateDataVistaDB();

                // The method checks only csData's ErrorReturn and does not look at how many rows
                // were removed. A SetupID that matches nothing gives no sign in this class.
                if (oData.ErrorReturn != "")
                {
                    ErrorReturn = oData.ErrorReturn;
                }
                oData = null;
            }

        #endregion
    }
}
