/*
 * Maps one row of tblDealMain onto one object of plain fields and moves it to and from the
 * database by building SQL text by hand. A caller sets DealID and calls SelectDealMain to fill the
 * fields from that row. Otherwise it fills the fields and calls InsertDealMain, which stores the
 * new key in DealID, or UpdateDealMain, which writes the row in two statements. DeleteDealMain
 * removes the row. Each public method takes its statement from one of the private SQL-building
 * properties, runs it through a new PrilaNia.csData object with the connection from csGlobal, and
 * copies any error text the data layer reports into ErrorReturn. The column names are repeated in
 * the select, the two updates, both insert lists and the reader, and all of these have to stay in
 * step.
 */
using System;
using System.Data;
using System.Globalization;

namespace CalvaLia
{
    /// <summary>
    /// Summary description for csDealMain.
    /// </summary>
    public class csDealMain
    {
        /// <summary>
        /// Shared by SelectDealMain and InsertDealMain. Each replaces it with the data layer's
        /// table, and only when that call reports no error. The public setter lets a caller put any
        /// table here, but neither method reads the old value before replacing it. A table set from
        /// outside therefore has no effect on the next select or insert.
        /// </summary>
        private DataTable dtDataOut;
        /// <summary>
        /// The single channel for failures from the data layer. Each method copies a non-empty
        /// message here, so after several calls it holds the most recent failure, which need not
        /// come from the last call. A caller that wants a result for each call can set ErrorReturn
        /// to an empty string through the property first.
        /// </summary>
        private string sErrorReturn = "";
        /// <summary>
        /// Starts at 0 and is placed in the WHERE clause of the select, both updates and the delete
        /// as bare digits. For example, DealID 42 gives WHERE DealID = 42, with no quotes.
        /// </summary>
        private long lDealID;
        /// <summary>
        /// VehID and the other long IDs start at 0. Each is written into SQL through its default
        /// ToString, so an ID that was never assigned goes into the row as the number 0, not as
        /// NULL.
        /// </summary>
        private long lVehID;
        /// <summary>
        /// Trade1VehID and Trade2VehID are kept in separate columns. Nothing here compares them
        /// with VehID or with each other, so the same number can be stored in all three.
        /// </summary>
        private long lTrade1VehID;
        private long lTrade2VehID;
        /// <summary>
        /// CustomerID and CoCustomerID are independent columns. A deal that never gets a second
        /// customer keeps CoCustomerID at 0, and that 0 is what every update and insert writes.
        /// </summary>
        private long lCustomerID;
        private long lCoCustomerID;
        /// <summary>
        /// The spelling OffialFeeID is used the same way by this field, its property and the column
        /// name in every statement. A rename has to change all of them and the table together, or
        /// the reader asks for a column the query did not return.
        /// </summary>
        private long lOffialFeeID;
        private long lInsuranceID;
        private long lDealFeesID;
        private long lDealFinanceID;
        private long lLenderID;
        private long lSourceID;
        private long lGapInsID;
        /// <summary>
        /// String fields start as "" rather than null, so a field left unset is stored as an empty
        /// literal.
        /// </summary>
        private string sDealType = "";
        /// <summary>
        /// DealStatus and DealType are free text. No list of allowed values is checked here. Any
        /// text, including single quotes, is stored after SqlText doubles those quotes.
        /// </summary>
        private string sDealStatus = "";
        /// <summary>
        /// SalesDate and LoanFirstDueDate start at today's date, so a new deal saved without
        /// setting them stores the date the object was created.
        /// </summary>
        private DateTime dSalesDate = DateTime.Today;
        /// <summary>
        /// TaxRate and the other double fields start at 0. Nothing in this class derives one field
        /// from another: TTax is not computed from TaxRate, and no total is summed from its parts.
        /// Each value is only stored, loaded and written as the caller left it.
        /// </summary>
        private double dTaxRate;
        private string sTaxCounty = "";
        private double dTTax;
        private string sLienHolder = "";
        private string sToWhom = "";
        /// <summary>
        /// The spelling Refference is shared by the field, its property and the column name in each
        /// statement, so all of them must change together.
        /// </summary>
        private string sRefference = "";
        private DateTime dLoanFirstDueDate = DateTime.Today;
        /// <summary>
        /// LoanFreq and LoanTerm are held as text and written as quoted literals. A term such as 36
        /// therefore goes into the SQL as '36' rather than as a number.
        /// </summary>
        private string sLoanFreq = "";
        private string sLoanTerm = "";
        /// <summary>
        /// LoanIntRate and LoanAddOnRate are stored without any scaling. Whether a caller keeps 7.5
        /// or 0.075, SqlNum writes the same digits it was given.
        /// </summary>
        private double dLoanIntRate;
        private double dLoanAddOnRate;
        private double dPaymentAmount;
        private double dLastPaymentAmount;
        /// <summary>
        /// The fields from TAskingPrice through TCreditDisability are the last ones the first
        /// update statement writes. Together with the fields above them, they make up the whole of
        /// that statement.
        /// </summary>
        private double dTAskingPrice;
        private double dTCashDown;
        private double dTMFRRebates;
        private double dTMisc;
        private double dTAssessories;
        private double dTDefeeredDown;
        private double dTTradeIns;
        private double dTPayOff;
        private double dTNetTrade;
        private double dTPaidOther;
        private double dTGAPIns;
        private double dTOfficiaFees;
        private double dTSellerFees;
        private double dTServiceCon1;
        private double dTServiceCon2;
        private double dTVehIns;
        private double dTCreditDisability;
        /// <summary>
        /// SellerFeeID is the first column of the second update. Every field from here to the end
        /// of the list is written by ReturnUpdate2DealMainSQL, in the same order as declared here.
        /// </summary>
        private long lSellerFeeID;
        private long lServiceCon1ID;
        private long lServiceCon2ID;
        private long lCreditDisabilityID;
        private long lCreditAppID;
        private long lTradeInID;
        private double dAllowPaidOther;
        private double dAllowFinChrg;
        private double dAllowFlatAmt;
        private double dAllowCreditLife;
        private double dAllowAHDisability;
        private double dAllowVehIns;
        private double dAllowGAPIns;
        private double dDealRecapDealerPack;
        private double dDealRecapBankDiscount;
        private double dSalesCommRep1Comm;
        private double dSalesCommRep1Flat;
        /// <summary>
        /// For each rep and closer, the Comm, Flat and Amount values sit side by side with no
        /// arithmetic between them in this class. An Amount is whatever the caller set, not
        /// something computed from Comm and Flat.
        /// </summary>
        private double dSalesCommRep1Amount;
        private double dSalesCommRep1Comm2;
        private double dSalesCommRep1Flat2;
        private double dSalesCommRep1Amount2;
        private double dSalesCommCloser1Comm;
        private double dSalesCommCloser1Flat;
        private double dSalesCommCloser1Amount;
        private double dSalesCommCloser1Comm2;
        private double dSalesCommCloser1Flat2;
        private double dSalesCommCloser1Amount2;
        /// <summary>
        /// TotalSalesCommission is not summed from the rep and closer amounts here. It is saved and
        /// loaded exactly as assigned.
        /// </summary>
        private double dTotalSalesCommission;
        private double dBackCommFinChrg;
        private double dBackCommCreditLife;
        private double dBackCommAHDisability;
        private double dBackCommVehIns;
        private double dBackCommSrvCon1;
        private double dBackCommSrvCon2;
        private double dBackCommPaidOther;
        private double dBackCommGAPIns;
        private double dBackCommFinChrgAmount;
        private double dBackCommCreditLifeAmount;
        private double dBackCommAHDisabilityAmount;
        private double dBackCommVehInsAmount;
        private double dBackCommSrvCon1Amount;
        private double dBackCommSrvCon2Amount;
        private double dBackCommPaidOtherAmount;
        private double dBackCommGAPInsAmount;
        /// <summary>
        /// BackTotalFICommission, like the other totals, is not computed from the BackComm amounts
        /// in this class. It is only carried through.
        /// </summary>
        private double dBackTotalFICommission;
        private double dVehProfit;
        private double dTradeIn1Profit;
        private double dTradeIn2Profit;
        private double dAccessoryProfit;
        private double dPaidOtherProfit;
        private double dFinanceChargeProfit;
        private double dCreditLifeProfit;
        private double dAHDisabilityProfit;
        private double dVehInsProfit;
        private double dSrvContract1Profit;
        private double dSrvContract2Profit;
        private double dGAPInsProfit;
        private double dFrontEndVehGross;
        private double dFrontEndCommGross;
        private double dFrontEndSalesGross;
        private double dBackEndReserve;
        private double dBackEndFIGross;
        private double dBackEndTotalGross;
        private double dBackEndGrossProfit;
        private double dTotalCashPrice;
        private double dTotalInsPremiums;
        private double dTotalAmtDown;
        private double dTotalOfficialFees;
        private double dTotalSalePrice;
        private double dTotalAmtFinanced;
        private double dTotalFinanceCharge;
        private double dTotalofPayments;
        /// <summary>
        /// Salesman1, Salesman2, Closer1, Closer2 and FIManager are long IDs that sit among the
        /// doubles of the second update. They are appended as plain digits, not through SqlNum.
        /// </summary>
        private long lSalesman1;
        private long lSalesman2;
        private long lCloser1;
        private long lCloser2;
        private long lFIManager;
        private double dAllowSrvCont1;
        private double dAllowSrvCont2;
        private double dTSalesGross;
        private double dTSalesComm;
        private double dTSalesProfit;
        private double dTFIGross;
        private double dTFIComm;
        private double dTFIProfit;
        private double dTGrossAmt;
        private double dTCommAmt;
        /// <summary>
        /// TNetProfit, like TGrossAmt and TCommAmt, is stored as given. No subtraction of
        /// commission from gross takes place in this class.
        /// </summary>
        private double dTNetProfit;

        /// <summary>
        /// The constructor has no body. Strings start at "", numbers at 0 and the two dates from
        /// their initializers. Nothing touches the database until one of the four public methods is
        /// called.
        /// </summary>
        public csDealMain()
        {
        }
        /// <summary>
        /// DataOut holds the last table read by SelectDealMain or returned by InsertDealMain. It is
        /// null until one of them succeeds.
        /// </summary>
        public DataTable DataOut
        {
            get { return dtDataOut; }
            set { dtDataOut = value; }
        }
        /// <summary>
        /// ErrorReturn starts as an empty string. The select, save, insert and delete methods set
        /// it when the data layer reports an error, and nothing in this class clears it again.
        /// </summary>
        public string ErrorReturn
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }
        /// <summary>
        /// DealID selects the row for select, both updates and delete, and InsertDealMain sets it.
        /// It has to hold the target deal's number before any of those calls, except the insert.
        /// </summary>
        public long DealID
        {
            get { return lDealID; }
            set { lDealID = value; }
        }
        /// <summary>
        /// A plain accessor with no checks. Zero or negative IDs are accepted and saved as given,
        /// so -1 is written as VehID = -1 in the update and as , -1 in the insert.
        /// </summary>
        public long VehID
        {
            get { return lVehID; }
            set { lVehID = value; }
        }

        public long Trade1VehID
        {
            get { return lTrade1VehID; }
            set { lTrade1VehID = value; }
        }

