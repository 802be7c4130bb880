-- Schema of PrilaNia.vdb3, the main database, for SQLite (through the VistaDB stand-in).
-- Flags BIT, money DOUBLE, dates DATETIME (ISO text), text TEXT COLLATE NOCASE, ids INTEGER PRIMARY KEY AUTOINCREMENT (a deleted row's id is never reused).

CREATE TABLE tblAccounts (
  AcctID INTEGER PRIMARY KEY AUTOINCREMENT,
  AcctNumber TEXT COLLATE NOCASE,
  DealID INTEGER,
  VehicleID INTEGER,
  CustomerID INTEGER,
  CoCustomerID INTEGER,
  AcctStatus INTEGER,
  SalesDate DATETIME,
  LoanFreq TEXT COLLATE NOCASE,
  LoanTerm INTEGER,
  LoanIntRate DOUBLE,
  LoanAddOnRate DOUBLE,
  TDefeeredDown DOUBLE,
  TotalAmtFinanced DOUBLE,
  TotalFinanceCharge DOUBLE,
  PaymentAmount DOUBLE,
  TotalofPayments DOUBLE
);

CREATE TABLE tblAcctAdjustments (
  AcctAdjID INTEGER PRIMARY KEY AUTOINCREMENT,
  AcctID INTEGER,
  AdjDesc TEXT COLLATE NOCASE,
  AdjDTApplied DATETIME,
  AdjAmount DOUBLE,
  AdjRONumber TEXT COLLATE NOCASE,
  AdjRefNumber TEXT COLLATE NOCASE,
  AdjPurchFrom TEXT COLLATE NOCASE
);

CREATE TABLE tblAcctAmort (
  AmortID INTEGER PRIMARY KEY AUTOINCREMENT,
  AcctID INTEGER,
  DueDate DATETIME,
  PmtNo INTEGER,
  PaymentAmount DOUBLE,
  Principle DOUBLE,
  Interest DOUBLE,
  TPrinciple DOUBLE,
  TInterest DOUBLE,
  PrincipleBalance DOUBLE
);

CREATE TABLE tblAcctDefPayments (
  AcctDefPayID INTEGER PRIMARY KEY AUTOINCREMENT,
  AcctID INTEGER,
  DefDTApplied DATETIME,
  DefAmount DOUBLE,
  DefStatus TEXT COLLATE NOCASE,
  DefRefNumber TEXT COLLATE NOCASE
);

CREATE TABLE tblAcctLateFees (
  AcctLateFeeID INTEGER PRIMARY KEY AUTOINCREMENT,
  AcctID INTEGER,
  DTApplied DATETIME,
  FeeAmount DOUBLE
);

CREATE TABLE tblAcctPayments (
  PaymentID INTEGER PRIMARY KEY AUTOINCREMENT,
  isExportedToQB BIT,
  ExportedToQBOn DATETIME,
  CreatedOn DATETIME,
  AppVersion TEXT COLLATE NOCASE,
  AcctID INTEGER,
  UserRecNum INTEGER,
  DatePaid DATETIME,
  ReceiptNo TEXT COLLATE NOCASE,
  CheckNo TEXT COLLATE NOCASE,
  Method TEXT COLLATE NOCASE,
  PmtStatus TEXT COLLATE NOCASE,
  AmtPaid DOUBLE,
  PrincipalPaid DOUBLE,
  InterestPaid DOUBLE,
  LateFeePaid DOUBLE,
  AdjFeePaid DOUBLE
);

CREATE TABLE tblAcctStatus (
  AcctStatusID INTEGER PRIMARY KEY AUTOINCREMENT,
  AcctStatus TEXT COLLATE NOCASE
);

CREATE TABLE tblAvReports (
  ReportID INTEGER PRIMARY KEY AUTOINCREMENT,
  ReportName TEXT COLLATE NOCASE,
  ReportGroup TEXT COLLATE NOCASE,
  ReportSortId INTEGER,
  ReportFileName TEXT COLLATE NOCASE,
  ReportDetailXML TEXT COLLATE NOCASE,
  ActiveInv BIT
);

CREATE TABLE tblCustomerSource (
  SourceID INTEGER PRIMARY KEY AUTOINCREMENT,
  SourceOfCustomer TEXT COLLATE NOCASE,
  UserID TEXT COLLATE NOCASE
);

CREATE TABLE tblCustomers (
  CustomerID INTEGER PRIMARY KEY AUTOINCREMENT,
  ContactFirstName TEXT COLLATE NOCASE,
  CustomerMI TEXT COLLATE NOCASE,
  ContactLastName TEXT COLLATE NOCASE,
  ContactJrSr TEXT COLLATE NOCASE,
  ContactSSN TEXT COLLATE NOCASE,
  ContactBDay DATETIME,
  ContactAge INTEGER,
  Address1 TEXT COLLATE NOCASE,
  Address2 TEXT COLLATE NOCASE,
  City TEXT COLLATE NOCASE,
  State TEXT COLLATE NOCASE,
  PostalCode TEXT COLLATE NOCASE,
  AddrSince DATETIME,
  PrevAddress1 TEXT COLLATE NOCASE,
  PrevAddress2 TEXT COLLATE NOCASE,
  PrevCity TEXT COLLATE NOCASE,
  PrevState TEXT COLLATE NOCASE,
  PrevPostalCode TEXT COLLATE NOCASE,
  PrevAddrSince DATETIME,
  ContactDLNo TEXT COLLATE NOCASE,
  ContactDLNoSt TEXT COLLATE NOCASE,
  ContactDLExp DATETIME,
  PhoneNumber TEXT COLLATE NOCASE,
  WorkPhone TEXT COLLATE NOCASE,
  EmailAddr TEXT COLLATE NOCASE,
  SpouseFirstName TEXT COLLATE NOCASE,
  SpouseMI TEXT COLLATE NOCASE,
  SpouseLastName TEXT COLLATE NOCASE,
  SpouseJrSr TEXT COLLATE NOCASE,
  SpouseSSN TEXT COLLATE NOCASE,
  SpouseBDay DATETIME,
  SpouseAge INTEGER,
  SpouseDLNo TEXT COLLATE NOCASE,
  SpouseDLNoSt TEXT COLLATE NOCASE,
  SpouseDLExp DATETIME,
  PrevAddress3 TEXT COLLATE NOCASE,
  PrevCity3 TEXT COLLATE NOCASE,
  PrevState3 TEXT COLLATE NOCASE,
  PrevPostalCode3 TEXT COLLATE NOCASE,
  PhoneNumber2 TEXT COLLATE NOCASE,
  PhoneNumber3 TEXT COLLATE NOCASE,
  PRName TEXT COLLATE NOCASE,
  PRAddress TEXT COLLATE NOCASE,
  PRCity TEXT COLLATE NOCASE,
  PRState TEXT COLLATE NOCASE,
  PRPostal TEXT COLLATE NOCASE,
  PRPhone TEXT COLLATE NOCASE,
  PRRelationship TEXT COLLATE NOCASE,
  CurAddrMo TEXT COLLATE NOCASE,
  CurAddrYear TEXT COLLATE NOCASE,
  Prev1AddrMo TEXT COLLATE NOCASE,
  Prev1AddrYear TEXT COLLATE NOCASE,
  Prev2AddrMo TEXT COLLATE NOCASE,
  Prev2AddrYear TEXT COLLATE NOCASE,
  Dependents TEXT COLLATE NOCASE,
  Bankruptcy TEXT COLLATE NOCASE,
  MonthlyGrossIncome DOUBLE,
  MonthlyAlimonyIncome DOUBLE,
  MonthlyOtherIncome DOUBLE,
  MonthlyTotalIncome DOUBLE
);

CREATE TABLE tblCustomersExtended (
  ExtCustomerID INTEGER PRIMARY KEY AUTOINCREMENT,
  CustomerID INTEGER,
  Occupation TEXT COLLATE NOCASE,
  Employer TEXT COLLATE NOCASE,
  Address TEXT COLLATE NOCASE,
  City TEXT COLLATE NOCASE,
  State TEXT COLLATE NOCASE,
  Postal TEXT COLLATE NOCASE,
  Phone TEXT COLLATE NOCASE,
  Years TEXT COLLATE NOCASE,
  Months TEXT COLLATE NOCASE,
  Employer1 TEXT COLLATE NOCASE,
  Address1 TEXT COLLATE NOCASE,
  City1 TEXT COLLATE NOCASE,
  State1 TEXT COLLATE NOCASE,
  Postal1 TEXT COLLATE NOCASE,
  Phone1 TEXT COLLATE NOCASE,
  Years1 TEXT COLLATE NOCASE,
  Months1 TEXT COLLATE NOCASE,
  Employer2 TEXT COLLATE NOCASE,
  Address2 TEXT COLLATE NOCASE,
  City2 TEXT COLLATE NOCASE,
  State2 TEXT COLLATE NOCASE,
  Postal2 TEXT COLLATE NOCASE,
  Phone2 TEXT COLLATE NOCASE,
  Years2 TEXT COLLATE NOCASE,
  Months2 TEXT COLLATE NOCASE,
  MortName TEXT COLLATE NOCASE,
  MortType TEXT COLLATE NOCASE,
  MortAddress TEXT COLLATE NOCASE,
  MortAcctNum TEXT COLLATE NOCASE,
  MortBalance DOUBLE,
  MortPayment DOUBLE,
  MortDtPurchased DATETIME,
  MortHomeAge INTEGER,
  MortCost DOUBLE,
  MortValue DOUBLE,
  Mort2ndAmt DOUBLE,
  Mort2ndPmt DOUBLE,
  OCLType TEXT COLLATE NOCASE,
  OCLName TEXT COLLATE NOCASE,
  OCLStatus TEXT COLLATE NOCASE,
  OCLAddress TEXT COLLATE NOCASE,
  OCLAcctNum TEXT COLLATE NOCASE,
  OCLBalance DOUBLE,
  OCLPmt DOUBLE,
  OCLType1 TEXT COLLATE NOCASE,
  OCLName1 TEXT COLLATE NOCASE,
  OCLStatus1 TEXT COLLATE NOCASE,
  OCLAddress1 TEXT COLLATE NOCASE,
  OCLAcctNum1 TEXT COLLATE NOCASE,
  OCLBalance1 DOUBLE,
  OCLPmt1 DOUBLE,
  OCLType2 TEXT COLLATE NOCASE,
  OCLName2 TEXT COLLATE NOCASE,
  OCLStatus2 TEXT COLLATE NOCASE,
  OCLAddress2 TEXT COLLATE NOCASE,
  OCLAcctNum2 TEXT COLLATE NOCASE,
  OCLBalance2 DOUBLE,
  OCLPmt2 DOUBLE,
  CVLName TEXT COLLATE NOCASE,
  CVLAcctNum TEXT COLLATE NOCASE,
  CVLAddress TEXT COLLATE NOCASE,
  CVLPayment DOUBLE,
  CVLName1 TEXT COLLATE NOCASE,
  CVLAcctNum1 TEXT COLLATE NOCASE,
  CVLAddress1 TEXT COLLATE NOCASE,
  CVLPayment1 DOUBLE,
  PFName TEXT COLLATE NOCASE,
  PFAddress TEXT COLLATE NOCASE,
  PFCity TEXT COLLATE NOCASE,
  PFState TEXT COLLATE NOCASE,
  PFPostal TEXT COLLATE NOCASE,
  PFPhone TEXT COLLATE NOCASE,
  PFYears TEXT COLLATE NOCASE,
  PFMonths TEXT COLLATE NOCASE,
  PFName1 TEXT COLLATE NOCASE,
  PFAddress1 TEXT COLLATE NOCASE,
  PFCity1 TEXT COLLATE NOCASE,
  PFState1 TEXT COLLATE NOCASE,
  PFPostal1 TEXT COLLATE NOCASE,
  PFPhone1 TEXT COLLATE NOCASE,
  PFYears1 TEXT COLLATE NOCASE,
  PFMonths1 TEXT COLLATE NOCASE
);

CREATE TABLE tblDealAccessories (
  AccessoryID INTEGER PRIMARY KEY AUTOINCREMENT,
  DealID INTEGER,
  AccDesc TEXT COLLATE NOCASE,
  AccCost DOUBLE,
  AccRetail DOUBLE,
  AccTaxable TEXT COLLATE NOCASE,
  TAccCost DOUBLE,
  TAccRetail DOUBLE
);

CREATE TABLE tblDealCreditLife (
  CreditDisabilityID INTEGER PRIMARY KEY AUTOINCREMENT,
  DisCompany TEXT COLLATE NOCASE,
  DisType TEXT COLLATE NOCASE,
  DisCredit DOUBLE,
  DisAmt DOUBLE,
  DisPremium DOUBLE
);

CREATE TABLE tblDealDefferedDown (
  DefferedDownID INTEGER PRIMARY KEY AUTOINCREMENT,
  AcctID INTEGER,
  DefInDays INTEGER,
  DefDateDue DATETIME,
  DefAmount DOUBLE,
  DefStatus TEXT COLLATE NOCASE,
  DealID INTEGER
);

CREATE TABLE tblDealGAPIns (
  GapInsID INTEGER PRIMARY KEY AUTOINCREMENT,
  DealGAPAmount DOUBLE,
  DealGAPTerms INTEGER,
  DealGAPCompany TEXT COLLATE NOCASE
);

CREATE TABLE tblDealInsurance (
  DealInsuranceID INTEGER PRIMARY KEY AUTOINCREMENT,
  TermComFireTheft INTEGER,
  TermCollision INTEGER,
  TermBodilyInjry INTEGER,
  TermProperty INTEGER,
  TermMedical INTEGER,
  TermOther INTEGER,
  PremiumComFireTheft DOUBLE,
  PremiumCollision DOUBLE,
  PremiumBodilyInjry DOUBLE,
  PremiumProperty DOUBLE,
  PremiumMedical DOUBLE,
  PremiumOther DOUBLE,
  PremiumTotal DOUBLE,
  DeductComFireTheft DOUBLE,
  DeductCollision DOUBLE,
  LimitBodilyInjry DOUBLE,
  LimitProperty DOUBLE,
  LimitMedical DOUBLE,
  LimitOther DOUBLE
);

CREATE TABLE tblDealMain (
  DealID INTEGER PRIMARY KEY AUTOINCREMENT,
  VehID INTEGER,
  Trade1VehID INTEGER,
  Trade2VehID INTEGER,
  CustomerID INTEGER,
  CoCustomerID INTEGER,
  OffialFeeID INTEGER,
  InsuranceID INTEGER,
  DealFeesID INTEGER,
  DealFinanceID INTEGER,
  LenderID INTEGER,
  SourceID INTEGER,
  GapInsID INTEGER,
  DealType TEXT COLLATE NOCASE,
  DealStatus TEXT COLLATE NOCASE,
  SalesDate DATETIME,
  TaxRate DOUBLE,
  TaxCounty TEXT COLLATE NOCASE,
  TTax DOUBLE,
  LienHolder TEXT COLLATE NOCASE,
  ToWhom TEXT COLLATE NOCASE,
  Refference TEXT COLLATE NOCASE,
  LoanFirstDueDate DATETIME,
  LoanFreq TEXT COLLATE NOCASE,
  LoanTerm TEXT COLLATE NOCASE,
  LoanIntRate DOUBLE,
  LoanAddOnRate DOUBLE,
  PaymentAmount DOUBLE,
  LastPaymentAmount DOUBLE,
  TAskingPrice DOUBLE,
  TCashDown DOUBLE,
  TMFRRebates DOUBLE,
  TMisc DOUBLE,
  TAssessories DOUBLE,
  TDefeeredDown DOUBLE,
  TTradeIns DOUBLE,
  TPayOff DOUBLE,
  TNetTrade DOUBLE,
  TPaidOther DOUBLE,
  TGAPIns DOUBLE,
  TOfficiaFees DOUBLE,
  TSellerFees DOUBLE,
  TServiceCon1 DOUBLE,
  TServiceCon2 DOUBLE,
  TVehIns DOUBLE,
  TCreditDisability DOUBLE,
  SellerFeeID INTEGER,
  ServiceCon1ID INTEGER,
  ServiceCon2ID INTEGER,
  CreditDisabilityID INTEGER,
  CreditAppID INTEGER,
  TradeInID INTEGER,
  AllowPaidOther DOUBLE,
  AllowFinChrg DOUBLE,
  AllowFlatAmt DOUBLE,
  AllowCreditLife DOUBLE,
  AllowAHDisability DOUBLE,
  AllowVehIns DOUBLE,
  AllowGAPIns DOUBLE,
  DealRecapDealerPack DOUBLE,
  DealRecapBankDiscount DOUBLE,
  SalesCommRep1Comm DOUBLE,
  SalesCommRep1Flat DOUBLE,
  SalesCommRep1Amount DOUBLE,
  SalesCommRep1Comm2 DOUBLE,
  SalesCommRep1Flat2 DOUBLE,
  SalesCommRep1Amount2 DOUBLE,
  SalesCommCloser1Comm DOUBLE,
  SalesCommCloser1Flat DOUBLE,
  SalesCommCloser1Amount DOUBLE,
  SalesCommCloser1Comm2 DOUBLE,
  SalesCommCloser1Flat2 DOUBLE,
  SalesCommCloser1Amount2 DOUBLE,
  TotalSalesCommission DOUBLE,
  BackCommFinChrg DOUBLE,
  BackCommCreditLife DOUBLE,
  BackCommAHDisability DOUBLE,
  BackCommVehIns DOUBLE,
  BackCommSrvCon1 DOUBLE,
  BackCommSrvCon2 DOUBLE,
  BackCommPaidOther DOUBLE,
  BackCommGAPIns DOUBLE,
  BackCommFinChrgAmount DOUBLE,
  BackCommCreditLifeAmount DOUBLE,
  BackCommAHDisabilityAmount DOUBLE,
  BackCommVehInsAmount DOUBLE,
  BackCommSrvCon1Amount DOUBLE,
  BackCommSrvCon2Amount DOUBLE,
  BackCommPaidOtherAmount DOUBLE,
  BackCommGAPInsAmount DOUBLE,
  BackTotalFICommission DOUBLE,
  VehProfit DOUBLE,
  TradeIn1Profit DOUBLE,
  TradeIn2Profit DOUBLE,
  AccessoryProfit DOUBLE,
  PaidOtherProfit DOUBLE,
  FinanceChargeProfit DOUBLE,
  CreditLifeProfit DOUBLE,
  AHDisabilityProfit DOUBLE,
  VehInsProfit DOUBLE,
  SrvContract1Profit DOUBLE,
  SrvContract2Profit DOUBLE,
  GAPInsProfit DOUBLE,
  FrontEndVehGross DOUBLE,
  FrontEndCommGross DOUBLE,
  FrontEndSalesGross DOUBLE,
  BackEndReserve DOUBLE,
  BackEndFIGross DOUBLE,
  BackEndTotalGross DOUBLE,
  BackEndGrossProfit DOUBLE,
  TotalCashPrice DOUBLE,
  TotalInsPremiums DOUBLE,
  TotalAmtDown DOUBLE,
  TotalOfficialFees DOUBLE,
  TotalSalePrice DOUBLE,
  TotalAmtFinanced DOUBLE,
  TotalFinanceCharge DOUBLE,
  TotalofPayments DOUBLE,
  Salesman1 INTEGER,
  Salesman2 INTEGER,
  Closer1 INTEGER,
  Closer2 INTEGER,
  FIManager INTEGER,
  AllowSrvCont1 DOUBLE,
  AllowSrvCont2 DOUBLE,
  TSalesGross DOUBLE,
  TSalesComm DOUBLE,
  TSalesProfit DOUBLE,
  TFIGross DOUBLE,
  TFIComm DOUBLE,
  TFIProfit DOUBLE,
  TGrossAmt DOUBLE,
  TCommAmt DOUBLE,
  TNetProfit DOUBLE
);

CREATE TABLE tblDealOffialFees (
  DealOfficeID INTEGER PRIMARY KEY AUTOINCREMENT,
  LicenseFee DOUBLE,
  RegistrationFee DOUBLE,
  WeightFee DOUBLE,
  TitleFee DOUBLE,
  FilingFee DOUBLE,
  TireWasteFee DOUBLE,
  SmogExemptFee DOUBLE,
  FeeTotal DOUBLE
);

CREATE TABLE tblDealSellerFees (
  DealSellerID INTEGER PRIMARY KEY AUTOINCREMENT,
  DocFee DOUBLE,
  DealerSmog DOUBLE,
  SmogCert DOUBLE,
  SellerOther DOUBLE,
  SellerTotal DOUBLE
);

CREATE TABLE tblDealTradeIns (
  TradeInID INTEGER PRIMARY KEY AUTOINCREMENT,
  DealID INTEGER,
  TrdStock1 INTEGER,
  TrdAllowance1 DOUBLE,
  TrdPayOff1 DOUBLE,
  TrdACV1 DOUBLE,
  TrdStock2 INTEGER,
  TrdAllowance2 DOUBLE,
  TrdPayOff2 DOUBLE,
  TrdACV2 DOUBLE
);

CREATE TABLE tblDealWarranties (
  WarrantyID INTEGER PRIMARY KEY AUTOINCREMENT,
  DealID INTEGER,
  WarrantyNum INTEGER,
  ContractPrice DOUBLE,
  ContractDeductable DOUBLE,
  PolicyNumber TEXT COLLATE NOCASE,
  ContractMiles INTEGER,
  ContractTerm INTEGER,
  Provider TEXT COLLATE NOCASE,
  ContractCost DOUBLE
);

CREATE TABLE tblDropAfterMarket (
  AfterMarketID INTEGER PRIMARY KEY AUTOINCREMENT,
  AfterMarketDesc TEXT COLLATE NOCASE,
  AfterMarketCost DOUBLE,
  AfterMarketTaxable BIT
);

CREATE TABLE tblDropBodyStyle (
  BodyStyleID INTEGER PRIMARY KEY AUTOINCREMENT,
  BodyStyleDesc TEXT COLLATE NOCASE
);

CREATE TABLE tblDropColors (
  ColorID INTEGER PRIMARY KEY AUTOINCREMENT,
  ColorDesc TEXT COLLATE NOCASE
);

CREATE TABLE tblDropCounties (
  CountyID INTEGER PRIMARY KEY AUTOINCREMENT,
  CountyName TEXT COLLATE NOCASE,
  CountyTaxRate TEXT COLLATE NOCASE
);

CREATE TABLE tblDropCreditLifeTypes (
  CreditLifeTypeID INTEGER PRIMARY KEY AUTOINCREMENT,
  CreditLifeTypeDesc TEXT COLLATE NOCASE
);

CREATE TABLE tblDropCyl (
  CylID INTEGER PRIMARY KEY AUTOINCREMENT,
  CylDesc INTEGER
);

CREATE TABLE tblDropFuelTypes (
  FuelTypeID INTEGER PRIMARY KEY AUTOINCREMENT,
  FuelTypeDesc TEXT COLLATE NOCASE
);

CREATE TABLE tblDropInvType (
  InvTypeID INTEGER PRIMARY KEY AUTOINCREMENT,
  InvTypeDesc TEXT COLLATE NOCASE
);

CREATE TABLE tblDropLotLocations (
  LotLocationID INTEGER PRIMARY KEY AUTOINCREMENT,
  LotLocationDesc TEXT COLLATE NOCASE
);

CREATE TABLE tblDropMakes (
  MakeID INTEGER PRIMARY KEY AUTOINCREMENT,
  Make TEXT COLLATE NOCASE,
  MakeAbv TEXT COLLATE NOCASE
);

CREATE TABLE tblDropModels (
  ModelID INTEGER PRIMARY KEY AUTOINCREMENT,
  Model TEXT COLLATE NOCASE,
  MakeID INTEGER
);

CREATE TABLE tblDropNewUsed (
  NUID INTEGER PRIMARY KEY AUTOINCREMENT,
  NUDesc TEXT COLLATE NOCASE
);

CREATE TABLE tblDropPayTypes (
  PaymentTermsID INTEGER PRIMARY KEY AUTOINCREMENT,
  TypeofPayment TEXT COLLATE NOCASE
);

CREATE TABLE tblDropRepairItems (
  RepairItemID INTEGER PRIMARY KEY AUTOINCREMENT,
  RepairItemDesc TEXT COLLATE NOCASE
);

CREATE TABLE tblDropStates (
  StateID INTEGER PRIMARY KEY AUTOINCREMENT,
  StateDesc TEXT COLLATE NOCASE
);

CREATE TABLE tblDropTransmission (
  TransmissionID INTEGER PRIMARY KEY AUTOINCREMENT,
  TransmissionDesc TEXT COLLATE NOCASE
);

CREATE TABLE tblDropTrimColors (
  TrimColorID INTEGER PRIMARY KEY AUTOINCREMENT,
  TrimColorDesc TEXT COLLATE NOCASE
);

CREATE TABLE tblDropVehicleType (
  VehicleTypeID INTEGER PRIMARY KEY AUTOINCREMENT,
  VehicleTypeDesc TEXT COLLATE NOCASE
);

CREATE TABLE tblEmployees (
  EmployeeID INTEGER PRIMARY KEY AUTOINCREMENT,
  PayTypeID INTEGER,
  Supervisor TEXT COLLATE NOCASE,
  SearchKey TEXT COLLATE NOCASE,
  Firstname TEXT COLLATE NOCASE,
  Middlename TEXT COLLATE NOCASE,
  Lastname TEXT COLLATE NOCASE,
  JrSr TEXT COLLATE NOCASE,
  Addr1 TEXT COLLATE NOCASE,
  Addr2 TEXT COLLATE NOCASE,
  City TEXT COLLATE NOCASE,
  State TEXT COLLATE NOCASE,
  country TEXT COLLATE NOCASE,
  Zip TEXT COLLATE NOCASE,
  SSNNo TEXT COLLATE NOCASE,
  HomePhone TEXT COLLATE NOCASE,
  FaxPhone TEXT COLLATE NOCASE,
  EmailAddr TEXT COLLATE NOCASE,
  SexMale BIT,
  BirthDate DATETIME,
  HireDate DATETIME,
  TerminationDate DATETIME,
  LastReview DATETIME,
  NextReview DATETIME,
  EmergNotify TEXT COLLATE NOCASE,
  Pay DOUBLE,
  CurrentStatus TEXT COLLATE NOCASE,
  Comments TEXT COLLATE NOCASE,
  Active BIT,
  UserID TEXT COLLATE NOCASE,
  CommissionRate DOUBLE,
  SalesLicense TEXT COLLATE NOCASE,
  SecLevel TEXT COLLATE NOCASE,
  EmpUserName TEXT COLLATE NOCASE,
  EmpPassword TEXT COLLATE NOCASE,
  Title TEXT COLLATE NOCASE,
  EEOClass TEXT COLLATE NOCASE
);

CREATE TABLE tblListAdvertisers (
  AdvertiserID INTEGER PRIMARY KEY AUTOINCREMENT,
  PaytermsID TEXT COLLATE NOCASE,
  AcctID INTEGER,
  LookupCode TEXT COLLATE NOCASE,
  CompanyName TEXT COLLATE NOCASE,
  FirstName TEXT COLLATE NOCASE,
  LastName TEXT COLLATE NOCASE,
  Address TEXT COLLATE NOCASE,
  City TEXT COLLATE NOCASE,
  State TEXT COLLATE NOCASE,
  Zip TEXT COLLATE NOCASE,
  Phone TEXT COLLATE NOCASE,
  Fax TEXT COLLATE NOCASE,
  email TEXT COLLATE NOCASE,
  WebSite TEXT COLLATE NOCASE,
  DateStarted DATETIME,
  FedTaxNo INTEGER,
  StateTaxNo INTEGER,
  LastCrg DATETIME,
  AmtLastCrg DOUBLE,
  LastPayment DATETIME,
  AmtLastPayment DOUBLE,
  CreditLimit DOUBLE,
  Comments TEXT COLLATE NOCASE
);

CREATE TABLE tblListDealers (
  DealerID INTEGER PRIMARY KEY AUTOINCREMENT,
  CompanyName TEXT COLLATE NOCASE,
  PaytermsID TEXT COLLATE NOCASE,
  AcctID INTEGER,
  LookupCode TEXT COLLATE NOCASE,
  FirstName TEXT COLLATE NOCASE,
  LastName TEXT COLLATE NOCASE,
  Address TEXT COLLATE NOCASE,
  City TEXT COLLATE NOCASE,
  State TEXT COLLATE NOCASE,
  Zip TEXT COLLATE NOCASE,
  Phone TEXT COLLATE NOCASE,
  Fax TEXT COLLATE NOCASE,
  email TEXT COLLATE NOCASE,
  Website TEXT COLLATE NOCASE,
  DateStarted DATETIME,
  FedTaxNo INTEGER,
  StateTaxNo INTEGER,
  LastCrg DATETIME,
  AmtLastCrg DOUBLE,
  LastPayment DATETIME,
  AmtLastPayment DOUBLE,
  CreditLimit DOUBLE,
  Comments TEXT COLLATE NOCASE
);

CREATE TABLE tblListInsCompanies (
  InsCompanyID INTEGER PRIMARY KEY AUTOINCREMENT,
  CompanyName TEXT COLLATE NOCASE,
  FirstName TEXT COLLATE NOCASE,
  MiddleIN TEXT COLLATE NOCASE,
  LastName TEXT COLLATE NOCASE,
  JrSr TEXT COLLATE NOCASE,
  Addr1 TEXT COLLATE NOCASE,
  Addr2 TEXT COLLATE NOCASE,
  City TEXT COLLATE NOCASE,
  State TEXT COLLATE NOCASE,
  Zip TEXT COLLATE NOCASE,
  Phone TEXT COLLATE NOCASE,
  Fax TEXT COLLATE NOCASE,
  Email TEXT COLLATE NOCASE,
  Website TEXT COLLATE NOCASE,
  ContractNumber TEXT COLLATE NOCASE,
  ContractMiles INTEGER,
  ContractTerm INTEGER,
  ContractCost DOUBLE,
  ContractPrice DOUBLE,
  ContractDeductable DOUBLE,
  FedTaxNum TEXT COLLATE NOCASE,
  StateTaxNum TEXT COLLATE NOCASE,
  Notes TEXT COLLATE NOCASE
);

CREATE TABLE tblListLenders (
  LenderID INTEGER PRIMARY KEY AUTOINCREMENT,
  CompanyName TEXT COLLATE NOCASE,
  PaytermsID TEXT COLLATE NOCASE,
  AcctID INTEGER,
  LookupCode TEXT COLLATE NOCASE,
  FirstName TEXT COLLATE NOCASE,
  LastName TEXT COLLATE NOCASE,
  Address TEXT COLLATE NOCASE,
  City TEXT COLLATE NOCASE,
  State TEXT COLLATE NOCASE,
  Zip TEXT COLLATE NOCASE,
  Phone TEXT COLLATE NOCASE,
  Fax TEXT COLLATE NOCASE,
  email TEXT COLLATE NOCASE,
  WebSite TEXT COLLATE NOCASE,
  DateStarted DATETIME,
  FedTaxNo INTEGER,
  StateTaxNo INTEGER,
  LastCrg DATETIME,
  AmtLastCrg DOUBLE,
  LastPayment DATETIME,
  AmtLastPayment DOUBLE,
  CreditLimit DOUBLE,
  Comments TEXT COLLATE NOCASE
);

CREATE TABLE tblListOthers (
  OtherID INTEGER PRIMARY KEY AUTOINCREMENT,
  PaytermsID TEXT COLLATE NOCASE,
  AcctID INTEGER,
  LookupCode TEXT COLLATE NOCASE,
  CompanyName TEXT COLLATE NOCASE,
  FirstName TEXT COLLATE NOCASE,
  LastName TEXT COLLATE NOCASE,
  Address TEXT COLLATE NOCASE,
  City TEXT COLLATE NOCASE,
  State TEXT COLLATE NOCASE,
  Zip TEXT COLLATE NOCASE,
  Phone TEXT COLLATE NOCASE,
  Fax TEXT COLLATE NOCASE,
  email TEXT COLLATE NOCASE,
  WebSite TEXT COLLATE NOCASE,
  DateStarted DATETIME,
  FedTaxNo INTEGER,
  StateTaxNo INTEGER,
  LastCrg DATETIME,
  AmtLastCrg DOUBLE,
  LastPayment DATETIME,
  AmtLastPayment DOUBLE,
  CreditLimit DOUBLE,
  Comments TEXT COLLATE NOCASE
);

CREATE TABLE tblListReconSupplier (
  ReconSupID INTEGER PRIMARY KEY AUTOINCREMENT,
  CompanyName TEXT COLLATE NOCASE,
  PaytermsID TEXT COLLATE NOCASE,
  AcctID INTEGER,
  LookupCode TEXT COLLATE NOCASE,
  FirstName TEXT COLLATE NOCASE,
  LastName TEXT COLLATE NOCASE,
  Address TEXT COLLATE NOCASE,
  City TEXT COLLATE NOCASE,
  State TEXT COLLATE NOCASE,
  Zip TEXT COLLATE NOCASE,
  Phone TEXT COLLATE NOCASE,
  Fax TEXT COLLATE NOCASE,
  email TEXT COLLATE NOCASE,
  WebSite TEXT COLLATE NOCASE,
  DateStarted DATETIME,
  FedTaxNo INTEGER,
  StateTaxNo INTEGER,
  LastCrg DATETIME,
  AmtLastCrg DOUBLE,
  LastPayment DATETIME,
  AmtLastPayment DOUBLE,
  CreditLimit DOUBLE,
  Comments TEXT COLLATE NOCASE
);

CREATE TABLE tblListVendors (
  VendorID INTEGER PRIMARY KEY AUTOINCREMENT,
  PaytermsID TEXT COLLATE NOCASE,
  AcctID INTEGER,
  LookupCode TEXT COLLATE NOCASE,
  CompanyName TEXT COLLATE NOCASE,
  FirstName TEXT COLLATE NOCASE,
  LastName TEXT COLLATE NOCASE,
  Address TEXT COLLATE NOCASE,
  City TEXT COLLATE NOCASE,
  State TEXT COLLATE NOCASE,
  Zip TEXT COLLATE NOCASE,
  Phone TEXT COLLATE NOCASE,
  Fax TEXT COLLATE NOCASE,
  email TEXT COLLATE NOCASE,
  website TEXT COLLATE NOCASE,
  DateStarted DATETIME,
  FedTaxNo INTEGER,
  StateTaxNo INTEGER,
  LastCrg DATETIME,
  AmtLastCrg DOUBLE,
  LastPayment DATETIME,
  AmtLastPayment DOUBLE,
  CreditLimit DOUBLE,
  Comments TEXT COLLATE NOCASE,
  UserID TEXT COLLATE NOCASE
);

CREATE TABLE tblListWarranty (
  WarrantyID INTEGER PRIMARY KEY AUTOINCREMENT,
  CompanyName TEXT COLLATE NOCASE,
  FirstName TEXT COLLATE NOCASE,
  MiddleIN TEXT COLLATE NOCASE,
  LastName TEXT COLLATE NOCASE,
  JrSr TEXT COLLATE NOCASE,
  Addr1 TEXT COLLATE NOCASE,
  Addr2 TEXT COLLATE NOCASE,
  City TEXT COLLATE NOCASE,
  State TEXT COLLATE NOCASE,
  Zip TEXT COLLATE NOCASE,
  Phone TEXT COLLATE NOCASE,
  Fax TEXT COLLATE NOCASE,
  Email TEXT COLLATE NOCASE,
  Website TEXT COLLATE NOCASE,
  ContractNumber TEXT COLLATE NOCASE,
  ContractMiles INTEGER,
  ContractTerm INTEGER,
  ContractCost DOUBLE,
  ContractPrice DOUBLE,
  ContractDeductable DOUBLE,
  FedTaxNum TEXT COLLATE NOCASE,
  StateTaxNum TEXT COLLATE NOCASE,
  Notes TEXT COLLATE NOCASE
);

CREATE TABLE tblListWarrantyPlans (
  WarrantyPlanID INTEGER PRIMARY KEY AUTOINCREMENT,
  WarrantyPlanBuyerGuide INTEGER,
  WarrantyPlanService TEXT COLLATE NOCASE,
  WarrantyPlanOptions INTEGER,
  WarrantyPlanLabor DOUBLE,
  WarrantyPlanParts DOUBLE,
  WarrantyPlanSystems TEXT COLLATE NOCASE,
  WarrantyPlanDuration TEXT COLLATE NOCASE
);

CREATE TABLE tblMCI (
  SetupID INTEGER PRIMARY KEY AUTOINCREMENT,
  SalesTaxRate DOUBLE,
  SalesTaxRate2 DOUBLE,
  SalesTaxRateTxt TEXT COLLATE NOCASE,
  SalesTaxRate2Txt TEXT COLLATE NOCASE,
  CompanyName TEXT COLLATE NOCASE,
  Address TEXT COLLATE NOCASE,
  City TEXT COLLATE NOCASE,
  StateOrProvince TEXT COLLATE NOCASE,
  PostalCode TEXT COLLATE NOCASE,
  Country TEXT COLLATE NOCASE,
  PhoneNumber TEXT COLLATE NOCASE,
  FaxNumber TEXT COLLATE NOCASE,
  EmailAddr TEXT COLLATE NOCASE,
  Website TEXT COLLATE NOCASE,
  DealerNo TEXT COLLATE NOCASE,
  DefaultPaymentTerms TEXT COLLATE NOCASE,
  DefaultInvoiceDescription TEXT COLLATE NOCASE,
  Invoice TEXT COLLATE NOCASE,
  Extra TEXT COLLATE NOCASE,
  PartsDisclaimer TEXT COLLATE NOCASE,
  ImportantNotice TEXT COLLATE NOCASE,
  ReportFontSize INTEGER,
  HeaderFont TEXT COLLATE NOCASE,
  DisclaimFont TEXT COLLATE NOCASE,
  Done BIT,
  Reg TEXT COLLATE NOCASE,
  UserID TEXT COLLATE NOCASE,
  TParts BIT,
  TCores BIT,
  LogoLocation TEXT COLLATE NOCASE,
  HasLogo BIT,
  UseSec BIT,
  DefInvoice TEXT COLLATE NOCASE,
  UseDefaultMarkup BIT,
  DefaultMarkup DOUBLE,
  InventoryWarning BIT,
  UseShopCharge BIT,
  ShowHT BIT,
  ShowPM BIT,
  ShowNumType INTEGER,
  ShowHazAs INTEGER,
  ShowFET BIT,
  PrintDisclaimer BIT,
  DefPrint INTEGER,
  PartAutoMarkUp BIT,
  ShowTips BIT,
  PrintHeader BIT,
  MultPrinters BIT,
  RecordIntPart BIT,
  HeaderFontSize INTEGER,
  UseCash BIT,
  PrntSig BIT,
  PrntBk BIT,
  DefExchance INTEGER,
  InvoiceNumber INTEGER,
  HowTax TEXT COLLATE NOCASE,
  HowTaxCharge TEXT COLLATE NOCASE,
  CurrencyFormat TEXT COLLATE NOCASE,
  BHPHLateCharge DOUBLE,
  BHPHLatePercent DOUBLE,
  BHPHGracePerion INTEGER,
  BHPHStartInvNum INTEGER
);

CREATE TABLE tblReportSorts (
  ReportSortId INTEGER,
  SortFieldName TEXT COLLATE NOCASE,
  SortFieldDesc TEXT COLLATE NOCASE
);

CREATE TABLE tblSystemSettings (
  SystemSetupID INTEGER PRIMARY KEY AUTOINCREMENT,
  LicenseFeePercent DOUBLE,
  RegistrationFee DOUBLE,
  WeightFee DOUBLE,
  TireWasteFee DOUBLE,
  SmogExemptionFee DOUBLE,
  DocumentStampFee DOUBLE,
  DocumentFee DOUBLE,
  DealerSmogFee DOUBLE,
  SmogCertFee DOUBLE,
  VehicleTitleFee DOUBLE,
  DocumentFilingFee DOUBLE,
  DefaultTaxRate DOUBLE,
  DefaultStateTaxRate DOUBLE,
  DefaultOtherTaxRate DOUBLE,
  WarrantyTaxable BIT,
  MiscellaneousTaxable BIT,
  PaidOtherTaxable BIT,
  TradeInRebateTaxable BIT,
  TradeInTaxRebateRate DOUBLE,
  LuxuryTaxRate DOUBLE,
  LuxuryTaxFloorAmt DOUBLE,
  LocalTaxRate DOUBLE,
  LocalTaxCeilingAmt DOUBLE,
  VehicleTypeDefault TEXT COLLATE NOCASE,
  InventoryTypeDefault TEXT COLLATE NOCASE,
  NewUsedDefault TEXT COLLATE NOCASE,
  DealerPackDefault DOUBLE,
  UseAutoStockNumbering BIT,
  StartingStockNumber INTEGER,
  PayPeriodDefault TEXT COLLATE NOCASE,
  LoanTermDefault INTEGER,
  FirstDueInDefault INTEGER,
  DealTypeDefault TEXT COLLATE NOCASE,
  LenderDefault INTEGER,
  PaymentRoundingDefault TEXT COLLATE NOCASE,
  InterestTypeDefault TEXT COLLATE NOCASE,
  InterestRateDefault DOUBLE,
  UseOddDayCalculations BIT,
  AllowPrePaids BIT,
  ChargeInterestOnPrePaids BIT
);

CREATE TABLE tblVehAccessories (
  VehAccID INTEGER PRIMARY KEY AUTOINCREMENT,
  ABSBrakes BIT,
  AirBag BIT,
  AirConditioning BIT,
  AlloyWheels BIT,
  AMRadio BIT,
  AMFMStereo BIT,
  AntiLockBrakes BIT,
  Cassette BIT,
  CDChanger BIT,
  ClothSeats BIT,
  CompactDisc BIT,
  Convertible BIT,
  CruiseControl BIT,
  DaytimeRunningLights BIT,
  DualAirBags BIT,
  DualPowerSeats BIT,
  IntegratedPhone BIT,
  KeylessRemote BIT,
  Leather BIT,
  LimitedSlip BIT,
  Moonroof BIT,
  PaddedVinylTop BIT,
  PowerBrakes BIT,
  PowerLocks BIT,
  PowerSeat BIT,
  PowerSteering BIT,
  PowerWindows BIT,
  PremiumSound BIT,
  PremiumWheels BIT,
  RearAirBags BIT,
  RearDefroster BIT,
  RearSpoiler BIT,
  RoofRack BIT,
  SideAirBag BIT,
  StyledWheels BIT,
  Sunroof BIT,
  TiltSteering BIT,
  TiltWheel BIT,
  TintedGlass BIT,
  TowingPkg BIT,
  TractionControl BIT,
  TTop BIT,
  Turbo BIT,
  WireWheels BIT,
  VehID INTEGER
);

CREATE TABLE tblVehRecon (
  ReconID INTEGER PRIMARY KEY AUTOINCREMENT,
  VehID INTEGER,
  ReconDesc TEXT COLLATE NOCASE,
  ReconSup TEXT COLLATE NOCASE,
  ReconCost DOUBLE,
  ReconDate DATETIME,
  ReconInvNum TEXT COLLATE NOCASE,
  ReconHowPaid TEXT COLLATE NOCASE,
  ReconPayCheck TEXT COLLATE NOCASE
);

CREATE TABLE tblVehicles (
  VehicleID INTEGER PRIMARY KEY AUTOINCREMENT,
  StockNumber TEXT COLLATE NOCASE,
  VinNumber TEXT COLLATE NOCASE,
  VehicleYear TEXT COLLATE NOCASE,
  Make TEXT COLLATE NOCASE,
  Model TEXT COLLATE NOCASE,
  MileageOut INTEGER,
  License TEXT COLLATE NOCASE,
  TitleNumber TEXT COLLATE NOCASE,
  IgnitionKeyNumber TEXT COLLATE NOCASE,
  NewUsed TEXT COLLATE NOCASE,
  InventoryType TEXT COLLATE NOCASE,
  MileageIn INTEGER,
  DateIn DATETIME,
  VehicleType TEXT COLLATE NOCASE,
  BodyStyle TEXT COLLATE NOCASE,
  Engine TEXT COLLATE NOCASE,
  FuelType TEXT COLLATE NOCASE,
  Trans TEXT COLLATE NOCASE,
  VehicleSource TEXT COLLATE NOCASE,
  AskingPrice DOUBLE,
  MSRP DOUBLE,
  ROTotals DOUBLE,
  LicenseFee DOUBLE,
  WeightFee DOUBLE,
  TireWasteFee DOUBLE,
  Sold TEXT COLLATE NOCASE,
  Color TEXT COLLATE NOCASE,
  TrimColor TEXT COLLATE NOCASE,
  LicState TEXT COLLATE NOCASE,
  RegExpDate DATETIME,
  Cylinders INTEGER,
  DriveTrain TEXT COLLATE NOCASE,
  Age INTEGER,
  RetailBook DOUBLE,
  WholesaleBook DOUBLE,
  WebRetailPrice DOUBLE,
  WebWholesalePrice DOUBLE,
  PurchaseAmount DOUBLE,
  PurchaseDateDue DATETIME,
  PurchaseDatePaid DATETIME,
  VehicleCost DOUBLE,
  TotalCost DOUBLE,
  ROS INTEGER,
  LienHolder TEXT COLLATE NOCASE,
  ContactPhone TEXT COLLATE NOCASE,
  Tires TEXT COLLATE NOCASE,
  FloorAmount DOUBLE,
  FloorDate DATETIME,
  FloorDateDue DATETIME,
  FloorDatePaid DATETIME,
  BuyHowPaid TEXT COLLATE NOCASE,
  BuyDatePaid DATETIME,
  NotActMiles BIT,
  MilesExceeded BIT,
  DealerPack TEXT COLLATE NOCASE,
  Location TEXT COLLATE NOCASE,
  DealerBuyer TEXT COLLATE NOCASE,
  TitleIn BIT,
  TitleInDate DATETIME,
  VehWarrantyPlanBuyerGuide INTEGER,
  VehWarrantyPlanService TEXT COLLATE NOCASE,
  VehWarrantyPlanOptions INTEGER,
  VehWarrantyPlanLabor INTEGER,
  VehWarrantyPlanParts INTEGER,
  VehWarrantyPlanSystems TEXT COLLATE NOCASE,
  VehWarrantyPlanDuration TEXT COLLATE NOCASE
);

-- Seed rows that no screen writes but the programs read.
-- Company setup row: first-run setup UPDATEs SetupID 1; an empty Reg means not yet registered.
INSERT INTO tblMCI (SetupID, Reg) VALUES (1, '');
-- The one settings row that System Defaults edits; a new deal reads its pay period, term and first due.
INSERT INTO tblSystemSettings (SystemSetupID, PayPeriodDefault, LoanTermDefault, FirstDueInDefault) VALUES (1, 'Monthly', 48, 30);

INSERT INTO tblDropNewUsed (NUDesc) VALUES ('New'), ('Used');

INSERT INTO tblDropStates (StateDesc) VALUES ('AL'), ('AK'), ('AZ'), ('AR'), ('CA'), ('CO'), ('CT'), ('DE'), ('DC'), ('FL'), ('GA'), ('HI'), ('ID'), ('IL'), ('IN'), ('IA'), ('KS'), ('KY'), ('LA'), ('ME'), ('MD'), ('MA'), ('MI'), ('MN'), ('MS'), ('MO'), ('MT'), ('NE'), ('NV'), ('NH'), ('NJ'), ('NM'), ('NY'), ('NC'), ('ND'), ('OH'), ('OK'), ('OR'), ('PA'), ('RI'), ('SC'), ('SD'), ('TN'), ('TX'), ('UT'), ('VT'), ('VA'), ('WA'), ('WV'), ('WI'), ('WY');

INSERT INTO tblDropPayTypes (TypeofPayment) VALUES ('Cash'), ('Check'), ('Credit Card'), ('Money Order');

INSERT INTO tblDropCreditLifeTypes (CreditLifeTypeDesc) VALUES ('Single C/L Only'), ('Single C/L and A/H 30 Day'), ('Single C/L and A/H 14 Day'), ('Single C/L and A/H 7 Day'), ('Joint C/L Only'), ('Joint C/L and A/H 30 Day'), ('Joint C/L and A/H 14 Day'), ('Joint C/L and A/H 7 Day');

-- AcctStatusID 1 is what a new account gets.
INSERT INTO tblAcctStatus (AcctStatusID, AcctStatus) VALUES (1, 'Active'), (2, 'Paid Off'), (3, 'Repossessed'), (4, 'Charged Off');

-- Sort group 1: the sorts of the deal reports; SortFieldName names procedure sp_Finance_Deal_XML_<SortFieldName>.
INSERT INTO tblReportSorts (ReportSortId, SortFieldName, SortFieldDesc) VALUES
  (1, 'StockNumber', 'Stock Number'), (1, 'VehicleYear', 'Vehicle Year'), (1, 'Make', 'Make'),
  (1, 'Model', 'Model'), (1, 'BodyStyle', 'Body Style'), (1, 'Color', 'Color');

-- tblAvReports seed rows (report layouts shipped)
-- One row per layout in DDReports that frmReports runs: ReportFileName is the layout, ReportDetailXML the
-- builder writing its data (modReportXML), ActiveInv picks unsold (1) or sold (0) vehicles.
INSERT INTO tblAvReports (ReportName, ReportGroup, ReportSortId, ReportFileName, ReportDetailXML, ActiveInv) VALUES
  ('Active Inventory by Year', 'Active Inventory', 1, 'ActiveInventory.rpx', 'CreateVehReportXML', 1),
  ('Active Inventory by Make', 'Active Inventory', 1, 'ActiveInventorybyMake.rpx', 'CreateVehReportXML', 1),
  ('Active Inventory by Model', 'Active Inventory', 1, 'ActiveInventorybyModel.rpx', 'CreateVehReportXML', 1),
  ('Active Inventory by Stock Number', 'Active Inventory', 1, 'ActiveInventorybyStock.rpx', 'CreateVehReportXML', 1),
  ('Active Inventory Aging and Recon', 'Active Inventory', 1, 'ActiveInventoryAgingRecon.rpx', 'CreateVehReportXML', 1),
  ('Active Inventory Flooring', 'Active Inventory', 1, 'ActiveInventoryFlooring.rpx', 'CreateVehReportXML', 1),
  ('Inventory Costs', 'Active Inventory', 1, 'InventoryCosts.rpx', 'CreateVehReportXML', 1),
  ('Sold Inventory by Year', 'Sold Inventory', 1, 'ActiveInventory.rpx', 'CreateVehReportXML', 0),
  ('Sold Inventory by Make', 'Sold Inventory', 1, 'ActiveInventorybyMake.rpx', 'CreateVehReportXML', 0),
  ('Sold Inventory by Model', 'Sold Inventory', 1, 'ActiveInventorybyModel.rpx', 'CreateVehReportXML', 0),
  ('Sold Inventory by Stock Number', 'Sold Inventory', 1, 'SoldInventorybyStock.rpx', 'CreateVehReportXML', 0),
  ('Gross Profit Report', 'Deal Reports', 1, 'GrossProfitReport.rpx', 'CreateFinDealXML', 0),
  ('Retail Profit Summary', 'Deal Reports', 1, 'RetailProfitSummary.rpx', 'CreateFinDealXML', 0);
