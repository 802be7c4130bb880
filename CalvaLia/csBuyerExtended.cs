/*
 * Keeps one extended customer record in memory and moves it to and from tblCustomersExtended,
 * keyed by CustomerID. A caller sets CustomerID and then either calls SelectCustomersExtended to
 * copy the first matching row into the properties, or fills the properties and calls the insert,
 * update or delete method. Each of those methods takes its statement text from the matching
 * Return...SQL property, which builds it from the current field values at the moment it is read.
 * The text goes to a new csData object, together with the connection read from a new csGlobal.
 * Fetched tables land in DataOut, the insert also sets ExtCustomerID, and a data layer failure is
 * copied into ErrorReturn, which no method clears.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using System.Globalization;

using PrilaNia;

namespace CalvaLia
{
	/// <summary>
	/// Summary description for csBuyerExtended.
	/// </summary>
	public class csBuyerExtended
	{

		#region Constructors and Destructors
		/// <summary>
		/// Does nothing itself, so every starting value comes from the field initializers, which
		/// run when the object is constructed. MortDtPurchased therefore starts as the date on
		/// which the object was built, not the date on which it is saved. An object created before
		/// midnight and inserted after it stores the earlier day.
		/// </summary>
		public csBuyerExtended()
		{
		}
		#endregion
		#region Properties
		/// <summary>
		/// Holds the last database error message. It is empty until a call fails, and it is never
		/// reset by this class.
		/// </summary>
		private string sErrorReturn = "";

        /// <summary>
        /// This is the first of three employment blocks. Occupation appears only here, and the
        /// eight names from Employer to Months repeat with suffix 1 and with suffix 2. Besides its
        /// field and property, each of these values is named in five places: the select list, the
        /// update set list, the insert column list, the insert values list and the row copy in
        /// SelectCustomersExtended. A new field needs all five edits to round-trip.
        /// </summary>
        private string sOccupation = "";
        private string sEmployer = "";
        private string sAddress = "";
        private string sCity = "";
        private string sState = "";
        private string sPostal = "";
        private string sPhone = "";
        /// <summary>
        /// Years and Months are kept as text and stored quoted, in the same way as the other string
        /// fields, not as numbers.
        /// </summary>
        private string sYears = "";
        private string sMonths = "";
        /// <summary>
        /// The suffix 1 block has the same layout as the unsuffixed employer fields and is stored
        /// in the columns ending in 1. Nothing in this class ties the blocks together or requires
        /// one to be filled before another, so an empty block is simply written as empty strings.
        /// </summary>
        private string sEmployer1 = "";
        private string sAddress1 = "";
        private string sCity1 = "";
        private string sState1 = "";
        private string sPostal1 = "";
        private string sPhone1 = "";
        private string sYears1 = "";
        private string sMonths1 = "";
        /// <summary>
        /// The suffix 2 block follows the same rules as the other two. Each field starts as an
        /// empty string and, when left unset, is written as '' in both the insert and the update.
        /// </summary>
        private string sEmployer2 = "";
        private string sAddress2 = "";
        private string sCity2 = "";
        private string sState2 = "";
        private string sPostal2 = "";
        private string sPhone2 = "";
        private string sYears2 = "";
        private string sMonths2 = "";
        /// <summary>
        /// The Mort fields mix types. The four strings here are written quoted, the six doubles and
        /// one Int64 declared with the numeric fields are written as bare numbers, and the single
        /// DateTime is written as quoted text, for twelve Mort columns in each statement.
        /// </summary>
        private string sMortName = "";
        private string sMortType = "";
        private string sMortAddress = "";
        private string sMortAcctNum = "";
        /// <summary>
        /// The default is today's date rather than DateTime.MinValue, so a record saved without
        /// setting it stores the save date.
        /// </summary>
        private DateTime dMortDtPurchased = System.DateTime.Today;
        /// <summary>
        /// This is the first of three OCL blocks: no suffix, suffix 1 and suffix 2. Each block has
        /// five strings declared here and a Balance and a Pmt double declared with the numeric
        /// fields below. In every statement the five strings come first, in this order, and the two
        /// numbers follow.
        /// </summary>
        private string sOCLType = "";
        private string sOCLName = "";
        private string sOCLStatus = "";
        private string sOCLAddress = "";
        private string sOCLAcctNum = "";
        private string sOCLType1 = "";
        private string sOCLName1 = "";
        private string sOCLStatus1 = "";
        private string sOCLAddress1 = "";
        private string sOCLAcctNum1 = "";
        private string sOCLType2 = "";
        private string sOCLName2 = "";
        private string sOCLStatus2 = "";
        private string sOCLAddress2 = "";
        private string sOCLAcctNum2 = "";
        /// <summary>
        /// There are two CVL blocks, this one and suffix 1. Each has three strings here and a
        /// Payment double below, and in the statements the Payment column follows the matching
        /// Address column.
        /// </summary>
        private string sCVLName = "";
        private string sCVLAcctNum = "";
        private string sCVLAddress = "";
        private string sCVLName1 = "";
        private string sCVLAcctNum1 = "";
        private string sCVLAddress1 = "";
        /// <summary>
        /// There are two PF blocks, this one and suffix 1. Each has eight strings in the same shape
        /// as the employer blocks, from Name through Months, and every one of them is written
        /// quoted, even when it holds only digits.
        /// </summary>
        private string sPFName = "";
        private string sPFAddress = "";
        private string sPFCity = "";
        private string sPFState = "";
        private string sPFPostal = "";
        private string sPFPhone = "";
        private string sPFYears = "";
        private string sPFMonths = "";
        /// <summary>
        /// The suffix 1 PF block is the last group in every column list. PFMonths1 therefore closes
        /// the select list, the update set list and both insert lists, and a column appended after
        /// it must go into each of them.
        /// </summary>
        private string sPFName1 = "";
        private string sPFAddress1 = "";
        private string sPFCity1 = "";
        private string sPFState1 = "";
        private string sPFPostal1 = "";
        private string sPFPhone1 = "";
        private string sPFYears1 = "";
        private string sPFMonths1 = "";

        /// <summary>
        /// Set by the select, fill and insert calls. It is null until one of them succeeds.
        /// </summary>
        private DataTable dtDataOut;
        /// <summary>
        /// Assigned by the database on insert, and read back by SelectCustomersExtended and
        /// InsertCustomersExtended. It is not used in any WHERE clause here.
        /// </summary>
        private Int64 lExtCustomerID;
        /// <summary>
        /// The key every statement filters on. It must be set before any select, update, insert or
        /// delete, and its default of 0 targets CustomerID 0.
        /// </summary>
        private Int64 lCustomerID;
        /// <summary>
        /// The numeric fields default to 0 and are written unquoted. A record saved without them
        /// stores 0, not NULL.
        /// </summary>
        private double dMortBalance;
        private double dMortPayment;
        /// <summary>
        /// MortHomeAge is the only Int64 among the record's data fields. It is appended by plain
        /// concatenation rather than an invariant ToString, because whole numbers carry no decimal
        /// separator. For example, 35 appears as MortHomeAge = 35.
        /// </summary>
        private Int64 lMortHomeAge;
        private double dMortCost;
        private double dMortValue;
        private double dMort2ndAmt;
        private double dMort2ndPmt;
        /// <summary>
        /// The OCL Balance and Pmt values pair with the OCL strings by suffix. For example,
        /// OCLBalance1 and OCLPmt1 belong with OCLType1 through OCLAcctNum1 and are written right
        /// after OCLAcctNum1 in every statement.
        /// </summary>
        private double dOCLBalance;
        private double dOCLPmt;
        private double dOCLBalance1;
        private double dOCLPmt1;
        private double dOCLBalance2;
        private double dOCLPmt2;
        /// <summary>
        /// CVLPayment is written right after CVLAddress, and CVLPayment1 right after CVLAddress1,
        /// in the update and in both insert lists.
        /// </summary>
        private double dCVLPayment;
        private double dCVLPayment1;

        /// <summary>
        /// This is the shared output slot for SelectCustomersExtended, FillCustomersExtendedTable
        /// and InsertCustomersExtended. Each replaces it only when the data layer reports no error,
        /// so after a failure it still holds the table from an earlier call, or null on a fresh
        /// object. UpdateCustomersExtended and DeleteCustomersExtended never touch it.
        /// </summary>
        public DataTable DataOut
		{
			set
			{
				dtDataOut = value;
			}
			get
			{
				return dtDataOut;
			}
		}
		/// <summary>
		/// The setter is public so that a caller can reset the text. The methods write to it only
		/// in their failure branches, and they copy the data layer's message unchanged.
		/// </summary>
		public string ErrorReturn
		{
			set{sErrorReturn = value;}
			get{return sErrorReturn;}
		}
		/// <summary>
		/// Assigning this property has no effect on any statement. The insert omits the column and
		/// the update's set list does not name it, so this class never writes ExtCustomerID to the
		/// table.
		/// </summary>
		public Int64 ExtCustomerID
		{
			set{lExtCustomerID = value;}
			get{return lExtCustomerID;}
		}
		/// <summary>
		/// Every statement appends this value as bare digits. For example, 42 gives WHERE
		/// CustomerID = 42. SelectCustomersExtended also assigns it back from the fetched row,
		/// which leaves it equal to the value it searched for.
		/// </summary>
		public Int64	CustomerID
		{
			set
			{
				lCustomerID = value;
			}
			get
			{
				return lCustomerID;
			}
		}
        /// <summary>
        /// The string properties do no checking. Null, long or quote-bearing text is accepted here,
        /// and only SqlText, when a statement is built, turns null into an empty string and doubles
        /// the quotes.
        /// </summary>
        public string Occupation
        {
            set { sOccupation = value; }
            get { return sOccupation; }
        }
        public string Employer
        {
            set { sEmployer = value; }
            get { return sEmployer; }
        }
        public string Address
        {
            set { sAddress = value; }
            get { return sAddress; }
        }
        public string City
        {
            set { sCity = value; }
            get { return sCity; }
        }
        public string State
        {
            set { sState = value; }
            get { return sState; }
        }
        public string Postal
        {
            set { sPostal = value; }
            get { return sPostal; }
        }
        public string Phone
        {
            set { sPhone = value; }
            get { return sPhone; }
        }
        public string Years
        {
            set { sYears = value; }
            get { return sYears; }
        }
        public string Months
        {
            set { sMonths = value; }
            get { return sMonths; }
        }
        public string Employer1
        {
            set { sEmployer1 = value; }
            get { return sEmployer1; }
        }
        public string Address1
        {
            set { sAddress1 = value; }
            get { return sAddress1; }
        }
        public string City1
        {
            set { sCity1 = value; }
            get { return sCity1; }
        }
        public string State1
        {
            set { sState1 = value; }
            get { return sState1; }
        }
        public string Postal1
        {
            set { sPostal1 = value; }
            get { return sPostal1; }
        }
        public string Phone1
        {
            set { sPhone1 = value; }
            get { return sPhone1; }
        }
        public string Years1
        {
            set { sYears1 = value; }
            get { return sYears1; }
        }
        public string Months1
        {
            set { sMonths1 = value; }
            get { return sMonths1; }
        }
        public string Employer2
        {
            set { sEmployer2 = value; }
            get { return sEmployer2; }
        }
        public string Address2
        {
            set { sAddress2 = value; }
            get { return sAddress2; }
        }
        public string City2
        {
            set { sCity2 = value; }
            get { return sCity2; }
        }
        public string State2
        {
            set { sState2 = value; }
            get { return sState2; }
        }
        public string Postal2
        {
            set { sPostal2 = value; }
            get { return sPostal2; }
        }
        public string Phone2
        {
            set { sPhone2 = value; }
            get { return sPhone2; }
        }
        public string Years2
        {
            set { sYears2 = value; }
            get { return sYears2; }
        }
        public string Months2
        {
            set { sMonths2 = value; }
            get { return sMonths2; }
        }
        public string MortName
        {
            set { sMortName = value; }
            get { return sMortName; }
        }
        public string MortType
        {
            set { sMortType = value; }
            get { return sMortType; }
        }
        public string MortAddress
        {
            set { sMortAddress = value; }
            get { return sMortAddress; }
        }
        public string MortAcctNum
        {
            set { sMortAcctNum = value; }
            get { return sMortAcctNum; }
        }
        /// <summary>
        /// Doubles are written with the invariant culture, so the decimal point is always a period.
        /// For example, 1234.5 appears as 1234.5 even where the current culture would print 1234,5,
        /// which in the insert Values list would be read as two separate values and would shift
        /// every later column.
        /// </summary>
        public double MortBalance
        {
            set { dMortBalance = value; }
            get { return dMortBalance; }
        }
        public double MortPayment
        {
            set { dMortPayment = value; }
            get { return dMortPayment; }
        }
        /// <summary>
        /// Any DateTime is accepted. The statements keep the date and the time only to the whole
        /// second, so fractional seconds set here are dropped when the value is written.
        /// </summary>
        public DateTime MortDtPurchased
        {
            set { dMortDtPurchased = value; }
            get { return dMortDtPurchased; }
        }
        public Int64 MortHomeAge
        {
            set { lMortHomeAge = value; }
            get { return lMortHomeAge; }
        }
        public double MortCost
        {
            set { dMortCost = value; }
            get { return dMortCost; }
        }
        public double MortValue
        {
            set { dMortValue = value; }
            get { return dMortValue; }
        }
        public double Mort2ndAmt
        {
            set { dMort2ndAmt = value; }
            get { return dMort2ndAmt; }
        }
        public double Mort2ndPmt
        {
            set { dMort2ndPmt = value; }
            get { return dMort2ndPmt; }
        }
        public string OCLType
        {
            set { sOCLType = value; }
            get { return sOCLType; }
        }
        public string OCLName
        {
            set { sOCLName = value; }
            get { return sOCLName; }
        }
        public string OCLStatus
        {
            set { sOCLStatus = value; }
            get { return sOCLStatus; }
        }
        public string OCLAddress
        {
            set { sOCLAddress = value; }
            get { return sOCLAddress; }
        }
        public string OCLAcctNum
        {
            set { sOCLAcctNum = value; }
            get { return sOCLAcctNum; }
        }
        public double OCLBalance
        {
            set { dOCLBalance = value; }
            get { return dOCLBalance; }
        }
        public double OCLPmt
        {
            set { dOCLPmt = value; }
            get { return dOCLPmt; }
        }
        public string OCLType1
        {
            set { sOCLType1 = value; }
            get { return sOCLType1; }
        }
        public string OCLName1
        {
            set { sOCLName1 = value; }
            get { return sOCLName1; }
        }
        public string OCLStatus1
        {
            set { sOCLStatus1 = value; }
            get { return sOCLStatus1; }
        }
        public string OCLAddress1
        {
            set { sOCLAddress1 = value; }
            get { return sOCLAddress1; }
        }
        public string OCLAcctNum1
        {
            set { sOCLAcctNum1 = value; }
            get { return sOCLAcctNum1; }
        }
        public double OCLBalance1
        {
            set { dOCLBalance1 = value; }
            get { return dOCLBalance1; }
        }
        public double OCLPmt1
        {
            set { dOCLPmt1 = value; }
            get { return dOCLPmt1; }
        }
        public string OCLType2
        {
            set { sOCLType2 = value; }
            get { return sOCLType2; }
        }
        public string OCLName2
        {
            set { sOCLName2 = value; }
            get { return sOCLName2; }
        }
        public string OCLStatus2
        {
            set { sOCLStatus2 = value; }
            get { return sOCLStatus2; }
        }
        public string OCLAddress2
        {
            set { sOCLAddress2 = value; }
            get { return sOCLAddress2; }
        }
        public string OCLAcctNum2
        {
            set { sOCLAcctNum2 = value; }
            get { return sOCLAcctNum2; }
        }
        public double OCLBalance2
        {
            set { dOCLBalance2 = value; }
            get { return dOCLBalance2; }
        }
        public double OCLPmt2
        {
            set { dOCLPmt2 = value; }
            get { return dOCLPmt2; }
        }
        /// <summary>
        /// The CVL strings behave like the other text properties. Null is written as '', and quotes
        /// are doubled at statement time.
        /// </summary>
        public string CVLName
        {
            set { sCVLName = value; }
            get { return sCVLName; }
        }
        public string CVLAcctNum
        {
            set { sCVLAcctNum = value; }
            get { return sCVLAcctNum; }
        }
        public string CVLAddress
        {
            set { sCVLAddress = value; }
            get { return sCVLAddress; }
        }
        public double CVLPayment
        {
            set { dCVLPayment = value; }
            get { return dCVLPayment; }
        }
        public string CVLName1
        {
            set { sCVLName1 = value; }
            get { return sCVLName1; }
        }
        public string CVLAcctNum1
        {
            set { sCVLAcctNum1 = value; }
            get { return sCVLAcctNum1; }
        }
        public string CVLAddress1
        {
            set { sCVLAddress1 = value; }
            get { return sCVLAddress1; }
        }
        public double CVLPayment1
        {
            set { dCVLPayment1 = value; }
            get { return dCVLPayment1; }
        }
        /// <summary>
        /// The PF properties are plain text holders. A value such as a phone number is stored
        /// exactly as given, including any spaces or dashes, because it is only quoted and never
        /// parsed.
        /// </summary>
        public string PFName
        {
            set { sPFName = value; }
            get { return sPFName; }
        }
        public string PFAddress
        {
            set { sPFAddress = value; }
            get { return sPFAddress; }
        }
        public string PFCity
        {
            set { sPFCity = value; }
            get { return sPFCity; }
        }
        public string PFState
        {
            set { sPFState = value; }
            get { return sPFState; }
        }
        public string PFPostal
        {
            set { sPFPostal = value; }
            get { return sPFPostal; }
        }
        public string PFPhone
        {
            set { sPFPhone = value; }
            get { return sPFPhone; }
        }
        public string PFYears
        {
            set { sPFYears = value; }
            get { return sPFYears; }
        }
        public string PFMonths
        {
            set { sPFMonths = value; }
            get { return sPFMonths; }
        }
        public string PFName1
        {
            set { sPFName1 = value; }
            get { return sPFName1; }
        }
        public string PFAddress1
        {
            set { sPFAddress1 = value; }
            get { return sPFAddress1; }
        }
        public string PFCity1
        {
            set { sPFCity1 = value; }
            get { return sPFCity1; }
        }
        public string PFState1
        {
            set { sPFState1 = value; }
            get { return sPFState1; }
        }
        public string PFPostal1
        {
            set { sPFPostal1 = value; }
            get { return sPFPostal1; }
        }
        public string PFPhone1
        {
            set { sPFPhone1 = value; }
            get { return sPFPhone1; }
        }
        public string PFYears1
        {
            set { sPFYears1 = value; }
            get { return sPFYears1; }
        }
        public string PFMonths1
        {
            set { sPFMonths1 = value; }
            get { return sPFMonths1; }
        }
        #endregion
        #region Properties - Sql Statements
        /// <summary>
        /// Prepares a value for a quoted SQL literal by doubling each single quote, so a name such
        /// as O'Neil is written as O''Neil and the quote does not end the literal early. A null
        /// value becomes an empty string, so a null property is stored as '' and never as NULL.
        /// </summary>
        private static string SqlText(string sValue)
        {
            // The null check comes first because calling Replace on null would throw. Text without
            // quotes comes back unchanged, so Smith stays Smith, while a value made of two quotes
            // becomes four.
            return sValue == null ? "" : sValue.Replace("'", "''");
        }
           /// <summary>
           /// Builds the SELECT text. Every column named here is read back by name in
           /// SelectCustomersExtended, so a column that is renamed or removed here must also change
           /// there, or the row lookup will throw. CustomerID is written as a bare number, because
           /// it is an Int64 and needs no quoting.
           /// </summary>
           public string ReturnSelectCustomersExtendedSQL
        {
            // The text is rebuilt on every read of the property, so it reflects lCustomerID at
            // that moment. The list names 84 columns, ExtCustomerID followed by the 83 that the
            // insert writes, and each name carries a trailing space so that FROM starts cleanly.
            get{
                string sSql = "";
                sSql += "SELECT ";
                sSql += "ExtCustomerID ";
                sSql += ",CustomerID ";
                sSql += ",Occupation ";
                sSql += ",Employer ";
                sSql += ",Address ";
                sSql += ",City ";
                sSql += ",State ";
                sSql += ",Postal ";
                sSql += ",Phone ";
                sSql += ",Years ";
                sSql += ",Months ";
                sSql += ",Employer1 ";
                sSql += ",Address1 ";
                sSql += ",City1 ";
                sSql += ",State1 ";
                sSql += ",Postal1 ";
                sSql += ",Phone1 ";
                sSql += ",Years1 ";
                sSql += ",Months1 ";
                sSql += ",Employer2 ";
                sSql += ",Address2 ";
                sSql += ",City2 ";
                sSql += ",State2 ";
                sSql += ",Postal2 ";
                sSql += ",Phone2 ";
                sSql += ",Years2 ";
                sSql += ",Months2 ";
                sSql += ",MortName ";
                sSql += ",MortType ";
                sSql += ",MortAddress ";
                sSql += ",MortAcctNum ";
                sSql += ",MortBalance ";
                sSql += ",MortPayment ";
                sSql += ",MortDtPurchased ";
                sSql += ",MortHomeAge ";
                sSql += ",MortCost ";
                sSql += ",MortValue ";
                sSql += ",Mort2ndAmt ";
                sSql += ",Mort2ndPmt ";
                sSql += ",OCLType ";
                sSql += ",OCLName ";
                sSql += ",OCLStatus ";
                sSql += ",OCLAddress ";
                sSql += ",OCLAcctNum ";
                sSql += ",OCLBalance ";
                sSql += ",OCLPmt ";
                sSql += ",OCLType1 ";
                sSql += ",OCLName1 ";
                sSql += ",OCLStatus1 ";
                sSql += ",OCLAddress1 ";
                sSql += ",OCLAcctNum1 ";
                sSql += ",OCLBalance1 ";
                sSql += ",OCLPmt1 ";
                sSql += ",OCLType2 ";
                sSql += ",OCLName2 ";
                sSql += ",OCLStatus2 ";
                sSql += ",OCLAddress2 ";
                sSql += ",OCLAcctNum2 ";
                sSql += ",OCLBalance2 ";
                sSql += ",OCLPmt2 ";
                sSql += ",CVLName ";
                sSql += ",CVLAcctNum ";
                sSql += ",CVLAddress ";
                sSql += ",CVLPayment ";
                sSql += ",CVLName1 ";
                sSql += ",CVLAcctNum1 ";
                sSql += ",CVLAddress1 ";
                sSql += ",CVLPayment1 ";
                sSql += ",PFName ";
                sSql += ",PFAddress ";
                sSql += ",PFCity ";
                sSql += ",PFState ";
                sSql += ",PFPostal ";
                sSql += ",PFPhone ";
                sSql += ",PFYears ";
                sSql += ",PFMonths ";
                sSql += ",PFName1 ";
                sSql += ",PFAddress1 ";
                sSql += ",PFCity1 ";
                sSql += ",PFState1 ";
                sSql += ",PFPostal1 ";
                sSql += ",PFPhone1 ";
                sSql += ",PFYears1 ";
                sSql += ",PFMonths1 ";
                // The trailing space after the table name keeps it separate from the WHERE keyword
                // appended next.
                sSql += "FROM tblCustomersExtended ";
                // The statement has no ORDER BY, so when several rows match, the one read first is
                // whichever the database returns first.
                sSql += "WHERE CustomerID = " + lCustomerID;
				return sSql;
			}
		}
		/// <summary>
		/// Builds the UPDATE text for every row whose CustomerID equals the current value.
		/// CustomerID is set to the same value it is matched on, so it never changes the key. Each
		/// text field goes through SqlText, while numbers and the date are appended with their
		/// default ToString form. If no row matches, no row changes, and this class raises no error
		/// for that case.
		/// </summary>
		public string ReturnUpdateCustomersExtendedSQL
		{
			// CustomerID opens the set list with no leading comma. Every later item starts with a
			// comma and a space, and the WHERE clause begins with a space because the last item
			// ends at its closing quote.
			get{
				string sSql = "";
				sSql += "Update ";
				sSql += "tblCustomersExtended ";
				sSql += "Set ";
                sSql += "CustomerID = " + lCustomerID;
                // Text values are quoted after SqlText. For example, an Occupation of Smith's
                // Garage is written as Occupation = 'Smith''s Garage'.
                sSql += ", Occupation = '" + SqlText(sOccupation) + "'";
                sSql += ", Employer = '" + SqlText(sEmployer) + "'";
                sSql += ", Address = '" + SqlText(sAddress) + "'";
                sSql += ", City = '" + SqlText(sCity) + "'";
                sSql += ", State = '" + SqlText(sState) + "'";
                sSql += ", Postal = '" + SqlText(sPostal) + "'";
                sSql += ", Phone = '" + SqlText(sPhone) + "'";
                sSql += ", Years = '" + SqlText(sYears) + "'";
                sSql += ", Months = '" + SqlText(sMonths) + "'";
                sSql += ", Employer1 = '" + SqlText(sEmployer1) + "'";
                sSql += ", Address1 = '" + SqlText(sAddress1) + "'";
                sSql += ", City1 = '" + SqlText(sCity1) + "'";
                sSql += ", State1 = '" + SqlText(sState1) + "'";
                sSql += ", Postal1 = '" + SqlText(sPostal1) + "'";
                sSql += ", Phone1 = '" + SqlText(sPhone1) + "'";
                sSql += ", Years1 = '" + SqlText(sYears1) + "'";
                sSql += ", Months1 = '" + SqlText(sMonths1) + "'";
                sSql += ", Employer2 = '" + SqlText(sEmployer2) + "'";
                sSql += ", Address2 = '" + SqlText(sAddress2) + "'";
                sSql += ", City2 = '" + SqlText(sCity2) + "'";
                sSql += ", State2 = '" + SqlText(sState2) + "'";
                sSql += ", Postal2 = '" + SqlText(sPostal2) + "'";
                sSql += ", Phone2 = '" + SqlText(sPhone2) + "'";
                sSql += ", Years2 = '" + SqlText(sYears2) + "'";
                sSql += ", Months2 = '" + SqlText(sMonths2) + "'";
                sSql += ", MortName = '" + SqlText(sMortName) + "'";
                sSql += ", MortType = '" + SqlText(sMortType) + "'";
                sSql += ", MortAddress = '" + SqlText(sMortAddress) + "'";
                sSql += ", MortAcctNum = '" + SqlText(sMortAcctNum) + "'";
                // Doubles are unquoted, and a default of 0 is written as MortBalance = 0. A value
                // such as 1500.75 is written as MortBalance = 1500.75, whatever the current
                // culture.
                sSql += ", MortBalance = " + dMortBalance.ToString(CultureInfo.InvariantCulture);
                sSql += ", MortPayment = " + dMortPayment.ToString(CultureInfo.InvariantCulture);
                // The date is placed inside quotes as invariant yyyy-MM-dd HH:mm:ss text.
                sSql += ", MortDtPurchased = '" + dMortDtPurchased.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                // MortHomeAge is an Int64, so plain concatenation already writes digits with no
                // decimal separator and needs no culture argument.
                sSql += ", MortHomeAge = " + lMortHomeAge;
                sSql += ", MortCost = " + dMortCost.ToString(CultureInfo.InvariantCulture);
                sSql += ", MortValue = " + dMortValue.ToString(CultureInfo.InvariantCulture);
                sSql += ", Mort2ndAmt = " + dMort2ndAmt.ToString(CultureInfo.InvariantCulture);
                sSql += ", Mort2ndPmt = " + dMort2ndPmt.ToString(CultureInfo.InvariantCulture);
                // The three OCL blocks follow in the order no suffix, 1, 2, each as five quoted
                // strings and then Balance and Pmt as numbers. Because the update names each
                // column, its order could differ from the insert lists, but keeping them the same
                // makes the lists easy to compare.
                sSql += ", OCLType = '" + SqlText(sOCLType) + "'";
                sSql += ", OCLName = '" + SqlText(sOCLName) + "'";
                sSql += ", OCLStatus = '" + SqlText(sOCLStatus) + "'";
                sSql += ", OCLAddress = '" + SqlText(sOCLAddress) + "'";
                sSql += ", OCLAcctNum = '" + SqlText(sOCLAcctNum) + "'";
                sSql += ", OCLBalance = " + dOCLBalance.ToString(CultureInfo.InvariantCulture);
                sSql += ", OCLPmt = " + dOCLPmt.ToString(CultureInfo.InvariantCulture);
                sSql += ", OCLType1 = '" + SqlText(sOCLType1) + "'";
                sSql += ", OCLName1 = '" + SqlText(sOCLName1) + "'";
                sSql += ", OCLStatus1 = '" + SqlText(sOCLStatus1) + "'";
                sSql += ", OCLAddress1 = '" + SqlText(sOCLAddress1) + "'";
                sSql += ", OCLAcctNum1 = '" + SqlText(sOCLAcctNum1) + "'";
                sSql += ", OCLBalance1 = " + dOCLBalance1.ToString(CultureInfo.InvariantCulture);
                sSql += ", OCLPmt1 = " + dOCLPmt1.ToString(CultureInfo.InvariantCulture);
                sSql += ", OCLType2 = '" + SqlText(sOCLType2) + "'";
                sSql += ", OCLName2 = '" + SqlText(sOCLName2) + "'";
                sSql += ", OCLStatus2 = '" + SqlText(sOCLStatus2) + "'";
                sSql += ", OCLAddress2 = '" + SqlText(sOCLAddress2) + "'";
                sSql += ", OCLAcctNum2 = '" + SqlText(sOCLAcctNum2) + "'";
                sSql += ", OCLBalance2 = " + dOCLBalance2.ToString(CultureInfo.InvariantCulture);
                sSql += ", OCLPmt2 = " + dOCLPmt2.ToString(CultureInfo.InvariantCulture);
                // Each CVL block is written as three quoted strings followed by one unquoted
                // Payment.
                sSql += ", CVLName = '" + SqlText(sCVLName) + "'";
                sSql += ", CVLAcctNum = '" + SqlText(sCVLAcctNum) + "'";
                sSql += ", CVLAddress = '" + SqlText(sCVLAddress) + "'";
                sSql += ", CVLPayment = " + dCVLPayment.ToString(CultureInfo.InvariantCulture);
                sSql += ", CVLName1 = '" + SqlText(sCVLName1) + "'";
                sSql += ", CVLAcctNum1 = '" + SqlText(sCVLAcctNum1) + "'";
                sSql += ", CVLAddress1 = '" + SqlText(sCVLAddress1) + "'";
                sSql += ", CVLPayment1 = " + dCVLPayment1.ToString(CultureInfo.InvariantCulture);
                // Every PF column is text, so every PF value is quoted, even a postal code or a
                // phone number made only of digits.
                sSql += ", PFName = '" + SqlText(sPFName) + "'";
                sSql += ", PFAddress = '" + SqlText(sPFAddress) + "'";
                sSql += ", PFCity = '" + SqlText(sPFCity) + "'";
                sSql += ", PFState = '" + SqlText(sPFState) + "'";
                sSql += ", PFPostal = '" + SqlText(sPFPostal) + "'";
                sSql += ", PFPhone = '" + SqlText(sPFPhone) + "'";
                sSql += ", PFYears = '" + SqlText(sPFYears) + "'";
                sSql += ", PFMonths = '" + SqlText(sPFMonths) + "'";
                sSql += ", PFName1 = '" + SqlText(sPFName1) + "'";
                sSql += ", PFAddress1 = '" + SqlText(sPFAddress1) + "'";
                sSql += ", PFCity1 = '" + SqlText(sPFCity1) + "'";
                sSql += ", PFState1 = '" + SqlText(sPFState1) + "'";
                sSql += ", PFPostal1 = '" + SqlText(sPFPostal1) + "'";
                sSql += ", PFPhone1 = '" + SqlText(sPFPhone1) + "'";
                sSql += ", PFYears1 = '" + SqlText(sPFYears1) + "'";
                sSql += ", PFMonths1 = '" + SqlText(sPFMonths1) + "'";
                // The key is appended last using the same field as the first set item, so within
                // one statement the set value and the match value always agree.
                sSql += " WHERE CustomerID = " + lCustomerID;
				return sSql;
			}
		}
		/// <summary>
		/// Builds the INSERT text. The column list and the Values list are two separate sequences
		/// that must stay in the same order and have the same length: 85 columns, starting with
		/// CustomerID. Adding, removing or moving a field in one list without doing the same in the
		/// other puts values into the wrong columns, or makes the statement fail. ExtCustomerID is
		/// not in the list, so the database assigns it.
		/// </summary>
		public string ReturnInsertCustomersExtendedSQL
		{
			// The statement has the shape Insert Into tblCustomersExtended ( CustomerID
			// ,Occupation ... ,PFMonths1 )  Values ( 42, '...' ... ). The values are matched to
			// columns purely by position, so this getter has no way to check that the two lists
			// agree.
			get{
				string sSql = "";
				sSql += "Insert Into ";
				sSql += "tblCustomersExtended ";
				sSql += "( ";
                sSql += "CustomerID ";
                sSql += ",Occupation ";
                sSql += ",Employer ";
                sSql += ",Address ";
                sSql += ",City ";
                sSql += ",State ";
                sSql += ",Postal ";
                sSql += ",Phone ";
                sSql += ",Years ";
                sSql += ",Months ";
                sSql += ",Employer1 ";
                sSql += ",Address1 ";
                sSql += ",City1 ";
                sSql += ",State1 ";
                sSql += ",Postal1 ";
                sSql += ",Phone1 ";
                sSql += ",Years1 ";
                sSql += ",Months1 ";
                sSql += ",Employer2 ";
                sSql += ",Address2 ";
                sSql += ",City2 ";
                sSql += ",State2 ";
                sSql += ",Postal2 ";
                sSql += ",Phone2 ";
                sSql += ",Years2 ";
                sSql += ",Months2 ";
                sSql += ",MortName ";
                sSql += ",MortType ";
                sSql += ",MortAddress ";
                sSql += ",MortAcctNum ";
                sSql += ",MortBalance ";
                sSql += ",MortPayment ";
                sSql += ",MortDtPurchased ";
                sSql += ",MortHomeAge ";
                sSql += ",MortCost ";
                sSql += ",MortValue ";
                sSql += ",Mort2ndAmt ";
                sSql += ",Mort2ndPmt ";
                sSql += ",OCLType ";
                sSql += ",OCLName ";
                sSql += ",OCLStatus ";
                sSql += ",OCLAddress ";
                sSql += ",OCLAcctNum ";
                sSql += ",OCLBalance ";
                sSql += ",OCLPmt ";
                sSql += ",OCLType1 ";
                sSql += ",OCLName1 ";
                sSql += ",OCLStatus1 ";
                sSql += ",OCLAddress1 ";
                sSql += ",OCLAcctNum1 ";
                sSql += ",OCLBalance1 ";
                sSql += ",OCLPmt1 ";
                sSql += ",OCLType2 ";
                sSql += ",OCLName2 ";
                sSql += ",OCLStatus2 ";
                sSql += ",OCLAddress2 ";
                sSql += ",OCLAcctNum2 ";
                sSql += ",OCLBalance2 ";
                sSql += ",OCLPmt2 ";
                sSql += ",CVLName ";
                sSql += ",CVLAcctNum ";
                sSql += ",CVLAddress ";
                sSql += ",CVLPayment ";
                sSql += ",CVLName1 ";
                sSql += ",CVLAcctNum1 ";
                sSql += ",CVLAddress1 ";
                sSql += ",CVLPayment1 ";
                sSql += ",PFName ";
                sSql += ",PFAddress ";
                sSql += ",PFCity ";
                sSql += ",PFState ";
                sSql += ",PFPostal ";
                sSql += ",PFPhone ";
                sSql += ",PFYears ";
                sSql += ",PFMonths ";
                sSql += ",PFName1 ";
                sSql += ",PFAddress1 ";
                sSql += ",PFCity1 ";
                sSql += ",PFState1 ";
                sSql += ",PFPostal1 ";
                sSql += ",PFPhone1 ";
                sSql += ",PFYears1 ";
                sSql += ",PFMonths1 ";
				sSql += ")  ";
				sSql += "Values ";
				sSql += "( ";
				// The first value has no leading comma, just as CustomerID heads the column list
				// with none. Every value after it starts with a comma, so for CustomerID 42 the
				// list opens as ( 42, '...'.
				sSql += lCustomerID;
                sSql += ", '" + SqlText(sOccupation) + "' ";
                sSql += ", '" + SqlText(sEmployer) + "' ";
                sSql += ", '" + SqlText(sAddress) + "' ";
                sSql += ", '" + SqlText(sCity) + "' ";
                sSql += ", '" + SqlText(sState) + "' ";
                sSql += ", '" + SqlText(sPostal) + "' ";
                sSql += ", '" + SqlText(sPhone) + "' ";
                sSql += ", '" + SqlText(sYears) + "' ";
                sSql += ", '" + SqlText(sMonths) + "' ";
                sSql += ", '" + SqlText(sEmployer1) + "' ";
                sSql += ", '" + SqlText(sAddress1) + "' ";
                sSql += ", '" + SqlText(sCity1) + "' ";
                sSql += ", '" + SqlText(sState1) + "' ";
                sSql += ", '" + SqlText(sPostal1) + "' ";
                sSql += ", '" + SqlText(sPhone1) + "' ";
                sSql += ", '" + SqlText(sYears1) + "' ";
                sSql += ", '" + SqlText(sMonths1) + "' ";
                sSql += ", '" + SqlText(sEmployer2) + "' ";
                sSql += ", '" + SqlText(sAddress2) + "' ";
                sSql += ", '" + SqlText(sCity2) + "' ";
                sSql += ", '" + SqlText(sState2) + "' ";
                sSql += ", '" + SqlText(sPostal2) + "' ";
                sSql += ", '" + SqlText(sPhone2) + "' ";
                sSql += ", '" + SqlText(sYears2) + "' ";
                sSql += ", '" + SqlText(sMonths2) + "' ";
                sSql += ", '" + SqlText(sMortName) + "' ";
                sSql += ", '" + SqlText(sMortType) + "' ";
                sSql += ", '" + SqlText(sMortAddress) + "' ";
                sSql += ", '" + SqlText(sMortAcctNum) + "' ";
                // Numbers and the date are matched by position. A value placed on the wrong line
                // lands in the neighbouring column without any error whenever the types are
                // compatible. For example, swapping the MortBalance and MortPayment lines stores
                // each amount in the other's column.
                sSql += ", " + dMortBalance.ToString(CultureInfo.InvariantCulture);
                sSql += ", " + dMortPayment.ToString(CultureInfo.InvariantCulture);
                // The date uses the same quoted yyyy-MM-dd HH:mm:ss text as the update, so a new
                // row and an updated row store the purchase date in the same form.
                sSql += ", '" + dMortDtPurchased.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
                sSql += ", " + lMortHomeAge;
                sSql += ", " + dMortCost.ToString(CultureInfo.InvariantCulture);
                sSql += ", " + dMortValue.ToString(CultureInfo.InvariantCulture);
                sSql += ", " + dMort2ndAmt.ToString(CultureInfo.InvariantCulture);
                sSql += ", " + dMort2ndPmt.ToString(CultureInfo.InvariantCulture);
                // The OCL values follow the same block order as the OCL columns: five quoted
                // strings, then Balance and Pmt unquoted, repeated for suffix 1 and suffix 2.
                sSql += ", '" + SqlText(sOCLType) + "' ";
                sSql += ", '" + SqlText(sOCLName) + "' ";
                sSql += ", '" + SqlText(sOCLStatus) + "' ";
                sSql += ", '" + SqlText(sOCLAddress) + "' ";
                sSql += ", '" + SqlText(sOCLAcctNum) + "' ";
                sSql += ", " + dOCLBalance.ToString(CultureInfo.InvariantCulture);
                sSql += ", " + dOCLPmt.ToString(CultureInfo.InvariantCulture);
                sSql += ", '" + SqlText(sOCLType1) + "' ";
                sSql += ", '" + SqlText(sOCLName1) + "' ";
                sSql += ", '" + SqlText(sOCLStatus1) + "' ";
                sSql += ", '" + SqlText(sOCLAddress1) + "' ";
                sSql += ", '" + SqlText(sOCLAcctNum1) + "' ";
                sSql += ", " + dOCLBalance1.ToString(CultureInfo.InvariantCulture);
                sSql += ", " + dOCLPmt1.ToString(CultureInfo.InvariantCulture);
                sSql += ", '" + SqlText(sOCLType2) + "' ";
                sSql += ", '" + SqlText(sOCLName2) + "' ";
                sSql += ", '" + SqlText(sOCLStatus2) + "' ";
                sSql += ", '" + SqlText(sOCLAddress2) + "' ";
                sSql += ", '" + SqlText(sOCLAcctNum2) + "' ";
                sSql += ", " + dOCLBalance2.ToString(CultureInfo.InvariantCulture);
                sSql += ", " + dOCLPmt2.ToString(CultureInfo.InvariantCulture);
                // Each CVL block contributes three quoted strings and one unquoted Payment,
                // matching CVLName through CVLPayment1 in the column list.
                sSql += ", '" + SqlText(sCVLName) + "' ";
                sSql += ", '" + SqlText(sCVLAcctNum) + "' ";
                sSql += ", '" + SqlText(sCVLAddress) + "' ";
                sSql += ", " + dCVLPayment.ToString(CultureInfo.InvariantCulture);
                sSql += ", '" + SqlText(sCVLName1) + "' ";
                sSql += ", '" + SqlText(sCVLAcctNum1) + "' ";
                sSql += ", '" + SqlText(sCVLAddress1) + "' ";
                sSql += ", " + dCVLPayment1.ToString(CultureInfo.InvariantCulture);
                // The sixteen PF values close the list, and all of them are quoted, matching
                // PFName through PFMonths1.
                sSql += ", '" + SqlText(sPFName) + "' ";
                sSql += ", '" + SqlText(sPFAddress) + "' ";
                sSql += ", '" + SqlText(sPFCity) + "' ";
                sSql += ", '" + SqlText(sPFState) + "' ";
                sSql += ", '" + SqlText(sPFPostal) + "' ";
                sSql += ", '" + SqlText(sPFPhone) + "' ";
                sSql += ", '" + SqlText(sPFYears) + "' ";
                sSql += ", '" + SqlText(sPFMonths) + "' ";
                sSql += ", '" + SqlText(sPFName1) + "' ";
                sSql += ", '" + SqlText(sPFAddress1) + "' ";
                sSql += ", '" + SqlText(sPFCity1) + "' ";
                sSql += ", '" + SqlText(sPFState1) + "' ";
                sSql += ", '" + SqlText(sPFPostal1) + "' ";
                sSql += ", '" + SqlText(sPFPhone1) + "' ";
                sSql += ", '" + SqlText(sPFYears1) + "' ";
                sSql += ", '" + SqlText(sPFMonths1) + "' ";
				sSql += ") ";
				return sSql;
			}
		}
		/// <summary>
		/// Targets all rows with this CustomerID, not a single ExtCustomerID.
		/// </summary>
		public string ReturnDeleteCustomersExtendedSQL
		{
			// For CustomerID 42 the text is Delete FROM tblCustomersExtended WHERE CustomerID =
			// 42. With the default of 0, it targets rows whose CustomerID is 0.
			get{
				string sSql = "";
				sSql += "Delete ";
				sSql += "FROM tblCustomersExtended ";
                sSql += "WHERE CustomerID = " + lCustomerID;
				return sSql;
			}
		}

		#endregion

		#region Methods
		/// <summary>
		/// Loads the record for CustomerID into the properties and keeps the fetched table in
		/// DataOut. Only the first row is read, even if more rows share the same CustomerID. When
		/// the query returns no rows, every property keeps its current value, so an object reused
		/// between customers still carries the previous customer's data. When the data layer
		/// reports an error, DataOut is left unchanged and ErrorReturn gets the error.
		/// </summary>
		public void SelectCustomersExtended()
		{
			// **Setup**
			csGlobal oGlobalShared = new csGlobal();
			// A new csGlobal and a new csData are created for this call. The connection is read
			// from csGlobal.Conn and passed in as ConnVistaDB before the SQL is set and the fill
			// runs.
			csData oDataClass = new csData();

			// **Variables**
			string sSql = ReturnSelectCustomersExtendedSQL;
			// This stays null unless the fetched table has at least one row, because it is
			// assigned only inside the row check.
			DataRow oRow = null;

			// **Data Retrieval**
			oDataClass.ConnVistaDB = oGlobalShared.Conn;
			// The statement text was captured once into sSql, so the query uses the CustomerID in
			// effect when the method started.
			oDataClass.SQL = sSql;
			oDataClass.FillDataTableVistaDB();
			// Success is judged only by the data layer's ErrorReturn being empty. There is no try
			// block here, so an exception thrown by the fill, or by a conversion below, reaches
			// the caller with the properties partly assigned.
			if (oDataClass.ErrorReturn == "")
			{
				// DataOut receives the fetched table even when it holds no rows.
				dtDataOut = oDataClass.DataOut;
				// **Check for record**
				if (dtDataOut.Rows.Count != 0)
				{
						// **Obtain data sets from row**
						oRow = dtDataOut.Rows[0];
						// **Assign Class Variables**
						if (oRow["ExtCustomerID"].ToString() != "") ExtCustomerID = Convert.ToInt64(oRow["ExtCustomerID"].ToString());
						// Each column is assigned only when its text is not empty. A NULL or empty
						// column therefore leaves the matching property as it was, which is "" for
						// strings, 0 for numbers and today's date for MortDtPurchased on a new
						// object. Numeric and date columns are converted from their string form,
						// so text that does not parse makes the conversion throw.
						if (oRow["CustomerID"].ToString() != "") CustomerID = Convert.ToInt64(oRow["CustomerID"].ToString());
                        // Strings are copied as the column's ToString text with no trimming, so
                        // any padding stored in the column is kept in the property.
                        if (oRow["Occupation"].ToString() != "") Occupation = oRow["Occupation"].ToString();
                        if (oRow["Employer"].ToString() != "") Employer = oRow["Employer"].ToString();
                        if (oRow["Address"].ToString() != "") Address = oRow["Address"].ToString();
                        if (oRow["City"].ToString() != "") City = oRow["City"].ToString();
                        if (oRow["State"].ToString() != "") State = oRow["State"].ToString();
                        if (oRow["Postal"].ToString() != "") Postal = oRow["Postal"].ToString();
                        if (oRow["Phone"].ToString() != "") Phone = oRow["Phone"].ToString();
                        if (oRow["Years"].ToString() != "") Years = oRow["Years"].ToString();
                        if (oRow["Months"].ToString() != "") Months = oRow["Months"].ToString();
                        if (oRow["Employer1"].ToString() != "") Employer1 = oRow["Employer1"].ToString();
                        if (oRow["Address1"].ToString() != "") Address1 = oRow["Address1"].ToString();
                        if (oRow["City1"].ToString() != "") City1 = oRow["City1"].ToString();
                        if (oRow["State1"].ToString() != "") State1 = oRow["State1"].ToString();
                        if (oRow["Postal1"].ToString() != "") Postal1 = oRow["Postal1"].ToString();
                        if (oRow["Phone1"].ToString() != "") Phone1 = oRow["Phone1"].ToString();
                        if (oRow["Years1"].ToString() != "") Years1 = oRow["Years1"].ToString();
                        if (oRow["Months1"].ToString() != "") Months1 = oRow["Months1"].ToString();
                        if (oRow["Employer2"].ToString() != "") Employer2 = oRow["Employer2"].ToString();
                        if (oRow["Address2"].ToString() != "") Address2 = oRow["Address2"].ToString();
                        if (oRow["City2"].ToString() != "") City2 = oRow["City2"].ToString();
                        if (oRow["State2"].ToString() != "") State2 = oRow["State2"].ToString();
                        if (oRow["Postal2"].ToString() != "") Postal2 = oRow["Postal2"].ToString();
                        if (oRow["Phone2"].ToString() != "") Phone2 = oRow["Phone2"].ToString();
                        if (oRow["Years2"].ToString() != "") Years2 = oRow["Years2"].ToString();
                        if (oRow["Months2"].ToString() != "") Months2 = oRow["Months2"].ToString();
                        if (oRow["MortName"].ToString() != "") MortName = oRow["MortName"].ToString();
                        if (oRow["MortType"].ToString() != "") MortType = oRow["MortType"].ToString();
                        if (oRow["MortAddress"].ToString() != "") MortAddress = oRow["MortAddress"].ToString();
                        if (oRow["MortAcctNum"].ToString() != "") MortAcctNum = oRow["MortAcctNum"].ToString();
                        // A non-empty numeric column replaces its property. After a successful
                        // load, the next UpdateCustomersExtended writes the same numbers back
                        // unless the caller changes them first.
                        if (oRow["MortBalance"].ToString() != "") MortBalance = Convert.ToDouble(oRow["MortBalance"].ToString());
                        if (oRow["MortPayment"].ToString() != "") MortPayment = Convert.ToDouble(oRow["MortPayment"].ToString());
                        // MortDtPurchased is replaced only when the column has text. A NULL column
                        // leaves the construction-time date in place, and a later update would
                        // then write that date into the row.
                        if (oRow["MortDtPurchased"].ToString() != "") MortDtPurchased = Convert.ToDateTime(oRow["MortDtPurchased"].ToString());
                        // MortHomeAge goes through Convert.ToInt64, so column text with a
                        // fractional part, such as 12.5, throws a FormatException rather than
                        // being rounded.
                        if (oRow["MortHomeAge"].ToString() != "") MortHomeAge = Convert.ToInt64(oRow["MortHomeAge"].ToString());
                        if (oRow["MortCost"].ToString() != "") MortCost = Convert.ToDouble(oRow["MortCost"].ToString());
                        if (oRow["MortValue"].ToString() != "") MortValue = Convert.ToDouble(oRow["MortValue"].ToString());
                        if (oRow["Mort2ndAmt"].ToString() != "") Mort2ndAmt = Convert.ToDouble(oRow["Mort2ndAmt"].ToString());
                        if (oRow["Mort2ndPmt"].ToString() != "") Mort2ndPmt = Convert.ToDouble(oRow["Mort2ndPmt"].ToString());
                        // The OCL columns are copied block by block in the same order as the
                        // select list. Balance and Pmt are converted to double, and the rest are
                        // kept as text.
                        if (oRow["OCLType"].ToString() != "") OCLType = oRow["OCLType"].ToString();
                        if (oRow["OCLName"].ToString() != "") OCLName = oRow["OCLName"].ToString();
                        if (oRow["OCLStatus"].ToString() != "") OCLStatus = oRow["OCLStatus"].ToString();
                        if (oRow["OCLAddress"].ToString() != "") OCLAddress = oRow["OCLAddress"].ToString();
                        if (oRow["OCLAcctNum"].ToString() != "") OCLAcctNum = oRow["OCLAcctNum"].ToString();
                        if (oRow["OCLBalance"].ToString() != "") OCLBalance = Convert.ToDouble(oRow["OCLBalance"].ToString());
                        if (oRow["OCLPmt"].ToString() != "") OCLPmt = Convert.ToDouble(oRow["OCLPmt"].ToString());
                        if (oRow["OCLType1"].ToString() != "") OCLType1 = oRow["OCLType1"].ToString();
                        if (oRow["OCLName1"].ToString() != "") OCLName1 = oRow["OCLName1"].ToString();
                        if (oRow["OCLStatus1"].ToString() != "") OCLStatus1 = oRow["OCLStatus1"].ToString();
                        if (oRow["OCLAddress1"].ToString() != "") OCLAddress1 = oRow["OCLAddress1"].ToString();
                        if (oRow["OCLAcctNum1"].ToString() != "") OCLAcctNum1 = oRow["OCLAcctNum1"].ToString();
                        if (oRow["OCLBalance1"].ToString() != "") OCLBalance1 = Convert.ToDouble(oRow["OCLBalance1"].ToString());
                        if (oRow["OCLPmt1"].ToString() != "") OCLPmt1 = Convert.ToDouble(oRow["OCLPmt1"].ToString());
                        if (oRow["OCLType2"].ToString() != "") OCLType2 = oRow["OCLType2"].ToString();
                        if (oRow["OCLName2"].ToString() != "") OCLName2 = oRow["OCLName2"].ToString();
                        if (oRow["OCLStatus2"].ToString() != "") OCLStatus2 = oRow["OCLStatus2"].ToString();
                        if (oRow["OCLAddress2"].ToString() != "") OCLAddress2 = oRow["OCLAddress2"].ToString();
                        if (oRow["OCLAcctNum2"].ToString() != "") OCLAcctNum2 = oRow["OCLAcctNum2"].ToString();
                        if (oRow["OCLBalance2"].ToString() != "") OCLBalance2 = Convert.ToDouble(oRow["OCLBalance2"].ToString());
                        if (oRow["OCLPmt2"].ToString() != "") OCLPmt2 = Convert.ToDouble(oRow["OCLPmt2"].ToString());
                        // CVLPayment and CVLPayment1 are the only CVL columns converted. The other
                        // six CVL columns are copied as text.
                        if (oRow["CVLName"].ToString() != "") CVLName = oRow["CVLName"].ToString();
                        if (oRow["CVLAcctNum"].ToString() != "") CVLAcctNum = oRow["CVLAcctNum"].ToString();
                        if (oRow["CVLAddress"].ToString() != "") CVLAddress = oRow["CVLAddress"].ToString();
                        if (oRow["CVLPayment"].ToString() != "") CVLPayment = Convert.ToDouble(oRow["CVLPayment"].ToString());
                        if (oRow["CVLName1"].ToString() != "") CVLName1 = oRow["CVLName1"].ToString();
                        if (oRow["CVLAcctNum1"].ToString() != "") CVLAcctNum1 = oRow["CVLAcctNum1"].ToString();
                        if (oRow["CVLAddress1"].ToString() != "") CVLAddress1 = oRow["CVLAddress1"].ToString();
                        if (oRow["CVLPayment1"].ToString() != "") CVLPayment1 = Convert.ToDouble(oRow["CVLPayment1"].ToString());
                        // All sixteen PF columns are copied as text with no conversion, so a PF
                        // column can never make this method throw.
                        if (oRow["PFName"].ToString() != "") PFName = oRow["PFName"].ToString();
                        if (oRow["PFAddress"].ToString() != "") PFAddress = oRow["PFAddress"].ToString();
                        if (oRow["PFCity"].ToString() != "") PFCity = oRow["PFCity"].ToString();
                        if (oRow["PFState"].ToString() != "") PFState = oRow["PFState"].ToString();
                        if (oRow["PFPostal"].ToString() != "") PFPostal = oRow["PFPostal"].ToString();
                        if (oRow["PFPhone"].ToString() != "") PFPhone = oRow["PFPhone"].ToString();
                        if (oRow["PFYears"].ToString() != "") PFYears = oRow["PFYears"].ToString();
                        if (oRow["PFMonths"].ToString() != "") PFMonths = oRow["PFMonths"].ToString();
                        if (oRow["PFName1"].ToString() != "") PFName1 = oRow["PFName1"].ToString();
                        if (oRow["PFAddress1"].ToString() != "") PFAddress1 = oRow["PFAddress1"].ToString();
                        if (oRow["PFCity1"].ToString() != "") PFCity1 = oRow["PFCity1"].ToString();
                        if (oRow["PFState1"].ToString() != "") PFState1 = oRow["PFState1"].ToString();
                        if (oRow["PFPostal1"].ToString() != "") PFPostal1 = oRow["PFPostal1"].ToString();
                        if (oRow["PFPhone1"].ToString() != "") PFPhone1 = oRow["PFPhone1"].ToString();
                        if (oRow["PFYears1"].ToString() != "") PFYears1 = oRow["PFYears1"].ToString();
                        // PFMonths1 is the last column copied. A column added to the select list
                        // but not copied here is still fetched into DataOut, but it never reaches
                        // a property.
                        if (oRow["PFMonths1"].ToString() != "") PFMonths1 = oRow["PFMonths1"].ToString();
				}
			}
			else
			{
				// On failure the properties stay exactly as they were, and the data layer's
				// message replaces any earlier ErrorReturn text.
				ErrorReturn = oDataClass.ErrorReturn;
			}

			// **Cleanup**
			oDataClass = null;
		}
		/// <summary>
		/// Fetches the raw row or rows for CustomerID into DataOut without copying them into the
		/// properties. With SELECT *, the columns follow the table's own order. On error DataOut
		/// stays as it was and ErrorReturn gets the error.
		/// </summary>
		public void FillCustomersExtendedTable()
		{
			// **Setup**
			csGlobal oGlobalShared = new csGlobal();
			// This method builds its own SELECT * text rather than using
			// ReturnSelectCustomersExtendedSQL. The columns in DataOut therefore depend on the
			// table alone and can include ones the property-based select does not name.
			csData oDataClass = new csData();

			// **Variables**
			string sSql = "Select * From tblCustomersExtended Where CustomerID = " + lCustomerID;

			// **Data Retrieval**
			oDataClass.ConnVistaDB = oGlobalShared.Conn;
			oDataClass.SQL = sSql;
			oDataClass.FillDataTableVistaDB();
			// Unlike SelectCustomersExtended, this method checks no row count, because nothing is
			// copied out of the table. An empty result still replaces DataOut.
			if (oDataClass.ErrorReturn == "")
			{
				dtDataOut = oDataClass.DataOut;
			}
			else
			{
				ErrorReturn = oDataClass.ErrorReturn;
			}
		}
		/// <summary>
		/// Writes the current field values over the stored row for CustomerID. Only a failure from
		/// the data layer sets ErrorReturn. A successful call leaves any earlier ErrorReturn in
		/// place, so callers that reuse the object should clear ErrorReturn first.
		/// </summary>
		public void UpdateCustomersExtended()
		{
			// **Setup**
			csGlobal oGlobalShared = new csGlobal();
			// The statement comes from ReturnUpdateCustomersExtendedSQL, which writes every
			// column. A property that was never loaded or set writes '' or 0, or the construction
			// date, over what the row held, so a partial change should start from a successful
			// SelectCustomersExtended.
			csData oDataClass = new csData();
			
			// **Variables**
			string sSql = ReturnUpdateCustomersExtendedSQL;
			
			// **Data Retrieval**
			oDataClass.ConnVistaDB = oGlobalShared.Conn;
			oDataClass.SQL = sSql;
			// DataOut is not read after this call, so the update leaves this object's DataOut as
			// it was.
			oDataClass.UpdateDataVistaDB();
			// Only a failure overwrites ErrorReturn. Success does not clear it.
			if (oDataClass.ErrorReturn != "")
			{
				ErrorReturn = oDataClass.ErrorReturn;
			}

			// **Cleanup**
			oDataClass = null;

		}
		/// <summary>
		/// Adds one row for CustomerID from the current field values. On failure the data layer's
		/// message is copied to ErrorReturn and ExtCustomerID is left as it was. On success the
		/// table returned by the data layer becomes DataOut, and ExtCustomerID is taken from the
		/// first column of its last row. If that table is empty, ExtCustomerID keeps its previous
		/// value.
		/// </summary>
		public void InsertCustomersExtended()
		{
			// **Setup**
			csGlobal oGlobalShared = new csGlobal();
			// As in the other methods, a new data object is built for this call, and the statement
			// is taken from ReturnInsertCustomersExtendedSQL with the current field values.
			csData oDataClass = new csData();
			
			// **Variables**
			string sSql = ReturnInsertCustomersExtendedSQL;
			// oRow stays null unless the insert succeeded and returned at least one row.
			DataRow oRow = null;	
			
			// **Data Retrieval**
			oDataClass.ConnVistaDB = oGlobalShared.Conn;
			oDataClass.SQL = sSql;
			// InsertDataVistaDB is expected to return a table from which the new key is read
			// below.
			oDataClass.InsertDataVistaDB();
			if (oDataClass.ErrorReturn != "")
			{
				// DataOut is also left as it was on failure, so it may still hold a table from an
				// earlier call.
				ErrorReturn = oDataClass.ErrorReturn;
			}
			else
			{
				// DataOut is replaced before the row check, so even an empty result becomes the
				// new DataOut.
				dtDataOut = oDataClass.DataOut;
				if (dtDataOut.Rows.Count != 0)
				{
					// The last row and column zero are read, so the new key is taken on the
					// assumption that the data layer returns it last and in the first position. An
					// empty or non-numeric value there makes Convert.ToInt64 throw.
					oRow = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
					// Assigning the field bypasses the property setter, which would only store the
					// value too. For example, a last row whose first column holds 17 sets
					// ExtCustomerID to 17.
					lExtCustomerID = Convert.ToInt64(oRow[0].ToString());
				}
			}
			
			// **Cleanup**
			oDataClass = null;
			
		}
		/// <summary>
		/// Removes every row for CustomerID. The statement goes through UpdateDataVistaDB, the same
		/// non-query path that Update uses. The properties in memory, including ExtCustomerID, are
		/// left untouched after the delete.
		/// </summary>
		public void DeleteCustomersExtended()
		{
			// **Setup**
			csGlobal oGlobalShared = new csGlobal();
			// The statement comes from ReturnDeleteCustomersExtendedSQL. A later
			// SelectCustomersExtended for the same CustomerID would find no rows and, by its
			// no-row rule, would leave these properties in place.
			csData oDataClass = new csData();
			
			// **Variables**
			string sSql = ReturnDeleteCustomersExtendedSQL;
			
			// **Data Retrieval**
			oDataClass.ConnVistaDB = oGlobalShared.Conn;
			oDataClass.SQL = sSql;
			// DataOut is not read after this call, so a delete leaves DataOut holding whatever an
			// earlier select, fill or insert put there.
			oDataClass.UpdateDataVistaDB();
			// The same error rule as Update applies: only a failure overwrites ErrorReturn.
			if (oDataClass.ErrorReturn != "")
			{
				ErrorReturn = oDataClass.ErrorReturn; 
			}

			// **Cleanup**
			oDataClass = null;

		}

		#endregion
	}
}