        public long Trade2VehID
        {
            get { return lTrade2VehID; }
            set { lTrade2VehID = value; }
        }
        public long CustomerID
        {
            get { return lCustomerID; }
            set { lCustomerID = value; }
        }
        public long CoCustomerID
        {
            get { return lCoCustomerID; }
            set { lCoCustomerID = value; }
        }
        public long OffialFeeID
        {
            get { return lOffialFeeID; }
            set { lOffialFeeID = value; }
        }
        public long InsuranceID
        {
            get { return lInsuranceID; }
            set { lInsuranceID = value; }
        }
        public long DealFeesID
        {
            get { return lDealFeesID; }
            set { lDealFeesID = value; }
        }
        public long DealFinanceID
        {
            get { return lDealFinanceID; }
            set { lDealFinanceID = value; }
        }
        public long LenderID
        {
            get { return lLenderID; }
            set { lLenderID = value; }
        }
        public long SourceID
        {
            get { return lSourceID; }
            set { lSourceID = value; }
        }
        public long GapInsID
        {
            get { return lGapInsID; }
            set { lGapInsID = value; }
        }
        /// <summary>
        /// Setting null is allowed. The next save writes '' for it through SqlText, but the getter
        /// returns null until something assigns a value.
        /// </summary>
        public string DealType
        {
            get { return sDealType; }
            set { sDealType = value; }
        }
        public string DealStatus
        {
            get { return sDealStatus; }
            set { sDealStatus = value; }
        }
        /// <summary>
        /// Accepts any DateTime, including one with a time of day. The time is kept and written as
        /// HH:mm:ss, so a value from DateTime.Now stores its hours, minutes and seconds, while
        /// DateTime.Today stores 00:00:00.
        /// </summary>
        public DateTime SalesDate
        {
            get { return dSalesDate; }
            set { dSalesDate = value; }
        }
        public double TaxRate
        {
            get { return dTaxRate; }
            set { dTaxRate = value; }
        }
        public string TaxCounty
        {
            get { return sTaxCounty; }
            set { sTaxCounty = value; }
        }
        public double TTax
        {
            get { return dTTax; }
            set { dTTax = value; }
        }
        public string LienHolder
        {
            get { return sLienHolder; }
            set { sLienHolder = value; }
        }
        public string ToWhom
        {
            get { return sToWhom; }
            set { sToWhom = value; }
        }
        public string Refference
        {
            get { return sRefference; }
            set { sRefference = value; }
        }
        /// <summary>
        /// No check ties this date to SalesDate. A first due date earlier than the sale is stored
        /// as given.
        /// </summary>
        public DateTime LoanFirstDueDate
        {
            get { return dLoanFirstDueDate; }
            set { dLoanFirstDueDate = value; }
        }
        public string LoanFreq
        {
            get { return sLoanFreq; }
            set { sLoanFreq = value; }
        }
        /// <summary>
        /// If a caller sets null here, SqlText writes an empty literal on save. SelectDealMain
        /// skips empty column text, so it never sets the property back to "" from the row.
        /// </summary>
        public string LoanTerm
        {
            get { return sLoanTerm; }
            set { sLoanTerm = value; }
        }
        public double LoanIntRate
        {
            get { return dLoanIntRate; }
            set { dLoanIntRate = value; }
        }
        public double LoanAddOnRate
        {
            get { return dLoanAddOnRate; }
            set { dLoanAddOnRate = value; }
        }
        public double PaymentAmount
        {
            get { return dPaymentAmount; }
            set { dPaymentAmount = value; }
        }
        public double LastPaymentAmount
        {
            get { return dLastPaymentAmount; }
            set { dLastPaymentAmount = value; }
        }
        /// <summary>
        /// Negative amounts are accepted. SqlNum writes -250.5 as -250.5, and the minus sign sits
        /// directly after the equals sign or comma in the statement.
        /// </summary>
        public double TAskingPrice
        {
            get { return dTAskingPrice; }
            set { dTAskingPrice = value; }
        }
        public double TCashDown
        {
            get { return dTCashDown; }
            set { dTCashDown = value; }
        }
        public double TMFRRebates
        {
            get { return dTMFRRebates; }
            set { dTMFRRebates = value; }
        }
        public double TMisc
        {
            get { return dTMisc; }
            set { dTMisc = value; }
        }
        public double TAssessories
        {
            get { return dTAssessories; }
            set { dTAssessories = value; }
        }
        public double TDefeeredDown
        {
            get { return dTDefeeredDown; }
            set { dTDefeeredDown = value; }
        }
        public double TTradeIns
        {
            get { return dTTradeIns; }
            set { dTTradeIns = value; }
        }
        public double TPayOff
        {
            get { return dTPayOff; }
            set { dTPayOff = value; }
        }
        public double TNetTrade
        {
            get { return dTNetTrade; }
            set { dTNetTrade = value; }
        }
        public double TPaidOther
        {
            get { return dTPaidOther; }
            set { dTPaidOther = value; }
        }
        public double TGAPIns
        {
            get { return dTGAPIns; }
            set { dTGAPIns = value; }
        }
        public double TOfficiaFees
        {
            get { return dTOfficiaFees; }
            set { dTOfficiaFees = value; }
        }
        public double TSellerFees
        {
            get { return dTSellerFees; }
            set { dTSellerFees = value; }
        }
        public double TServiceCon1
        {
            get { return dTServiceCon1; }
            set { dTServiceCon1 = value; }
        }
        public double TServiceCon2
        {
            get { return dTServiceCon2; }
            set { dTServiceCon2 = value; }
        }
        public double TVehIns
        {
            get { return dTVehIns; }
            set { dTVehIns = value; }
        }
        public double TCreditDisability
        {
            get { return dTCreditDisability; }
            set { dTCreditDisability = value; }
        }
        public long SellerFeeID
        {
            get { return lSellerFeeID; }
            set { lSellerFeeID = value; }
        }
        public long ServiceCon1ID
        {
            get { return lServiceCon1ID; }
            set { lServiceCon1ID = value; }
        }
        public long ServiceCon2ID
        {
            get { return lServiceCon2ID; }
            set { lServiceCon2ID = value; }
        }
        public long CreditDisabilityID
        {
            get { return lCreditDisabilityID; }
            set { lCreditDisabilityID = value; }
        }
        public long CreditAppID
        {
            get { return lCreditAppID; }
            set { lCreditAppID = value; }
        }
        public long TradeInID
        {
            get { return lTradeInID; }
            set { lTradeInID = value; }
        }
        public double AllowPaidOther
        {
            get { return dAllowPaidOther; }
            set { dAllowPaidOther = value; }
        }
        public double AllowFinChrg
        {
            get { return dAllowFinChrg; }
            set { dAllowFinChrg = value; }
        }
        public double AllowFlatAmt
        {
            get { return dAllowFlatAmt; }
            set { dAllowFlatAmt = value; }
        }
        public double AllowCreditLife
        {
            get { return dAllowCreditLife; }
            set { dAllowCreditLife = value; }
        }
        public double AllowAHDisability
        {
            get { return dAllowAHDisability; }
            set { dAllowAHDisability = value; }
        }
        public double AllowVehIns
        {
            get { return dAllowVehIns; }
            set { dAllowVehIns = value; }
        }
        public double AllowGAPIns
        {
            get { return dAllowGAPIns; }
            set { dAllowGAPIns = value; }
        }
        public double DealRecapDealerPack
        {
            get { return dDealRecapDealerPack; }
            set { dDealRecapDealerPack = value; }
        }
        public double DealRecapBankDiscount
        {
            get { return dDealRecapBankDiscount; }
            set { dDealRecapBankDiscount = value; }
        }
        public double SalesCommRep1Comm
        {
            get { return dSalesCommRep1Comm; }
            set { dSalesCommRep1Comm = value; }
        }
        public double SalesCommRep1Flat
        {
            get { return dSalesCommRep1Flat; }
            set { dSalesCommRep1Flat = value; }
        }
        public double SalesCommRep1Amount
        {
            get { return dSalesCommRep1Amount; }
            set { dSalesCommRep1Amount = value; }
        }
        public double SalesCommRep1Comm2
        {
            get { return dSalesCommRep1Comm2; }
            set { dSalesCommRep1Comm2 = value; }
        }
        public double SalesCommRep1Flat2
        {
            get { return dSalesCommRep1Flat2; }
            set { dSalesCommRep1Flat2 = value; }
        }
        public double SalesCommRep1Amount2
        {
            get { return dSalesCommRep1Amount2; }
            set { dSalesCommRep1Amount2 = value; }
        }
        public double SalesCommCloser1Comm
        {
            get { return dSalesCommCloser1Comm; }
            set { dSalesCommCloser1Comm = value; }
        }
        public double SalesCommCloser1Flat
        {
            get { return dSalesCommCloser1Flat; }
            set { dSalesCommCloser1Flat = value; }
        }
        public double SalesCommCloser1Amount
        {
            get { return dSalesCommCloser1Amount; }
            set { dSalesCommCloser1Amount = value; }
        }
        public double SalesCommCloser1Comm2
        {
            get { return dSalesCommCloser1Comm2; }
            set { dSalesCommCloser1Comm2 = value; }
        }
        public double SalesCommCloser1Flat2
        {
            get { return dSalesCommCloser1Flat2; }
            set { dSalesCommCloser1Flat2 = value; }
        }
        public double SalesCommCloser1Amount2
        {
            get { return dSalesCommCloser1Amount2; }
            set { dSalesCommCloser1Amount2 = value; }
        }
        public double TotalSalesCommission
        {
            get { return dTotalSalesCommission; }
            set { dTotalSalesCommission = value; }
        }
        public double BackCommFinChrg
        {
            get { return dBackCommFinChrg; }
            set { dBackCommFinChrg = value; }
        }
        public double BackCommCreditLife
        {
            get { return dBackCommCreditLife; }
            set { dBackCommCreditLife = value; }
        }
        public double BackCommAHDisability
        {
            get { return dBackCommAHDisability; }
            set { dBackCommAHDisability = value; }
        }
        public double BackCommVehIns
        {
            get { return dBackCommVehIns; }
            set { dBackCommVehIns = value; }
        }
        public double BackCommSrvCon1
        {
            get { return dBackCommSrvCon1; }
            set { dBackCommSrvCon1 = value; }
        }
        public double BackCommSrvCon2
        {
            get { return dBackCommSrvCon2; }
            set { dBackCommSrvCon2 = value; }
        }
        public double BackCommPaidOther
        {
            get { return dBackCommPaidOther; }
            set { dBackCommPaidOther = value; }
        }
        public double BackCommGAPIns
        {
            get { return dBackCommGAPIns; }
            set { dBackCommGAPIns = value; }
        }
        public double BackCommFinChrgAmount
        {
            get { return dBackCommFinChrgAmount; }
            set { dBackCommFinChrgAmount = value; }
        }
        public double BackCommCreditLifeAmount
        {
            get { return dBackCommCreditLifeAmount; }
            set { dBackCommCreditLifeAmount = value; }
        }
        public double BackCommAHDisabilityAmount
        {
            get { return dBackCommAHDisabilityAmount; }
            set { dBackCommAHDisabilityAmount = value; }
        }
        public double BackCommVehInsAmount
        {
            get { return dBackCommVehInsAmount; }
            set { dBackCommVehInsAmount = value; }
        }
        public double BackCommSrvCon1Amount
        {
            get { return dBackCommSrvCon1Amount; }
            set { dBackCommSrvCon1Amount = value; }
        }
        public double BackCommSrvCon2Amount
        {
            get { return dBackCommSrvCon2Amount; }
            set { dBackCommSrvCon2Amount = value; }
        }
        public double BackCommPaidOtherAmount
        {
            get { return dBackCommPaidOtherAmount; }
            set { dBackCommPaidOtherAmount = value; }
        }
        public double BackCommGAPInsAmount
        {
            get { return dBackCommGAPInsAmount; }
            set { dBackCommGAPInsAmount = value; }
        }
        public double BackTotalFICommission
        {
            get { return dBackTotalFICommission; }
            set { dBackTotalFICommission = value; }
        }
        public double VehProfit
        {
            get { return dVehProfit; }
            set { dVehProfit = value; }
        }
        public double TradeIn1Profit
        {
            get { return dTradeIn1Profit; }
            set { dTradeIn1Profit = value; }
        }
        public double TradeIn2Profit
        {
            get { return dTradeIn2Profit; }
            set { dTradeIn2Profit = value; }
        }
        public double AccessoryProfit
        {
            get { return dAccessoryProfit; }
            set { dAccessoryProfit = value; }
        }
        public double PaidOtherProfit
        {
            get { return dPaidOtherProfit; }
            set { dPaidOtherProfit = value; }
        }
        public double FinanceChargeProfit
        {
            get { return dFinanceChargeProfit; }
            set { dFinanceChargeProfit = value; }
        }
        public double CreditLifeProfit
        {
            get { return dCreditLifeProfit; }
            set { dCreditLifeProfit = value; }
        }
        public double AHDisabilityProfit
        {
            get { return dAHDisabilityProfit; }
            set { dAHDisabilityProfit = value; }
        }
        public double VehInsProfit
        {
            get { return dVehInsProfit; }
            set { dVehInsProfit = value; }
        }
        public double SrvContract1Profit
        {
            get { return dSrvContract1Profit; }
            set { dSrvContract1Profit = value; }
        }
        public double SrvContract2Profit
        {
            get { return dSrvContract2Profit; }
            set { dSrvContract2Profit = value; }
        }
        public double GAPInsProfit
        {
            get { return dGAPInsProfit; }
            set { dGAPInsProfit = value; }
        }
        public double FrontEndVehGross
        {
            get { return dFrontEndVehGross; }
            set { dFrontEndVehGross = value; }
        }
        public double FrontEndCommGross
        {
            get { return dFrontEndCommGross; }
            set { dFrontEndCommGross = value; }
        }
        public double FrontEndSalesGross
        {
            get { return dFrontEndSalesGross; }
            set { dFrontEndSalesGross = value; }
        }
        public double BackEndReserve
        {
            get { return dBackEndReserve; }
            set { dBackEndReserve = value; }
        }
        public double BackEndFIGross
        {
            get { return dBackEndFIGross; }
            set { dBackEndFIGross = value; }
        }
        public double BackEndTotalGross
        {
            get { return dBackEndTotalGross; }
            set { dBackEndTotalGross = value; }
        }
        public double BackEndGrossProfit
        {
            get { return dBackEndGrossProfit; }
            set { dBackEndGrossProfit = value; }
        }
        public double TotalCashPrice
        {
            get { return dTotalCashPrice; }
            set { dTotalCashPrice = value; }
        }
        public double TotalInsPremiums
        {
            get { return dTotalInsPremiums; }
            set { dTotalInsPremiums = value; }
        }
        public double TotalAmtDown
        {
            get { return dTotalAmtDown; }
            set { dTotalAmtDown = value; }
        }
        public double TotalOfficialFees
        {
            get { return dTotalOfficialFees; }
            set { dTotalOfficialFees = value; }
        }
        public double TotalSalePrice
        {
            get { return dTotalSalePrice; }
            set { dTotalSalePrice = value; }
        }
        public double TotalAmtFinanced
        {
            get { return dTotalAmtFinanced; }
            set { dTotalAmtFinanced = value; }
        }
        public double TotalFinanceCharge
        {
            get { return dTotalFinanceCharge; }
            set { dTotalFinanceCharge = value; }
        }
        public double TotalofPayments
        {
            get { return dTotalofPayments; }
            set { dTotalofPayments = value; }
        }
        public long Salesman1
        {
            get { return lSalesman1; }
            set { lSalesman1 = value; }
        }
        public long Salesman2
        {
            get { return lSalesman2; }
            set { lSalesman2 = value; }
        }
        public long Closer1
        {
            get { return lCloser1; }
            set { lCloser1 = value; }
        }
        public long Closer2
        {
            get { return lCloser2; }
            set { lCloser2 = value; }
        }
        public long FIManager
        {
            get { return lFIManager; }
            set { lFIManager = value; }
        }
        public double AllowSrvCont1
        {
            get { return dAllowSrvCont1; }
            set { dAllowSrvCont1 = value; }
        }
        public double AllowSrvCont2
        {
            get { return dAllowSrvCont2; }
            set { dAllowSrvCont2 = value; }
        }
        public double TSalesGross
        {
            get { return dTSalesGross; }
            set { dTSalesGross = value; }
        }
        public double TSalesComm
        {
            get { return dTSalesComm; }
            set { dTSalesComm = value; }
        }
        public double TSalesProfit
        {
            get { return dTSalesProfit; }
            set { dTSalesProfit = value; }
        }
        public double TFIGross
        {
            get { return dTFIGross; }
            set { dTFIGross = value; }
        }
        public double TFIComm
        {
            get { return dTFIComm; }
            set { dTFIComm = value; }
        }
        public double TFIProfit
        {
            get { return dTFIProfit; }
            set { dTFIProfit = value; }
        }
        public double TGrossAmt
        {
            get { return dTGrossAmt; }
            set { dTGrossAmt = value; }
        }
        public double TCommAmt
        {
            get { return dTCommAmt; }
            set { dTCommAmt = value; }
        }
        public double TNetProfit
        {
            get { return dTNetProfit; }
            set { dTNetProfit = value; }

        }

        /// <summary>
        /// Makes a text value fit inside a single-quoted SQL literal. Each single quote is doubled,
        /// so "it's" is written as 'it''s' and the literal does not end early. A null value becomes
        /// an empty string, which then goes in as ''. Numbers and dates are not passed through
        /// here; only the string fields are.
        /// </summary>
        private static string SqlText(string sValue)
        {
            if (sValue == null) return "";
            // Only the single quote is changed. Line breaks, double quotes and other characters go
            // into the literal unchanged, and an empty string stays empty, giving ''.
            return sValue.Replace("'", "''");
        }

        /// <summary>
        /// Writes a double as SQL number text with a period as the decimal separator, whatever the
        /// current culture.
        /// </summary>
        private static string SqlNum(double dValue)
        {
            // For example, 1234.5 becomes 1234.5 here. Under a culture that uses a comma as the
            // decimal separator, plain ToString would give 1234,5, which the comma-separated SET
            // and Values lists would read as two separate values.
            return dValue.ToString(CultureInfo.InvariantCulture);
        }

        /// <summary>
        /// Builds the SELECT for one deal by DealID. Every column named here must also be read by
        /// the same name in SelectDealMain. In the other direction, asking a DataRow for a column
        /// the query did not return throws ArgumentException. Renaming a column therefore means
        /// changing it here, in the matching update statement, in both lists of the insert, and in
        /// the reader.
        /// </summary>
        private string ReturnSelectDealMainSQL
        {
            get
            {
                // The statement is built by repeated concatenation into one string. Each column
                // piece carries its own trailing space, so consecutive pieces never run together.
                string sSQL = "";
                sSQL += "SELECT ";
                // DealID is selected as well, so the reader reloads the key from the row itself
                // rather than relying only on the value used in the filter.
                sSQL += "DealID ";
                sSQL += ",VehID ";
                sSQL += ",Trade1VehID ";
                sSQL += ",Trade2VehID ";
                sSQL += ",CustomerID ";
                sSQL += ",CoCustomerID ";
                sSQL += ",OffialFeeID ";
                sSQL += ",InsuranceID ";
                sSQL += ",DealFeesID ";
                sSQL += ",DealFinanceID ";
                sSQL += ",LenderID ";
                sSQL += ",SourceID ";
                sSQL += ",GapInsID ";
                sSQL += ",DealType ";
                sSQL += ",DealStatus ";
                // SalesDate comes back in whatever type the table holds. The reader turns it to
                // text and parses it with Convert.ToDateTime.
                sSQL += ",SalesDate ";
                sSQL += ",TaxRate ";
                sSQL += ",TaxCounty ";
                sSQL += ",TTax ";
                sSQL += ",LienHolder ";
                sSQL += ",ToWhom ";
                sSQL += ",Refference ";
                sSQL += ",LoanFirstDueDate ";
                sSQL += ",LoanFreq ";
                sSQL += ",LoanTerm ";
                sSQL += ",LoanIntRate ";
                sSQL += ",LoanAddOnRate ";
                sSQL += ",PaymentAmount ";
                sSQL += ",LastPaymentAmount ";
                sSQL += ",TAskingPrice ";
                sSQL += ",TCashDown ";
                sSQL += ",TMFRRebates ";
                sSQL += ",TMisc ";
                sSQL += ",TAssessories ";
                sSQL += ",TDefeeredDown ";
                sSQL += ",TTradeIns ";
                sSQL += ",TPayOff ";
                sSQL += ",TNetTrade ";
                sSQL += ",TPaidOther ";
                sSQL += ",TGAPIns ";
                sSQL += ",TOfficiaFees ";
                sSQL += ",TSellerFees ";
                sSQL += ",TServiceCon1 ";
                sSQL += ",TServiceCon2 ";
                sSQL += ",TVehIns ";
                sSQL += ",TCreditDisability ";
                sSQL += ",SellerFeeID ";
                sSQL += ",ServiceCon1ID ";
                sSQL += ",ServiceCon2ID ";
                sSQL += ",CreditDisabilityID ";
                sSQL += ",CreditAppID ";
                sSQL += ",TradeInID ";
                sSQL += ",AllowPaidOther ";
                sSQL += ",AllowFinChrg ";
                sSQL += ",AllowFlatAmt ";
                sSQL += ",AllowCreditLife ";
                sSQL += ",AllowAHDisability ";
                sSQL += ",AllowVehIns ";
                sSQL += ",AllowGAPIns ";
                sSQL += ",DealRecapDealerPack ";
                sSQL += ",DealRecapBankDiscount ";
                sSQL += ",SalesCommRep1Comm ";
                sSQL += ",SalesCommRep1Flat ";
                sSQL += ",SalesCommRep1Amount ";
                sSQL += ",SalesCommRep1Comm2 ";
                sSQL += ",SalesCommRep1Flat2 ";
                sSQL += ",SalesCommRep1Amount2 ";
                sSQL += ",SalesCommCloser1Comm ";
                sSQL += ",SalesCommCloser1Flat ";
                sSQL += ",SalesCommCloser1Amount ";
                sSQL += ",SalesCommCloser1Comm2 ";
                sSQL += ",SalesCommCloser1Flat2 ";
                sSQL += ",SalesCommCloser1Amount2 ";
                sSQL += ",TotalSalesCommission ";
                sSQL += ",BackCommFinChrg ";
                sSQL += ",BackCommCreditLife ";
                sSQL += ",BackCommAHDisability ";
                sSQL += ",BackCommVehIns ";
                sSQL += ",BackCommSrvCon1 ";
                sSQL += ",BackCommSrvCon2 ";
                sSQL += ",BackCommPaidOther ";
                sSQL += ",BackCommGAPIns ";
                sSQL += ",BackCommFinChrgAmount ";
                sSQL += ",BackCommCreditLifeAmount ";
                sSQL += ",BackCommAHDisabilityAmount ";
                sSQL += ",BackCommVehInsAmount ";
                sSQL += ",BackCommSrvCon1Amount ";
                sSQL += ",BackCommSrvCon2Amount ";
                sSQL += ",BackCommPaidOtherAmount ";
                sSQL += ",BackCommGAPInsAmount ";
                sSQL += ",BackTotalFICommission ";
                sSQL += ",VehProfit ";
                sSQL += ",TradeIn1Profit ";
                sSQL += ",TradeIn2Profit ";
                sSQL += ",AccessoryProfit ";
                sSQL += ",PaidOtherProfit ";
                sSQL += ",FinanceChargeProfit ";
                sSQL += ",CreditLifeProfit ";
                sSQL += ",AHDisabilityProfit ";
                sSQL += ",VehInsProfit ";
                sSQL += ",SrvContract1Profit ";
                sSQL += ",SrvContract2Profit ";
                sSQL += ",GAPInsProfit ";
                sSQL += ",FrontEndVehGross ";
                sSQL += ",FrontEndCommGross ";
                sSQL += ",FrontEndSalesGross ";
                sSQL += ",BackEndReserve ";
                sSQL += ",BackEndFIGross ";
                sSQL += ",BackEndTotalGross ";
                sSQL += ",BackEndGrossProfit ";
                sSQL += ",TotalCashPrice ";
                sSQL += ",TotalInsPremiums ";
                sSQL += ",TotalAmtDown ";
                sSQL += ",TotalOfficialFees ";
                sSQL += ",TotalSalePrice ";
                sSQL += ",TotalAmtFinanced ";
                sSQL += ",TotalFinanceCharge ";
                sSQL += ",TotalofPayments ";
                // Salesman1 through FIManager are read back with Convert.ToInt64, so their text in
                // the result has to be whole-number text.
                sSQL += ",Salesman1 ";
                sSQL += ",Salesman2 ";
                sSQL += ",Closer1 ";
                sSQL += ",Closer2 ";
                sSQL += ",FIManager ";
                sSQL += ",AllowSrvCont1 ";
                sSQL += ",AllowSrvCont2 ";
                sSQL += ",TSalesGross ";
                sSQL += ",TSalesComm ";
                sSQL += ",TSalesProfit ";
                sSQL += ",TFIGross ";
                sSQL += ",TFIComm ";
                sSQL += ",TFIProfit ";
                sSQL += ",TGrossAmt ";
                sSQL += ",TCommAmt ";
                // There is no comma before FROM, so the last column must stay last or the FROM
                // clause has to move with it.
                sSQL += ",TNetProfit ";
                // Every column comes from tblDealMain alone. Lookups through the stored IDs, such
                // as vehicle, customer or lender, are left to other code.
                sSQL += "FROM tblDealMain ";
                // lDealID is a long, so it is appended as digits with no quotes. DealID 7 gives
                // WHERE DealID = 7.
                sSQL += "WHERE DealID = " + this.lDealID;
                return sSQL;
            }
        }

        /// <summary>
        /// Builds the first of the two update statements. It covers the columns from VehID through
        /// TCreditDisability. ReturnUpdate2DealMainSQL covers the rest, so between them every
        /// column except DealID is written. A new column must go into exactly one of the two
        /// statements, or it will never be saved.
        /// </summary>
        private string ReturnUpdate1DealMainSQL
        {
            get
            {
                // The update starts from an empty string and gains one SET entry per column, in
                // the same order as the field declarations.
                string sSQL = "";
                // The update statement changes every listed column on each save, not only the ones
                // that changed. A field this object never loaded, or never set, is written back as
                // its current in-memory value.
                sSQL += "Update ";
                // Both update statements and the insert, select and delete all name tblDealMain
                // directly. A change of table name has to be made in all five.
                sSQL += "tblDealMain ";
                sSQL += "Set ";
                // The first entry starts with a space rather than a comma, and it must stay first
                // for the same reason.
                sSQL += " VehID = " + lVehID;
                sSQL += ", Trade1VehID = " + lTrade1VehID;
                sSQL += ", Trade2VehID = " + lTrade2VehID;
                sSQL += ", CustomerID = " + lCustomerID;
                sSQL += ", CoCustomerID = " + lCoCustomerID;
                sSQL += ", OffialFeeID = " + lOffialFeeID;
                sSQL += ", InsuranceID = " + lInsuranceID;
                sSQL += ", DealFeesID = " + lDealFeesID;
                sSQL += ", DealFinanceID = " + lDealFinanceID;
                sSQL += ", LenderID = " + lLenderID;
                sSQL += ", SourceID = " + lSourceID;
                // GapInsID is the last of the long IDs in this statement. The strings and dates
                // that follow need quoting, which is why their lines differ in shape.
                sSQL += ", GapInsID = " + lGapInsID;
                // String columns are wrapped in single quotes after SqlText. A DealType of Owner's
                // pick becomes DealType = 'Owner''s pick'.
                sSQL += ", DealType = " + "'" + SqlText(sDealType) + "'";
                sSQL += ", DealStatus = " + "'" + SqlText(sDealStatus) + "'";
                // The date is put into the statement as invariant yyyy-MM-dd HH:mm:ss text,
                // whatever the current culture.
                sSQL += ", SalesDate = " + "'" + dSalesDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                // Longs are placed into the statement through their default ToString. Doubles go
                // through SqlNum, which always writes a period as the decimal separator. The
                // same applies to every numeric value in the update and insert statements.
                sSQL += ", TaxRate = " + SqlNum(dTaxRate);
                sSQL += ", TaxCounty = " + "'" + SqlText(sTaxCounty) + "'";
                sSQL += ", TTax = " + SqlNum(dTTax);
                sSQL += ", LienHolder = " + "'" + SqlText(sLienHolder) + "'";
                sSQL += ", ToWhom = " + "'" + SqlText(sToWhom) + "'";
                sSQL += ", Refference = " + "'" + SqlText(sRefference) + "'";
                // Uses the same invariant layout as SalesDate, so both date columns are written in
                // one format. A value taken from DateTime.Today gives a time part of 00:00:00.
                sSQL += ", LoanFirstDueDate = " + "'" + dLoanFirstDueDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                // LoanFreq and LoanTerm are quoted like the other strings, even when their text is
                // digits.
                sSQL += ", LoanFreq = " + "'" + SqlText(sLoanFreq) + "'";
                sSQL += ", LoanTerm = " + "'" + SqlText(sLoanTerm) + "'";
                // Each rate is written exactly as held, with no rounding. SqlNum only fixes the
                // decimal separator and does not change the number.
                sSQL += ", LoanIntRate = " + SqlNum(dLoanIntRate);
                sSQL += ", LoanAddOnRate = " + SqlNum(dLoanAddOnRate);
                sSQL += ", PaymentAmount = " + SqlNum(dPaymentAmount);
                sSQL += ", LastPaymentAmount = " + SqlNum(dLastPaymentAmount);
                sSQL += ", TAskingPrice = " + SqlNum(dTAskingPrice);
                sSQL += ", TCashDown = " + SqlNum(dTCashDown);
                sSQL += ", TMFRRebates = " + SqlNum(dTMFRRebates);
                sSQL += ", TMisc = " + SqlNum(dTMisc);
                sSQL += ", TAssessories = " + SqlNum(dTAssessories);
                sSQL += ", TDefeeredDown = " + SqlNum(dTDefeeredDown);
                sSQL += ", TTradeIns = " + SqlNum(dTTradeIns);
                sSQL += ", TPayOff = " + SqlNum(dTPayOff);
                sSQL += ", TNetTrade = " + SqlNum(dTNetTrade);
                sSQL += ", TPaidOther = " + SqlNum(dTPaidOther);
                sSQL += ", TGAPIns = " + SqlNum(dTGAPIns);
                sSQL += ", TOfficiaFees = " + SqlNum(dTOfficiaFees);
                sSQL += ", TSellerFees = " + SqlNum(dTSellerFees);
                sSQL += ", TServiceCon1 = " + SqlNum(dTServiceCon1);
                sSQL += ", TServiceCon2 = " + SqlNum(dTServiceCon2);
                sSQL += ", TVehIns = " + SqlNum(dTVehIns);
                // The trailing space keeps the last value apart from the WHERE keyword. Without
                // it, the number runs straight into WHERE and the statement no longer parses.
                sSQL += ", TCreditDisability = " + SqlNum(dTCreditDisability) + " ";
                // Only the row whose DealID equals this object's DealID is changed. A fresh object
                // still has DealID 0, so the statement matches only a row whose DealID is 0.
                sSQL += "WHERE DealID = " + this.lDealID;

                // The caller receives the finished text. Nothing is sent to the database until
                // RunDealUpdate1 hands it to the data layer.
                return sSQL;
            }
        }

        /// <summary>
        /// Builds the second update statement. It covers the columns from SellerFeeID through
        /// TNetProfit. It shares nothing with the first statement, so the two can run in either
        /// order without one overwriting the other's columns.
        /// </summary>
        private string ReturnUpdate2DealMainSQL
        {
            get
            {
                // Built the same way as the first update, but over the other half of the fields,
                // with its own SET list and its own WHERE clause.
                string sSQL = "";
                sSQL += "Update ";
                sSQL += "tblDealMain ";
                sSQL += "Set ";
                // The first entry has no leading comma, unlike the entries after it. Moving a
                // different entry to the top means removing its comma.
                sSQL += "SellerFeeID = " + lSellerFeeID;
                sSQL += ", ServiceCon1ID = " + lServiceCon1ID;
                sSQL += ", ServiceCon2ID = " + lServiceCon2ID;
                sSQL += ", CreditDisabilityID = " + lCreditDisabilityID;
                sSQL += ", CreditAppID = " + lCreditAppID;
                sSQL += ", TradeInID = " + lTradeInID;
                // The Allow fields are doubles, so each goes through SqlNum like the amounts that
                // follow.
                sSQL += ", AllowPaidOther = " + SqlNum(dAllowPaidOther);
                sSQL += ", AllowFinChrg = " + SqlNum(dAllowFinChrg);
                sSQL += ", AllowFlatAmt = " + SqlNum(dAllowFlatAmt);
                sSQL += ", AllowCreditLife = " + SqlNum(dAllowCreditLife);
                sSQL += ", AllowAHDisability = " + SqlNum(dAllowAHDisability);
                sSQL += ", AllowVehIns = " + SqlNum(dAllowVehIns);
                sSQL += ", AllowGAPIns = " + SqlNum(dAllowGAPIns);
                sSQL += ", DealRecapDealerPack = " + SqlNum(dDealRecapDealerPack);
                sSQL += ", DealRecapBankDiscount = " + SqlNum(dDealRecapBankDiscount);
                sSQL += ", SalesCommRep1Comm = " + SqlNum(dSalesCommRep1Comm);
                sSQL += ", SalesCommRep1Flat = " + SqlNum(dSalesCommRep1Flat);
                sSQL += ", SalesCommRep1Amount = " + SqlNum(dSalesCommRep1Amount);
                sSQL += ", SalesCommRep1Comm2 = " + SqlNum(dSalesCommRep1Comm2);
                sSQL += ", SalesCommRep1Flat2 = " + SqlNum(dSalesCommRep1Flat2);
                sSQL += ", SalesCommRep1Amount2 = " + SqlNum(dSalesCommRep1Amount2);
                sSQL += ", SalesCommCloser1Comm = " + SqlNum(dSalesCommCloser1Comm);
                sSQL += ", SalesCommCloser1Flat = " + SqlNum(dSalesCommCloser1Flat);
                sSQL += ", SalesCommCloser1Amount = " + SqlNum(dSalesCommCloser1Amount);
                sSQL += ", SalesCommCloser1Comm2 = " + SqlNum(dSalesCommCloser1Comm2);
                sSQL += ", SalesCommCloser1Flat2 = " + SqlNum(dSalesCommCloser1Flat2);
                sSQL += ", SalesCommCloser1Amount2 = " + SqlNum(dSalesCommCloser1Amount2);
                // Written as held. Nothing here checks that it equals the sum of the rep and
                // closer amounts above.
                sSQL += ", TotalSalesCommission = " + SqlNum(dTotalSalesCommission);
                sSQL += ", BackCommFinChrg = " + SqlNum(dBackCommFinChrg);
                sSQL += ", BackCommCreditLife = " + SqlNum(dBackCommCreditLife);
                sSQL += ", BackCommAHDisability = " + SqlNum(dBackCommAHDisability);
                sSQL += ", BackCommVehIns = " + SqlNum(dBackCommVehIns);
                sSQL += ", BackCommSrvCon1 = " + SqlNum(dBackCommSrvCon1);
                sSQL += ", BackCommSrvCon2 = " + SqlNum(dBackCommSrvCon2);
                sSQL += ", BackCommPaidOther = " + SqlNum(dBackCommPaidOther);
                sSQL += ", BackCommGAPIns = " + SqlNum(dBackCommGAPIns);
                sSQL += ", BackCommFinChrgAmount = " + SqlNum(dBackCommFinChrgAmount);
                sSQL += ", BackCommCreditLifeAmount = " + SqlNum(dBackCommCreditLifeAmount);
                sSQL += ", BackCommAHDisabilityAmount = " + SqlNum(dBackCommAHDisabilityAmount);
                sSQL += ", BackCommVehInsAmount = " + SqlNum(dBackCommVehInsAmount);
                sSQL += ", BackCommSrvCon1Amount = " + SqlNum(dBackCommSrvCon1Amount);
                sSQL += ", BackCommSrvCon2Amount = " + SqlNum(dBackCommSrvCon2Amount);
                sSQL += ", BackCommPaidOtherAmount = " + SqlNum(dBackCommPaidOtherAmount);
                sSQL += ", BackCommGAPInsAmount = " + SqlNum(dBackCommGAPInsAmount);
                sSQL += ", BackTotalFICommission = " + SqlNum(dBackTotalFICommission);
                sSQL += ", VehProfit = " + SqlNum(dVehProfit);
                sSQL += ", TradeIn1Profit = " + SqlNum(dTradeIn1Profit);
                sSQL += ", TradeIn2Profit = " + SqlNum(dTradeIn2Profit);
                sSQL += ", AccessoryProfit = " + SqlNum(dAccessoryProfit);
                sSQL += ", PaidOtherProfit = " + SqlNum(dPaidOtherProfit);
                sSQL += ", FinanceChargeProfit = " + SqlNum(dFinanceChargeProfit);
                sSQL += ", CreditLifeProfit = " + SqlNum(dCreditLifeProfit);
                sSQL += ", AHDisabilityProfit = " + SqlNum(dAHDisabilityProfit);
                sSQL += ", VehInsProfit = " + SqlNum(dVehInsProfit);
                sSQL += ", SrvContract1Profit = " + SqlNum(dSrvContract1Profit);
                sSQL += ", SrvContract2Profit = " + SqlNum(dSrvContract2Profit);
                sSQL += ", GAPInsProfit = " + SqlNum(dGAPInsProfit);
                sSQL += ", FrontEndVehGross = " + SqlNum(dFrontEndVehGross);
                sSQL += ", FrontEndCommGross = " + SqlNum(dFrontEndCommGross);
                sSQL += ", FrontEndSalesGross = " + SqlNum(dFrontEndSalesGross);
                sSQL += ", BackEndReserve = " + SqlNum(dBackEndReserve);
                sSQL += ", BackEndFIGross = " + SqlNum(dBackEndFIGross);
                sSQL += ", BackEndTotalGross = " + SqlNum(dBackEndTotalGross);
                sSQL += ", BackEndGrossProfit = " + SqlNum(dBackEndGrossProfit);
                sSQL += ", TotalCashPrice = " + SqlNum(dTotalCashPrice);
                sSQL += ", TotalInsPremiums = " + SqlNum(dTotalInsPremiums);
                sSQL += ", TotalAmtDown = " + SqlNum(dTotalAmtDown);
                sSQL += ", TotalOfficialFees = " + SqlNum(dTotalOfficialFees);
                sSQL += ", TotalSalePrice = " + SqlNum(dTotalSalePrice);
                sSQL += ", TotalAmtFinanced = " + SqlNum(dTotalAmtFinanced);
                sSQL += ", TotalFinanceCharge = " + SqlNum(dTotalFinanceCharge);
                sSQL += ", TotalofPayments = " + SqlNum(dTotalofPayments);
                // These IDs are longs, so they are appended with default ToString, which for a
                // long has no decimal or group separators. Keeping them out of SqlNum does not
                // change their text.
                sSQL += ", Salesman1 = " + lSalesman1;
                sSQL += ", Salesman2 = " + lSalesman2;
                sSQL += ", Closer1 = " + lCloser1;
                sSQL += ", Closer2 = " + lCloser2;
                sSQL += ", FIManager = " + lFIManager;
                sSQL += ", AllowSrvCont1 = " + SqlNum(dAllowSrvCont1);
                sSQL += ", AllowSrvCont2 = " + SqlNum(dAllowSrvCont2);
                sSQL += ", TSalesGross = " + SqlNum(dTSalesGross);
                sSQL += ", TSalesComm = " + SqlNum(dTSalesComm);
                sSQL += ", TSalesProfit = " + SqlNum(dTSalesProfit);
                sSQL += ", TFIGross = " + SqlNum(dTFIGross);
                sSQL += ", TFIComm = " + SqlNum(dTFIComm);
                sSQL += ", TFIProfit = " + SqlNum(dTFIProfit);
                sSQL += ", TGrossAmt = " + SqlNum(dTGrossAmt);
                sSQL += ", TCommAmt = " + SqlNum(dTCommAmt);
                // TNetProfit is the last entry of the SET list. The WHERE clause is added
                // immediately after it.
                sSQL += ", TNetProfit = " + SqlNum(dTNetProfit);
                // The leading space separates TNetProfit's value from WHERE. Unlike the first
                // statement, the space is placed before the keyword here rather than after the
                // last value.
                sSQL += " WHERE DealID = " + this.lDealID;
                return sSQL;
            }
        }

        /// <summary>
        /// Builds the insert statement for a new deal. DealID is left out of the column list, so
        /// the database supplies the new number. InsertDealMain then reads that number back. The
        /// column list and the Values list are matched by position only. Adding, removing or
        /// reordering an entry in one list without the same change in the other shifts every later
        /// value into the wrong column, or makes the counts differ.
        /// </summary>
        private string ReturnInsertDealMainSQL
        {
            get
            {
                string sSQL = "";
                // Every column other than DealID is given an explicit value, so the insert does
                // not depend on a column default for any of them.
                sSQL += "Insert Into ";
                sSQL += "tblDealMain ";
                sSQL += "( ";
                // VehID opens the column list without a comma, which matches the opening value in
                // the Values list.
                sSQL += "VehID ";
                // Each further column name starts with a comma, which stands for the separator
                // before it. Only the first name has none.
                sSQL += ",Trade1VehID ";
                sSQL += ",Trade2VehID ";
                sSQL += ",CustomerID ";
                sSQL += ",CoCustomerID ";
                sSQL += ",OffialFeeID ";
                sSQL += ",InsuranceID ";
                sSQL += ",DealFeesID ";
                sSQL += ",DealFinanceID ";
                sSQL += ",LenderID ";
                sSQL += ",SourceID ";
                sSQL += ",GapInsID ";
                sSQL += ",DealType ";
                sSQL += ",DealStatus ";
                sSQL += ",SalesDate ";
                sSQL += ",TaxRate ";
                sSQL += ",TaxCounty ";
                sSQL += ",TTax ";
                sSQL += ",LienHolder ";
                sSQL += ",ToWhom ";
                sSQL += ",Refference ";
                sSQL += ",LoanFirstDueDate ";
                sSQL += ",LoanFreq ";
                sSQL += ",LoanTerm ";
                sSQL += ",LoanIntRate ";
                sSQL += ",LoanAddOnRate ";
                sSQL += ",PaymentAmount ";
                sSQL += ",LastPaymentAmount ";
                sSQL += ",TAskingPrice ";
                sSQL += ",TCashDown ";
                sSQL += ",TMFRRebates ";
                sSQL += ",TMisc ";
                sSQL += ",TAssessories ";
                sSQL += ",TDefeeredDown ";
                sSQL += ",TTradeIns ";
                sSQL += ",TPayOff ";
                sSQL += ",TNetTrade ";
                sSQL += ",TPaidOther ";
                sSQL += ",TGAPIns ";
                sSQL += ",TOfficiaFees ";
                sSQL += ",TSellerFees ";
                sSQL += ",TServiceCon1 ";
                sSQL += ",TServiceCon2 ";
                sSQL += ",TVehIns ";
                sSQL += ",TCreditDisability ";
                sSQL += ",SellerFeeID ";
                sSQL += ",ServiceCon1ID ";
                sSQL += ",ServiceCon2ID ";
                sSQL += ",CreditDisabilityID ";
                sSQL += ",CreditAppID ";
                sSQL += ",TradeInID ";
                sSQL += ",AllowPaidOther ";
                sSQL += ",AllowFinChrg ";
                sSQL += ",AllowFlatAmt ";
                sSQL += ",AllowCreditLife ";
                sSQL += ",AllowAHDisability ";
                sSQL += ",AllowVehIns ";
                sSQL += ",AllowGAPIns ";
                sSQL += ",DealRecapDealerPack ";
                sSQL += ",DealRecapBankDiscount ";
                sSQL += ",SalesCommRep1Comm ";
                sSQL += ",SalesCommRep1Flat ";
                sSQL += ",SalesCommRep1Amount ";
                sSQL += ",SalesCommRep1Comm2 ";
                sSQL += ",SalesCommRep1Flat2 ";
                sSQL += ",SalesCommRep1Amount2 ";
                sSQL += ",SalesCommCloser1Comm ";
                sSQL += ",SalesCommCloser1Flat ";
                sSQL += ",SalesCommCloser1Amount ";
                sSQL += ",SalesCommCloser1Comm2 ";
                sSQL += ",SalesCommCloser1Flat2 ";
                sSQL += ",SalesCommCloser1Amount2 ";
                sSQL += ",TotalSalesCommission ";
                sSQL += ",BackCommFinChrg ";
                sSQL += ",BackCommCreditLife ";
                sSQL += ",BackCommAHDisability ";
                sSQL += ",BackCommVehIns ";
                sSQL += ",BackCommSrvCon1 ";
                sSQL += ",BackCommSrvCon2 ";
                sSQL += ",BackCommPaidOther ";
                sSQL += ",BackCommGAPIns ";
                sSQL += ",BackCommFinChrgAmount ";
                sSQL += ",BackCommCreditLifeAmount ";
                sSQL += ",BackCommAHDisabilityAmount ";
                sSQL += ",BackCommVehInsAmount ";
                sSQL += ",BackCommSrvCon1Amount ";
                sSQL += ",BackCommSrvCon2Amount ";
                sSQL += ",BackCommPaidOtherAmount ";
                sSQL += ",BackCommGAPInsAmount ";
                sSQL += ",BackTotalFICommission ";
                sSQL += ",VehProfit ";
                sSQL += ",TradeIn1Profit ";
                sSQL += ",TradeIn2Profit ";
                sSQL += ",AccessoryProfit ";
                sSQL += ",PaidOtherProfit ";
                sSQL += ",FinanceChargeProfit ";
                sSQL += ",CreditLifeProfit ";
                sSQL += ",AHDisabilityProfit ";
                sSQL += ",VehInsProfit ";
                sSQL += ",SrvContract1Profit ";
                sSQL += ",SrvContract2Profit ";
                sSQL += ",GAPInsProfit ";
                sSQL += ",FrontEndVehGross ";
                sSQL += ",FrontEndCommGross ";
                sSQL += ",FrontEndSalesGross ";
                sSQL += ",BackEndReserve ";
                sSQL += ",BackEndFIGross ";
                sSQL += ",BackEndTotalGross ";
                sSQL += ",BackEndGrossProfit ";
                sSQL += ",TotalCashPrice ";
                sSQL += ",TotalInsPremiums ";
                sSQL += ",TotalAmtDown ";
                sSQL += ",TotalOfficialFees ";
                sSQL += ",TotalSalePrice ";
                sSQL += ",TotalAmtFinanced ";
                sSQL += ",TotalFinanceCharge ";
                sSQL += ",TotalofPayments ";
                sSQL += ",Salesman1 ";
                sSQL += ",Salesman2 ";
                sSQL += ",Closer1 ";
                sSQL += ",Closer2 ";
                sSQL += ",FIManager ";
                sSQL += ",AllowSrvCont1 ";
                sSQL += ",AllowSrvCont2 ";
                sSQL += ",TSalesGross ";
                sSQL += ",TSalesComm ";
                sSQL += ",TSalesProfit ";
                sSQL += ",TFIGross ";
                sSQL += ",TFIComm ";
                sSQL += ",TFIProfit ";
                sSQL += ",TGrossAmt ";
                sSQL += ",TCommAmt ";
                sSQL += ",TNetProfit ";
                // The column list ends here. The values that follow must appear in exactly this
                // order, beginning with VehID.
                sSQL += ")  ";
                sSQL += "Values ";
                sSQL += "( ";
                // The first value has no leading comma, which matches the first column in the list
                // above, which also has none.
                sSQL += this.lVehID;
                // The long IDs are appended after a comma and space as bare digits, in the same
                // order as their names in the column list.
                sSQL += ", " + lTrade1VehID;
                sSQL += ", " + lTrade2VehID;
                sSQL += ", " + lCustomerID;
                sSQL += ", " + lCoCustomerID;
                sSQL += ", " + lOffialFeeID;
                sSQL += ", " + lInsuranceID;
                sSQL += ", " + lDealFeesID;
                sSQL += ", " + lDealFinanceID;
                sSQL += ", " + lLenderID;
                sSQL += ", " + lSourceID;
                sSQL += ", " + lGapInsID;
                // String values are quoted and passed through SqlText. The extra space after the
                // closing quote does not affect the value stored.
                sSQL += ", " + "'" + SqlText(sDealType) + "' ";
                sSQL += ", " + "'" + SqlText(sDealStatus) + "' ";
                // Dates are quoted but not passed through SqlText. Their text is invariant
                // yyyy-MM-dd HH:mm:ss.
                sSQL += ", " + "'" + dSalesDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
                // TaxRate follows SalesDate here just as it does in the column list. Each value
                // must sit at the same position as its column.
                sSQL += ", " + SqlNum(dTaxRate);
                sSQL += ", " + "'" + SqlText(sTaxCounty) + "' ";
                sSQL += ", " + SqlNum(dTTax);
                sSQL += ", " + "'" + SqlText(sLienHolder) + "' ";
                sSQL += ", " + "'" + SqlText(sToWhom) + "' ";
                sSQL += ", " + "'" + SqlText(sRefference) + "' ";
                // LoanFirstDueDate is formatted exactly like SalesDate, quoted but not passed
                // through SqlText, because the fixed layout holds no single quote.
                sSQL += ", " + "'" + dLoanFirstDueDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
                sSQL += ", " + "'" + SqlText(sLoanFreq) + "' ";
                sSQL += ", " + "'" + SqlText(sLoanTerm) + "' ";
                sSQL += ", " + SqlNum(dLoanIntRate);
                sSQL += ", " + SqlNum(dLoanAddOnRate);
                sSQL += ", " + SqlNum(dPaymentAmount);
                sSQL += ", " + SqlNum(dLastPaymentAmount);
                sSQL += ", " + SqlNum(dTAskingPrice);
                sSQL += ", " + SqlNum(dTCashDown);
                sSQL += ", " + SqlNum(dTMFRRebates);
                sSQL += ", " + SqlNum(dTMisc);
                sSQL += ", " + SqlNum(dTAssessories);
                sSQL += ", " + SqlNum(dTDefeeredDown);
                sSQL += ", " + SqlNum(dTTradeIns);
                sSQL += ", " + SqlNum(dTPayOff);
                sSQL += ", " + SqlNum(dTNetTrade);
                sSQL += ", " + SqlNum(dTPaidOther);
                sSQL += ", " + SqlNum(dTGAPIns);
                sSQL += ", " + SqlNum(dTOfficiaFees);
                sSQL += ", " + SqlNum(dTSellerFees);
                sSQL += ", " + SqlNum(dTServiceCon1);
                sSQL += ", " + SqlNum(dTServiceCon2);
                sSQL += ", " + SqlNum(dTVehIns);
                // TCreditDisability ends the group the first update also writes. The insert then
                // carries on directly with the second update's group, starting at SellerFeeID, in
                // the same list.
                sSQL += ", " + SqlNum(dTCreditDisability);
                // From SellerFeeID onward, the values follow the same order as the second update's
                // SET entries and the matching column names above.
                sSQL += ", " + lSellerFeeID;
                sSQL += ", " + lServiceCon1ID;
                sSQL += ", " + lServiceCon2ID;
                sSQL += ", " + lCreditDisabilityID;
                sSQL += ", " + lCreditAppID;
                sSQL += ", " + lTradeInID;
                sSQL += ", " + SqlNum(dAllowPaidOther);
                sSQL += ", " + SqlNum(dAllowFinChrg);
                sSQL += ", " + SqlNum(dAllowFlatAmt);
                sSQL += ", " + SqlNum(dAllowCreditLife);
                sSQL += ", " + SqlNum(dAllowAHDisability);
                sSQL += ", " + SqlNum(dAllowVehIns);
                sSQL += ", " + SqlNum(dAllowGAPIns);
                sSQL += ", " + SqlNum(dDealRecapDealerPack);
                sSQL += ", " + SqlNum(dDealRecapBankDiscount);
                sSQL += ", " + SqlNum(dSalesCommRep1Comm);
                sSQL += ", " + SqlNum(dSalesCommRep1Flat);
                sSQL += ", " + SqlNum(dSalesCommRep1Amount);
                sSQL += ", " + SqlNum(dSalesCommRep1Comm2);
                sSQL += ", " + SqlNum(dSalesCommRep1Flat2);
                sSQL += ", " + SqlNum(dSalesCommRep1Amount2);
                sSQL += ", " + SqlNum(dSalesCommCloser1Comm);
                sSQL += ", " + SqlNum(dSalesCommCloser1Flat);
                sSQL += ", " + SqlNum(dSalesCommCloser1Amount);
                sSQL += ", " + SqlNum(dSalesCommCloser1Comm2);
                sSQL += ", " + SqlNum(dSalesCommCloser1Flat2);
                sSQL += ", " + SqlNum(dSalesCommCloser1Amount2);
                sSQL += ", " + SqlNum(dTotalSalesCommission);
                sSQL += ", " + SqlNum(dBackCommFinChrg);
                sSQL += ", " + SqlNum(dBackCommCreditLife);
                sSQL += ", " + SqlNum(dBackCommAHDisability);
                sSQL += ", " + SqlNum(dBackCommVehIns);
                sSQL += ", " + SqlNum(dBackCommSrvCon1);
                sSQL += ", " + SqlNum(dBackCommSrvCon2);
                sSQL += ", " + SqlNum(dBackCommPaidOther);
                sSQL += ", " + SqlNum(dBackCommGAPIns);
                sSQL += ", " + SqlNum(dBackCommFinChrgAmount);
                sSQL += ", " + SqlNum(dBackCommCreditLifeAmount);
                sSQL += ", " + SqlNum(dBackCommAHDisabilityAmount);
                sSQL += ", " + SqlNum(dBackCommVehInsAmount);
                sSQL += ", " + SqlNum(dBackCommSrvCon1Amount);
                sSQL += ", " + SqlNum(dBackCommSrvCon2Amount);
                sSQL += ", " + SqlNum(dBackCommPaidOtherAmount);
                sSQL += ", " + SqlNum(dBackCommGAPInsAmount);
                sSQL += ", " + SqlNum(dBackTotalFICommission);
                sSQL += ", " + SqlNum(dVehProfit);
                sSQL += ", " + SqlNum(dTradeIn1Profit);
                sSQL += ", " + SqlNum(dTradeIn2Profit);
                sSQL += ", " + SqlNum(dAccessoryProfit);
                sSQL += ", " + SqlNum(dPaidOtherProfit);
                sSQL += ", " + SqlNum(dFinanceChargeProfit);
                sSQL += ", " + SqlNum(dCreditLifeProfit);
                sSQL += ", " + SqlNum(dAHDisabilityProfit);
                sSQL += ", " + SqlNum(dVehInsProfit);
                sSQL += ", " + SqlNum(dSrvContract1Profit);
                sSQL += ", " + SqlNum(dSrvContract2Profit);
                sSQL += ", " + SqlNum(dGAPInsProfit);
                sSQL += ", " + SqlNum(dFrontEndVehGross);
                sSQL += ", " + SqlNum(dFrontEndCommGross);
                sSQL += ", " + SqlNum(dFrontEndSalesGross);
                sSQL += ", " + SqlNum(dBackEndReserve);
                sSQL += ", " + SqlNum(dBackEndFIGross);
                sSQL += ", " + SqlNum(dBackEndTotalGross);
                sSQL += ", " + SqlNum(dBackEndGrossProfit);
                sSQL += ", " + SqlNum(dTotalCashPrice);
                sSQL += ", " + SqlNum(dTotalInsPremiums);
                sSQL += ", " + SqlNum(dTotalAmtDown);
                sSQL += ", " + SqlNum(dTotalOfficialFees);
                sSQL += ", " + SqlNum(dTotalSalePrice);
                sSQL += ", " + SqlNum(dTotalAmtFinanced);
                sSQL += ", " + SqlNum(dTotalFinanceCharge);
                sSQL += ", " + SqlNum(dTotalofPayments);
                // Salesman1 through FIManager are appended as long digits in the middle of the
                // double values, matching their place in the column list.
                sSQL += ", " + lSalesman1;
                sSQL += ", " + lSalesman2;
                sSQL += ", " + lCloser1;
                sSQL += ", " + lCloser2;
                sSQL += ", " + lFIManager;
                sSQL += ", " + SqlNum(dAllowSrvCont1);
                sSQL += ", " + SqlNum(dAllowSrvCont2);
                sSQL += ", " + SqlNum(dTSalesGross);
                sSQL += ", " + SqlNum(dTSalesComm);
                sSQL += ", " + SqlNum(dTSalesProfit);
                sSQL += ", " + SqlNum(dTFIGross);
                sSQL += ", " + SqlNum(dTFIComm);
                sSQL += ", " + SqlNum(dTFIProfit);
                sSQL += ", " + SqlNum(dTGrossAmt);
                sSQL += ", " + SqlNum(dTCommAmt);
                // TNetProfit is the last value and carries no trailing comma, so the closing
                // parenthesis can follow it directly.
                sSQL += ", " + SqlNum(dTNetProfit);

                // Closes the Values list. The count of values must equal the count of columns
                // above.
                sSQL += ") ";

                // The caller gets the whole insert as one string. It runs only when InsertDealMain
                // passes it to InsertDataVistaDB.
                return sSQL;
            }
        }

        /// <summary>
        /// Removes only the row for the current DealID. No other table is touched here, so rows
        /// that the stored IDs point to, such as the vehicle or customer records, are left as they
        /// are.
        /// </summary>
        private string ReturnDeleteDealMainSQL
        {
            get
            {
                string sSQL = "";
                // The statement names only the table and the key. No other condition limits it, so
                // every row whose DealID equals the current value is removed.
                sSQL += "Delete ";
                sSQL += "FROM tblDealMain ";
                // On a fresh object DealID is still 0, so the statement targets DealID = 0. Set or
                // load DealID before calling DeleteDealMain.
                sSQL += "WHERE DealID = " + this.lDealID;
                return sSQL;
            }
        }

        /// <summary>
        /// Loads the deal named by DealID into this object's fields. Set DealID first. Only the
        /// first returned row is used. A column whose text is empty, as a database null gives
        /// through ToString, leaves its field unchanged. That field then keeps whatever it held
        /// before: the starting value, or a value from an earlier load or assignment. When no row
        /// comes back, or the read reports an error, every field stays as it was. On an error
        /// dtDataOut also keeps its earlier table, and ErrorReturn gets the error.
        /// </summary>
        public void SelectDealMain()
        {
            // The SQL is taken from the property at this moment, so it uses DealID as it stands
            // when the method starts.
            string sSQL = ReturnSelectDealMainSQL;
            // csGlobal is created here only to read its Conn property for the data object.
            csGlobal oGlobal = new csGlobal();
            // A new data object is made for each call. Its SQL, connection and results are not
            // reused by any later call.
            PrilaNia.csData oData = new PrilaNia.csData();
            System.Data.DataRow dr = null;
            // Every call builds a fresh connection string from csGlobal. The target database
            // therefore follows whatever csGlobal.Conn holds at the moment of the call.
            oData.ConnVistaDB = oGlobal.Conn;
            // Both the connection and the SQL are assigned before the fill call, which is the
            // order the data object is used in throughout this class.
            oData.SQL = sSQL;
            // FillDataTableVistaDB reports failure through ErrorReturn rather than by throwing, so
            // the check just below is the only sign that the read went wrong.
            oData.FillDataTableVistaDB();
            // The row is read only when the data layer reports no error. Otherwise DataOut is not
            // taken, so dtDataOut is left untouched.
            if (oData.ErrorReturn == "")
            {
                dtDataOut = oData.DataOut;
                // An empty result leaves all fields as they were. An unknown DealID therefore does
                // not reset the object.
                if (dtDataOut.Rows.Count != 0)
                {
                    // DealID is the filter, so at most the one matching row is expected. Any
                    // further rows would be ignored.
                    dr = dtDataOut.Rows[0];
                    // The empty-text test stands in for a null check. DBNull.ToString() gives "",
                    // and that would make Convert.ToInt64 throw.
                    if (dr["DealID"].ToString() != "")
                        { DealID = Convert.ToInt64(dr["DealID"].ToString()); }
                    // Each column after DealID follows the same pattern: turn the cell into text,
                    // skip it when empty, otherwise convert and assign. Each converted cell is
                    // turned into text twice, once for the test and once for the conversion.
                    if (dr["VehID"].ToString() != "")
                        { VehID = Convert.ToInt64(dr["VehID"].ToString()); }
                    if (dr["Trade1VehID"].ToString() != "")
                        { Trade1VehID = Convert.ToInt64(dr["Trade1VehID"].ToString()); }
                    if (dr["Trade2VehID"].ToString() != "")
                        { Trade2VehID = Convert.ToInt64(dr["Trade2VehID"].ToString()); }
                    if (dr["CustomerID"].ToString() != "")
                        { CustomerID = Convert.ToInt64(dr["CustomerID"].ToString()); }
                    if (dr["CoCustomerID"].ToString() != "")
                        { CoCustomerID = Convert.ToInt64(dr["CoCustomerID"].ToString()); }
                    if (dr["OffialFeeID"].ToString() != "")
                        { OffialFeeID = Convert.ToInt64(dr["OffialFeeID"].ToString()); }
                    if (dr["InsuranceID"].ToString() != "")
                        { InsuranceID = Convert.ToInt64(dr["InsuranceID"].ToString()); }
                    if (dr["DealFeesID"].ToString() != "")
                        { DealFeesID = Convert.ToInt64(dr["DealFeesID"].ToString()); }
                    if (dr["DealFinanceID"].ToString() != "")
                        { DealFinanceID = Convert.ToInt64(dr["DealFinanceID"].ToString()); }
                    if (dr["LenderID"].ToString() != "")
                        { LenderID = Convert.ToInt64(dr["LenderID"].ToString()); }
                    if (dr["SourceID"].ToString() != "")
                        { SourceID = Convert.ToInt64(dr["SourceID"].ToString()); }
                    // Convert.ToInt64 needs whole-number text. A cell whose text is 5 loads as 5,
                    // but text such as 5.0 throws FormatException. That stops the load partway,
                    // with the fields already assigned above keeping their new values.
                    if (dr["GapInsID"].ToString() != "")
                        { GapInsID = Convert.ToInt64(dr["GapInsID"].ToString()); }
                    // String columns are copied as they are. An empty value leaves the field at
                    // its prior value rather than setting it to "".
                    if (dr["DealType"].ToString() != "")
                        { DealType = dr["DealType"].ToString(); }
                    // Assignments go through the public setters, which only store the value, so
                    // the effect is the same as writing the field directly.
                    if (dr["DealStatus"].ToString() != "")
                        { DealStatus = dr["DealStatus"].ToString(); }
                    // The date is parsed from its text under the current culture. It has to be
                    // written and read with the same culture settings for the value to round-trip.
                    if (dr["SalesDate"].ToString() != "")
                        { SalesDate = Convert.ToDateTime(dr["SalesDate"].ToString()); }
                    // Doubles are parsed from their text under the current culture. A value
                    // written under a different decimal separator is read with a different
                    // meaning, or throws.
                    if (dr["TaxRate"].ToString() != "")
                        { TaxRate = Convert.ToDouble(dr["TaxRate"].ToString()); }
                    // TaxCounty is copied as text. An empty column keeps the prior value, so a
                    // county cleared in the table does not clear the field.
                    if (dr["TaxCounty"].ToString() != "")
                        { TaxCounty = dr["TaxCounty"].ToString(); }
                    if (dr["TTax"].ToString() != "")
                        { TTax = Convert.ToDouble(dr["TTax"].ToString()); }
                    if (dr["LienHolder"].ToString() != "")
                        { LienHolder = dr["LienHolder"].ToString(); }
                    if (dr["ToWhom"].ToString() != "")
                        { ToWhom = dr["ToWhom"].ToString(); }
                    if (dr["Refference"].ToString() != "")
                        { Refference = dr["Refference"].ToString(); }
                    // Loaded the same way as SalesDate. An empty cell keeps the date from
                    // construction or from an earlier assignment.
                    if (dr["LoanFirstDueDate"].ToString() != "")
                        { LoanFirstDueDate = Convert.ToDateTime(dr["LoanFirstDueDate"].ToString()); }
                    if (dr["LoanFreq"].ToString() != "")
                        { LoanFreq = dr["LoanFreq"].ToString(); }
                    // Loaded as text even when the column holds a number, so a term of 36 comes
                    // back as the string 36.
                    if (dr["LoanTerm"].ToString() != "")
                        { LoanTerm = dr["LoanTerm"].ToString(); }
                    if (dr["LoanIntRate"].ToString() != "")
                        { LoanIntRate = Convert.ToDouble(dr["LoanIntRate"].ToString()); }
                    if (dr["LoanAddOnRate"].ToString() != "")
                        { LoanAddOnRate = Convert.ToDouble(dr["LoanAddOnRate"].ToString()); }
                    if (dr["PaymentAmount"].ToString() != "")
                        { PaymentAmount = Convert.ToDouble(dr["PaymentAmount"].ToString()); }
                    if (dr["LastPaymentAmount"].ToString() != "")
                        { LastPaymentAmount = Convert.ToDouble(dr["LastPaymentAmount"].ToString()); }
                    if (dr["TAskingPrice"].ToString() != "")
                        { TAskingPrice = Convert.ToDouble(dr["TAskingPrice"].ToString()); }
                    if (dr["TCashDown"].ToString() != "")
                        { TCashDown = Convert.ToDouble(dr["TCashDown"].ToString()); }
                    if (dr["TMFRRebates"].ToString() != "")
                        { TMFRRebates = Convert.ToDouble(dr["TMFRRebates"].ToString()); }
                    if (dr["TMisc"].ToString() != "")
                        { TMisc = Convert.ToDouble(dr["TMisc"].ToString()); }
                    if (dr["TAssessories"].ToString() != "")
                        { TAssessories = Convert.ToDouble(dr["TAssessories"].ToString()); }
                    if (dr["TDefeeredDown"].ToString() != "")
                        { TDefeeredDown = Convert.ToDouble(dr["TDefeeredDown"].ToString()); }
                    if (dr["TTradeIns"].ToString() != "")
                        { TTradeIns = Convert.ToDouble(dr["TTradeIns"].ToString()); }
                    if (dr["TPayOff"].ToString() != "")
                        { TPayOff = Convert.ToDouble(dr["TPayOff"].ToString()); }
                    if (dr["TNetTrade"].ToString() != "")
                        { TNetTrade = Convert.ToDouble(dr["TNetTrade"].ToString()); }
                    if (dr["TPaidOther"].ToString() != "")
                        { TPaidOther = Convert.ToDouble(dr["TPaidOther"].ToString()); }
                    if (dr["TGAPIns"].ToString() != "")
                        { TGAPIns = Convert.ToDouble(dr["TGAPIns"].ToString()); }
                    if (dr["TOfficiaFees"].ToString() != "")
                        { TOfficiaFees = Convert.ToDouble(dr["TOfficiaFees"].ToString()); }
                    if (dr["TSellerFees"].ToString() != "")
                        { TSellerFees = Convert.ToDouble(dr["TSellerFees"].ToString()); }
                    if (dr["TServiceCon1"].ToString() != "")
                        { TServiceCon1 = Convert.ToDouble(dr["TServiceCon1"].ToString()); }
                    if (dr["TServiceCon2"].ToString() != "")
                        { TServiceCon2 = Convert.ToDouble(dr["TServiceCon2"].ToString()); }
                    if (dr["TVehIns"].ToString() != "")
                        { TVehIns = Convert.ToDouble(dr["TVehIns"].ToString()); }
                    if (dr["TCreditDisability"].ToString() != "")
                        { TCreditDisability = Convert.ToDouble(dr["TCreditDisability"].ToString()); }
                    // From here the reader follows the second update's columns, in the same order
                    // as the field declarations.
                    if (dr["SellerFeeID"].ToString() != "")
                        { SellerFeeID = Convert.ToInt64(dr["SellerFeeID"].ToString()); }
                    if (dr["ServiceCon1ID"].ToString() != "")
                        { ServiceCon1ID = Convert.ToInt64(dr["ServiceCon1ID"].ToString()); }
                    if (dr["ServiceCon2ID"].ToString() != "")
                        { ServiceCon2ID = Convert.ToInt64(dr["ServiceCon2ID"].ToString()); }
                    if (dr["CreditDisabilityID"].ToString() != "")
                        { CreditDisabilityID = Convert.ToInt64(dr["CreditDisabilityID"].ToString()); }
                    if (dr["CreditAppID"].ToString() != "")
                        { CreditAppID = Convert.ToInt64(dr["CreditAppID"].ToString()); }
                    if (dr["TradeInID"].ToString() != "")
                        { TradeInID = Convert.ToInt64(dr["TradeInID"].ToString()); }
                    if (dr["AllowPaidOther"].ToString() != "")
                        { AllowPaidOther = Convert.ToDouble(dr["AllowPaidOther"].ToString()); }
                    if (dr["AllowFinChrg"].ToString() != "")
                        { AllowFinChrg = Convert.ToDouble(dr["AllowFinChrg"].ToString()); }
                    if (dr["AllowFlatAmt"].ToString() != "")
                        { AllowFlatAmt = Convert.ToDouble(dr["AllowFlatAmt"].ToString()); }
                    if (dr["AllowCreditLife"].ToString() != "")
                        { AllowCreditLife = Convert.ToDouble(dr["AllowCreditLife"].ToString()); }
                    if (dr["AllowAHDisability"].ToString() != "")
                        { AllowAHDisability = Convert.ToDouble(dr["AllowAHDisability"].ToString()); }
                    if (dr["AllowVehIns"].ToString() != "")
                        { AllowVehIns = Convert.ToDouble(dr["AllowVehIns"].ToString()); }
                    if (dr["AllowGAPIns"].ToString() != "")
                        { AllowGAPIns = Convert.ToDouble(dr["AllowGAPIns"].ToString()); }
                    if (dr["DealRecapDealerPack"].ToString() != "")
                        { DealRecapDealerPack = Convert.ToDouble(dr["DealRecapDealerPack"].ToString()); }
                    if (dr["DealRecapBankDiscount"].ToString() != "")
                        { DealRecapBankDiscount = Convert.ToDouble(dr["DealRecapBankDiscount"].ToString()); }
                    if (dr["SalesCommRep1Comm"].ToString() != "")
                        { SalesCommRep1Comm = Convert.ToDouble(dr["SalesCommRep1Comm"].ToString()); }
                    if (dr["SalesCommRep1Flat"].ToString() != "")
                        { SalesCommRep1Flat = Convert.ToDouble(dr["SalesCommRep1Flat"].ToString()); }
                    if (dr["SalesCommRep1Amount"].ToString() != "")
                        { SalesCommRep1Amount = Convert.ToDouble(dr["SalesCommRep1Amount"].ToString()); }
                    if (dr["SalesCommRep1Comm2"].ToString() != "")
                        { SalesCommRep1Comm2 = Convert.ToDouble(dr["SalesCommRep1Comm2"].ToString()); }
                    if (dr["SalesCommRep1Flat2"].ToString() != "")
                        { SalesCommRep1Flat2 = Convert.ToDouble(dr["SalesCommRep1Flat2"].ToString()); }
                    if (dr["SalesCommRep1Amount2"].ToString() != "")
                        { SalesCommRep1Amount2 = Convert.ToDouble(dr["SalesCommRep1Amount2"].ToString()); }
                    if (dr["SalesCommCloser1Comm"].ToString() != "")
                        { SalesCommCloser1Comm = Convert.ToDouble(dr["SalesCommCloser1Comm"].ToString()); }
                    if (dr["SalesCommCloser1Flat"].ToString() != "")
                        { SalesCommCloser1Flat = Convert.ToDouble(dr["SalesCommCloser1Flat"].ToString()); }
                    if (dr["SalesCommCloser1Amount"].ToString() != "")
                        { SalesCommCloser1Amount = Convert.ToDouble(dr["SalesCommCloser1Amount"].ToString()); }
                    if (dr["SalesCommCloser1Comm2"].ToString() != "")
                        { SalesCommCloser1Comm2 = Convert.ToDouble(dr["SalesCommCloser1Comm2"].ToString()); }
                    if (dr["SalesCommCloser1Flat2"].ToString() != "")
                        { SalesCommCloser1Flat2 = Convert.ToDouble(dr["SalesCommCloser1Flat2"].ToString()); }
                    if (dr["SalesCommCloser1Amount2"].ToString() != "")
                        { SalesCommCloser1Amount2 = Convert.ToDouble(dr["SalesCommCloser1Amount2"].ToString()); }
                    // Like the other totals, the value is read back as stored. Nothing here
                    // compares it with the amounts loaded just above.
                    if (dr["TotalSalesCommission"].ToString() != "")
                        { TotalSalesCommission = Convert.ToDouble(dr["TotalSalesCommission"].ToString()); }
                    if (dr["BackCommFinChrg"].ToString() != "")
                        { BackCommFinChrg = Convert.ToDouble(dr["BackCommFinChrg"].ToString()); }
                    if (dr["BackCommCreditLife"].ToString() != "")
                        { BackCommCreditLife = Convert.ToDouble(dr["BackCommCreditLife"].ToString()); }
                    if (dr["BackCommAHDisability"].ToString() != "")
                        { BackCommAHDisability = Convert.ToDouble(dr["BackCommAHDisability"].ToString()); }
                    if (dr["BackCommVehIns"].ToString() != "")
                        { BackCommVehIns = Convert.ToDouble(dr["BackCommVehIns"].ToString()); }
                    if (dr["BackCommSrvCon1"].ToString() != "")
                        { BackCommSrvCon1 = Convert.ToDouble(dr["BackCommSrvCon1"].ToString()); }
                    if (dr["BackCommSrvCon2"].ToString() != "")
                        { BackCommSrvCon2 = Convert.ToDouble(dr["BackCommSrvCon2"].ToString()); }
                    if (dr["BackCommPaidOther"].ToString() != "")
                        { BackCommPaidOther = Convert.ToDouble(dr["BackCommPaidOther"].ToString()); }
                    if (dr["BackCommGAPIns"].ToString() != "")
                        { BackCommGAPIns = Convert.ToDouble(dr["BackCommGAPIns"].ToString()); }
                    if (dr["BackCommFinChrgAmount"].ToString() != "")
                        { BackCommFinChrgAmount = Convert.ToDouble(dr["BackCommFinChrgAmount"].ToString()); }
                    if (dr["BackCommCreditLifeAmount"].ToString() != "")
                        { BackCommCreditLifeAmount = Convert.ToDouble(dr["BackCommCreditLifeAmount"].ToString()); }
                    if (dr["BackCommAHDisabilityAmount"].ToString() != "")
                        { BackCommAHDisabilityAmount = Convert.ToDouble(dr["BackCommAHDisabilityAmount"].ToString()); }
                    if (dr["BackCommVehInsAmount"].ToString() != "")
                        { BackCommVehInsAmount = Convert.ToDouble(dr["BackCommVehInsAmount"].ToString()); }
                    if (dr["BackCommSrvCon1Amount"].ToString() != "")
                        { BackCommSrvCon1Amount = Convert.ToDouble(dr["BackCommSrvCon1Amount"].ToString()); }
                    if (dr["BackCommSrvCon2Amount"].ToString() != "")
                        { BackCommSrvCon2Amount = Convert.ToDouble(dr["BackCommSrvCon2Amount"].ToString()); }
                    if (dr["BackCommPaidOtherAmount"].ToString() != "")
                        { BackCommPaidOtherAmount = Convert.ToDouble(dr["BackCommPaidOtherAmount"].ToString()); }
                    if (dr["BackCommGAPInsAmount"].ToString() != "")
                        { BackCommGAPInsAmount = Convert.ToDouble(dr["BackCommGAPInsAmount"].ToString()); }
                    if (dr["BackTotalFICommission"].ToString() != "")
                        { BackTotalFICommission = Convert.ToDouble(dr["BackTotalFICommission"].ToString()); }
                    if (dr["VehProfit"].ToString() != "")
                        { VehProfit = Convert.ToDouble(dr["VehProfit"].ToString()); }
                    if (dr["TradeIn1Profit"].ToString() != "")
                        { TradeIn1Profit = Convert.ToDouble(dr["TradeIn1Profit"].ToString()); }
                    if (dr["TradeIn2Profit"].ToString() != "")
                        { TradeIn2Profit = Convert.ToDouble(dr["TradeIn2Profit"].ToString()); }
                    if (dr["AccessoryProfit"].ToString() != "")
                        { AccessoryProfit = Convert.ToDouble(dr["AccessoryProfit"].ToString()); }
                    if (dr["PaidOtherProfit"].ToString() != "")
                        { PaidOtherProfit = Convert.ToDouble(dr["PaidOtherProfit"].ToString()); }
                    if (dr["FinanceChargeProfit"].ToString() != "")
                        { FinanceChargeProfit = Convert.ToDouble(dr["FinanceChargeProfit"].ToString()); }
                    if (dr["CreditLifeProfit"].ToString() != "")
                        { CreditLifeProfit = Convert.ToDouble(dr["CreditLifeProfit"].ToString()); }
                    if (dr["AHDisabilityProfit"].ToString() != "")
                        { AHDisabilityProfit = Convert.ToDouble(dr["AHDisabilityProfit"].ToString()); }
                    if (dr["VehInsProfit"].ToString() != "")
                        { VehInsProfit = Convert.ToDouble(dr["VehInsProfit"].ToString()); }
                    if (dr["SrvContract1Profit"].ToString() != "")
                        { SrvContract1Profit = Convert.ToDouble(dr["SrvContract1Profit"].ToString()); }
                    if (dr["SrvContract2Profit"].ToString() != "")
                        { SrvContract2Profit = Convert.ToDouble(dr["SrvContract2Profit"].ToString()); }
                    if (dr["GAPInsProfit"].ToString() != "")
                        { GAPInsProfit = Convert.ToDouble(dr["GAPInsProfit"].ToString()); }
                    if (dr["FrontEndVehGross"].ToString() != "")
                        { FrontEndVehGross = Convert.ToDouble(dr["FrontEndVehGross"].ToString()); }
                    if (dr["FrontEndCommGross"].ToString() != "")
                        { FrontEndCommGross = Convert.ToDouble(dr["FrontEndCommGross"].ToString()); }
                    if (dr["FrontEndSalesGross"].ToString() != "")
                        { FrontEndSalesGross = Convert.ToDouble(dr["FrontEndSalesGross"].ToString()); }
                    if (dr["BackEndReserve"].ToString() != "")
                        { BackEndReserve = Convert.ToDouble(dr["BackEndReserve"].ToString()); }
                    if (dr["BackEndFIGross"].ToString() != "")
                        { BackEndFIGross = Convert.ToDouble(dr["BackEndFIGross"].ToString()); }
                    if (dr["BackEndTotalGross"].ToString() != "")
                        { BackEndTotalGross = Convert.ToDouble(dr["BackEndTotalGross"].ToString()); }
                    if (dr["BackEndGrossProfit"].ToString() != "")
                        { BackEndGrossProfit = Convert.ToDouble(dr["BackEndGrossProfit"].ToString()); }
                    if (dr["TotalCashPrice"].ToString() != "")
                        { TotalCashPrice = Convert.ToDouble(dr["TotalCashPrice"].ToString()); }
                    if (dr["TotalInsPremiums"].ToString() != "")
                        { TotalInsPremiums = Convert.ToDouble(dr["TotalInsPremiums"].ToString()); }
                    if (dr["TotalAmtDown"].ToString() != "")
                        { TotalAmtDown = Convert.ToDouble(dr["TotalAmtDown"].ToString()); }
                    if (dr["TotalOfficialFees"].ToString() != "")
                        { TotalOfficialFees = Convert.ToDouble(dr["TotalOfficialFees"].ToString()); }
                    if (dr["TotalSalePrice"].ToString() != "")
                        { TotalSalePrice = Convert.ToDouble(dr["TotalSalePrice"].ToString()); }
                    if (dr["TotalAmtFinanced"].ToString() != "")
                        { TotalAmtFinanced = Convert.ToDouble(dr["TotalAmtFinanced"].ToString()); }
                    if (dr["TotalFinanceCharge"].ToString() != "")
                        { TotalFinanceCharge = Convert.ToDouble(dr["TotalFinanceCharge"].ToString()); }
                    if (dr["TotalofPayments"].ToString() != "")
                        { TotalofPayments = Convert.ToDouble(dr["TotalofPayments"].ToString()); }
                    // Salesman1, Salesman2, Closer1, Closer2 and FIManager are read with
                    // Convert.ToInt64 like the other IDs, so they also need whole-number text.
                    if (dr["Salesman1"].ToString() != "")
                        { Salesman1 = Convert.ToInt64(dr["Salesman1"].ToString()); }
                    if (dr["Salesman2"].ToString() != "")
                        { Salesman2 = Convert.ToInt64(dr["Salesman2"].ToString()); }
                    if (dr["Closer1"].ToString() != "")
                        { Closer1 = Convert.ToInt64(dr["Closer1"].ToString()); }
                    if (dr["Closer2"].ToString() != "")
                        { Closer2 = Convert.ToInt64(dr["Closer2"].ToString()); }
                    if (dr["FIManager"].ToString() != "")
                        { FIManager = Convert.ToInt64(dr["FIManager"].ToString()); }
                    if (dr["AllowSrvCont1"].ToString() != "")
                        { AllowSrvCont1 = Convert.ToDouble(dr["AllowSrvCont1"].ToString()); }
                    if (dr["AllowSrvCont2"].ToString() != "")
                        { AllowSrvCont2 = Convert.ToDouble(dr["AllowSrvCont2"].ToString()); }
                    if (dr["TSalesGross"].ToString() != "")
                        { TSalesGross = Convert.ToDouble(dr["TSalesGross"].ToString()); }
                    if (dr["TSalesComm"].ToString() != "")
                        { TSalesComm = Convert.ToDouble(dr["TSalesComm"].ToString()); }
                    if (dr["TSalesProfit"].ToString() != "")
                        { TSalesProfit = Convert.ToDouble(dr["TSalesProfit"].ToString()); }
                    if (dr["TFIGross"].ToString() != "")
                        { TFIGross = Convert.ToDouble(dr["TFIGross"].ToString()); }
                    if (dr["TFIComm"].ToString() != "")
                        { TFIComm = Convert.ToDouble(dr["TFIComm"].ToString()); }
                    if (dr["TFIProfit"].ToString() != "")
                        { TFIProfit = Convert.ToDouble(dr["TFIProfit"].ToString()); }
                    if (dr["TGrossAmt"].ToString() != "")
                        { TGrossAmt = Convert.ToDouble(dr["TGrossAmt"].ToString()); }
                    if (dr["TCommAmt"].ToString() != "")
                        { TCommAmt = Convert.ToDouble(dr["TCommAmt"].ToString()); }
                    // TNetProfit is the last column read. Once it is assigned, every column named
                    // in the select has been handled.
                    if (dr["TNetProfit"].ToString() != "")
                        { TNetProfit = Convert.ToDouble(dr["TNetProfit"].ToString()); }
                }
            }
            else
            {
                // Assigned through the property, replacing any earlier message. A later select
                // that succeeds does not remove it.
                ErrorReturn = oData.ErrorReturn;
            }
            // Releases the reference. The data object is created anew for each call, so nothing is
            // shared between calls.
            oData = null;
        }

        /// <summary>
        /// Saves the deal in two separate statements, the first update and then the second. They
        /// run one after another and not as one unit. If the first fails, the second still runs, so
        /// a row can end up with only part of the changes. Both write to ErrorReturn. A failure in
        /// the second replaces the message from the first, so only the later message can be seen.
        /// ErrorReturn is not cleared beforehand, so a message from an earlier call stays when both
        /// updates succeed.
        /// </summary>
        public void UpdateDealMain()
        {
            // RunDealUpdate1 writes VehID through TCreditDisability. Its outcome has no effect on
            // whether the next line runs.
            RunDealUpdate1();
            // RunDealUpdate2 writes SellerFeeID through TNetProfit. DealID is written by neither
            // update and only selects the row.
            RunDealUpdate2();
        }

        /// <summary>
        /// Runs the first update statement. Any error text from the data layer is copied into
        /// ErrorReturn. On success, ErrorReturn is left as it was.
        /// </summary>
        private void RunDealUpdate1()
        {
            // The statement text is fixed here from the current field values. Any change made to
            // the object after this point is not included in it.
            string sSQL = ReturnUpdate1DealMainSQL;
            // A new csGlobal is created only to read Conn, as in each of the other methods.
            csGlobal oGlobal = new csGlobal();
            PrilaNia.csData oData = new PrilaNia.csData();

            // The connection is assigned before the SQL and before the update call, which is the
            // same order every method in this class uses.
            oData.ConnVistaDB = oGlobal.Conn;
            oData.SQL = sSQL;
            // UpdateDataVistaDB reports failure through its ErrorReturn. The method returns
            // normally either way, so callers must check this object's ErrorReturn to know whether
            // the save worked.
            oData.UpdateDataVistaDB();
            if (oData.ErrorReturn != "")
            {
                // Assigned through the property, so this message is in place when RunDealUpdate2
                // starts, and it stays there unless the second update reports one too.
                ErrorReturn = oData.ErrorReturn;
            }
            // Drops the only reference this method holds to the data object.
            oData = null;
        }

        /// <summary>
        /// Runs the second update statement. An error here overwrites any message the first update
        /// left in ErrorReturn.
        /// </summary>
        private void RunDealUpdate2()
        {
            // Built only when this method runs, after the first update has already been sent, from
            // the same field values that update used.
            string sSQL = ReturnUpdate2DealMainSQL;
            csGlobal oGlobal = new csGlobal();
            PrilaNia.csData oData = new PrilaNia.csData();

            oData.ConnVistaDB = oGlobal.Conn;
            // The second statement has its own WHERE clause, so it targets the same row as the
            // first only while DealID stays the same between the two calls.
            oData.SQL = sSQL;
            // The two updates use separate data objects and connection strings, and nothing here
            // ties them to one transaction.
            oData.UpdateDataVistaDB();
            if (oData.ErrorReturn != "")
            {
                ErrorReturn = oData.ErrorReturn;
            }
            // Drops the reference, as the first update does. Nothing from this data object is kept
            // on the deal object.
            oData = null;
        }

        /// <summary>
        /// Adds this deal as a new row and stores the number the database gave it in DealID. Every
        /// field is written as it currently stands, including zeros for IDs that were never set.
        /// The DealID held before the call is not part of the statement. It is replaced only when
        /// the insert succeeds and returns at least one row.
        /// </summary>
        public void InsertDealMain()
        {
            // The statement contains every field as it stands, but not DealID. Calling
            // InsertDealMain twice on one object adds two rows with the same values, and DealID
            // ends up holding the second number.
            string sSQL = ReturnInsertDealMainSQL;
            csGlobal oGlobal = new csGlobal();
            // A new data object is made for the insert. The table it returns is the only source of
            // the new key.
            PrilaNia.csData oData = new PrilaNia.csData();
            // dr is declared here but only assigned when the insert returns rows.
            System.Data.DataRow dr = null;

            oData.ConnVistaDB = oGlobal.Conn;
            // The connection and the insert SQL are both set before InsertDataVistaDB runs.
            oData.SQL = sSQL;
            // InsertDataVistaDB is expected to return a table whose rows carry the new key. Only
            // that returned table is used to learn the new number.
            oData.InsertDataVistaDB();
            // The error test comes first. On failure neither DataOut nor DealID is touched.
            if (oData.ErrorReturn != "")
            {
                // Copied through the property, replacing any earlier message. DealID keeps the
                // number it held before the call.
                ErrorReturn = oData.ErrorReturn;
            }
            else
            {
                // On success the returned table also becomes DataOut. Whatever an earlier
                // SelectDealMain left there is replaced.
                dtDataOut = oData.DataOut;
                // With no rows returned, lDealID keeps its previous value. A caller that checks
                // only ErrorReturn could then keep the old number.
                if (dtDataOut.Rows.Count != 0)
                {
                    // The last row is taken, so when several rows come back, the newest one
                    // decides the number.
                    dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    // The new number is read from the first column of that row by position, not by
                    // name. It has to parse as a long, or Convert.ToInt64 throws.
                    lDealID = Convert.ToInt64(dr[0].ToString());
                }
            }
            // Released after both branches. Any new DealID read above is already stored in the
            // field.
            oData = null;

        }

        /// <summary>
        /// Deletes the row for the current DealID. It runs through UpdateDataVistaDB, the same call
        /// the updates use, because that call simply executes a statement that returns no rows. The
        /// object's fields are not cleared afterwards, so calling InsertDealMain next would add the
        /// same data again under a new number.
        /// </summary>
        public void DeleteDealMain()
        {
            // Built from DealID as it stands at the call. The deleted row is only the right one if
            // DealID was set or loaded first.
            string sSQL = ReturnDeleteDealMainSQL;
            csGlobal oGlobal = new csGlobal();
            // A new data object for the delete, configured in the same order as the updates.
            PrilaNia.csData oData = new PrilaNia.csData();

            oData.ConnVistaDB = oGlobal.Conn;
            // The delete SQL is set before UpdateDataVistaDB runs it.
            oData.SQL = sSQL;
            // Deleting a DealID that does not exist is not reported here. Only errors the data
            // layer itself returns reach ErrorReturn.
            oData.UpdateDataVistaDB();
            // Only a non-empty message from the data layer counts as failure here. A delete that
            // removes no row looks the same as one that removes a row.
            if (oData.ErrorReturn != "")
            {
                // Copied into ErrorReturn, replacing any earlier message. The object's fields stay
                // loaded either way.
                ErrorReturn = oData.ErrorReturn;
            }
            // Drops the data object. The deal object itself keeps all its values, including
            // DealID, after the delete.
            oData = null;
        }
    }
}
