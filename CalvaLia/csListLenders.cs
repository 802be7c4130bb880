/*
 * Holds one row of tblListLenders in private fields behind properties and moves it to and from the
 * database as SQL text built by string concatenation. Each public action builds its statement from
 * the current field values and creates a fresh csGlobal for its Conn and a fresh PrilaNia.csData.
 * It then sets ConnVistaDB and SQL, runs the matching csData method and checks csData.ErrorReturn.
 * A caller sets LenderID before SelectListLenders, UpdateListLenders or DeleteListLenders, because
 * each of those statements filters on it; InsertListLenders writes LenderID back after it
 * succeeds. Results come out through DataOut, LenderListDrop and the properties, and failures come
 * out only through ErrorReturn.
 */
using System;
using System.Data;
using System.Globalization;
namespace CalvaLia
{
    /// <summary>
    /// One instance holds one lender at a time, and the same fields serve as input for writes and
    /// as output of SelectListLenders, so a select overwrites whatever a caller had set before it.
    /// </summary>
    public class csListLenders
    {
        /// <summary>
        /// Receives the message copied from csData.ErrorReturn after a failed call. No method here
        /// resets it to empty, so a message from an earlier failure remains after a later call that
        /// succeeds; to judge a single call, clear it before that call.
        /// </summary>
        public string ErrorReturn
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }

        /// <summary>
        /// Set to csData.DataOut by SelectListLenders, SelectAllListLenders and InsertListLenders
        /// when csData reports no error. After a failure it keeps its previous table, which is null
        /// until some call has succeeded.
        /// </summary>
        public DataTable DataOut
        {
            get { return dtDataOut; }
            set { dtDataOut = value; }
        }
		
        /// <summary>
        /// Every read runs a new query through SelectDropDownLenders, so reading it twice queries
        /// the database twice. The table holds CompanyName then LenderID, sorted by CompanyName. If
        /// the query fails, the getter returns the table from the last successful read (null if
        /// there was none) and the message goes to ErrorReturn.
        /// </summary>
        public DataTable LenderListDrop
        {
            get
            {
                SelectDropDownLenders();
				return dtListLenderDrop;
            }
        }


        /// <summary>
        /// Key used in the WHERE clause of the single select, the update and the delete; it starts
        /// at 0. InsertListLenders replaces it with the value read back after inserting, and
        /// SelectListLenders rewrites it from the row it loads.
        /// </summary>
        public long LenderID
        {
            get { return lLenderID; }
            set { lLenderID = value; }
        }

        /// <summary>
        /// Kept as text and written between quotes, unlike AcctID, which goes into the SQL as a
        /// bare number.
        /// </summary>
        public string PaytermsID
        {
            get { return sPaytermsID; }
            set { sPaytermsID = value; }
        }

        public long AcctID
        {
            get { return lAcctID; }
            set { lAcctID = value; }
        }

        public string LookupCode
        {
            get { return sLookupCode; }
            set { sLookupCode = value; }
        }

        public string CompanyName
        {
            get { return sCompanyName; }
            set { sCompanyName = value; }
        }

        public string FirstName
        {
            get { return sFirstName; }
            set { sFirstName = value; }
        }

        public string LastName
        {
            get { return sLastName; }
            set { sLastName = value; }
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

        public string State
        {
            get { return sState; }
            set { sState = value; }
        }

        public string Zip
        {
            get { return sZip; }
            set { sZip = value; }
        }

        public string Phone
        {
            get { return sPhone; }
            set { sPhone = value; }
        }

        public string Fax
        {
            get { return sFax; }
            set { sFax = value; }
        }

        public string email
        {
            get { return semail; }
            set { semail = value; }
        }

        public string WebSite
        {
            get { return sWebSite; }
            set { sWebSite = value; }
        }

        public DateTime DateStarted
        {
            get { return dDateStarted; }
            set { dDateStarted = value; }
        }

        public long FedTaxNo
        {
            get { return lFedTaxNo; }
            set { lFedTaxNo = value; }
        }

        public long StateTaxNo
        {
            get { return lStateTaxNo; }
            set { lStateTaxNo = value; }
        }

        public DateTime LastCrg
        {
            get { return dLastCrg; }
            set { dLastCrg = value; }
        }

        public double AmtLastCrg
        {
            get { return dAmtLastCrg; }
            set { dAmtLastCrg = value; }
        }

        public DateTime LastPayment
        {
            get { return dLastPayment; }
            set { dLastPayment = value; }
        }

        public double AmtLastPayment
        {
            get { return dAmtLastPayment; }
            set { dAmtLastPayment = value; }
        }

        public double CreditLimit
        {
            get { return dCreditLimit; }
            set { dCreditLimit = value; }
        }

        public string Comments
        {
            get { return sComments; }
            set { sComments = value; }
        }


        /// <summary>
        /// Prepares a value for placement between single quotes in the generated SQL by doubling
        /// each embedded quote, so it's becomes it''s and the literal still closes where the
        /// concatenation expects. Null becomes an empty string, so an unset text field is written
        /// as ''.
        /// </summary>
        private static string SqlQuote(string sValue)
        {
            if (sValue == null) { return ""; }
            return sValue.Replace("'", "''");
        }

        /// <summary>
        /// Builds the single-row SELECT. Its column names match the names SelectListLenders reads
        /// back from the row, so a renamed column has to change in both places. lLenderID is
        /// appended as a plain number; with the default 0 the query looks for LenderID 0.
        /// </summary>
        private string ReturnSelectListLendersSQL
        {
            get
            {
                string sReturn = "";

                sReturn = "";
                sReturn = sReturn + "SELECT ";
                sReturn = sReturn + "LenderID ";
                sReturn = sReturn + ",PaytermsID ";
                sReturn = sReturn + ",AcctID ";
                sReturn = sReturn + ",LookupCode ";
                sReturn = sReturn + ",CompanyName ";
                sReturn = sReturn + ",FirstName ";
                sReturn = sReturn + ",LastName ";
                sReturn = sReturn + ",Address ";
                sReturn = sReturn + ",City ";
                sReturn = sReturn + ",State ";
                sReturn = sReturn + ",Zip ";
                sReturn = sReturn + ",Phone ";
                sReturn = sReturn + ",Fax ";
                sReturn = sReturn + ",email ";
                sReturn = sReturn + ",WebSite ";
                sReturn = sReturn + ",DateStarted ";
                sReturn = sReturn + ",FedTaxNo ";
                sReturn = sReturn + ",StateTaxNo ";
                sReturn = sReturn + ",LastCrg ";
                sReturn = sReturn + ",AmtLastCrg ";
                sReturn = sReturn + ",LastPayment ";
                sReturn = sReturn + ",AmtLastPayment ";
                sReturn = sReturn + ",CreditLimit ";
                sReturn = sReturn + ",Comments ";
                sReturn = sReturn + "FROM tblListLenders ";
                sReturn = sReturn + "WHERE LenderID = " + lLenderID;

                return sReturn;
            }
        }

        /// <summary>
        /// Uses the same column list as the single-row select but has no filter and sorts by
        /// CompanyName. Only SelectAllListLenders uses it, and that method copies nothing into the
        /// fields.
        /// </summary>
        private string ReturnSelectAllListLendersSQL
        {
            get
            {
                string sReturn = "";

                sReturn = "";
                sReturn = sReturn + "SELECT ";
                sReturn = sReturn + "LenderID ";
                sReturn = sReturn + ",PaytermsID ";
                sReturn = sReturn + ",AcctID ";
                sReturn = sReturn + ",LookupCode ";
                sReturn = sReturn + ",CompanyName ";
                sReturn = sReturn + ",FirstName ";
                sReturn = sReturn + ",LastName ";
                sReturn = sReturn + ",Address ";
                sReturn = sReturn + ",City ";
                sReturn = sReturn + ",State ";
                sReturn = sReturn + ",Zip ";
                sReturn = sReturn + ",Phone ";
                sReturn = sReturn + ",Fax ";
                sReturn = sReturn + ",email ";
                sReturn = sReturn + ",WebSite ";
                sReturn = sReturn + ",DateStarted ";
                sReturn = sReturn + ",FedTaxNo ";
                sReturn = sReturn + ",StateTaxNo ";
                sReturn = sReturn + ",LastCrg ";
                sReturn = sReturn + ",AmtLastCrg ";
                sReturn = sReturn + ",LastPayment ";
                sReturn = sReturn + ",AmtLastPayment ";
                sReturn = sReturn + ",CreditLimit ";
                sReturn = sReturn + ",Comments ";
                sReturn = sReturn + "FROM tblListLenders ";
                sReturn = sReturn + "Order By CompanyName";

                return sReturn;
            }
        }

        /// <summary>
        /// Builds an UPDATE that writes every field except LenderID, which appears only in WHERE.
        /// Text fields pass through SqlQuote, and the long fields are appended unquoted.
        /// </summary>
        private string ReturnUpdateListLendersSQL
        {
            get
            {
				string sReturn = "";

				sReturn = "";

				sReturn = sReturn + "Update ";
                sReturn = sReturn + "tblListLenders ";

                sReturn = sReturn + "Set ";
                sReturn = sReturn + " PaytermsID = '" + SqlQuote(sPaytermsID) + "'";
                sReturn = sReturn + ", AcctID = " + lAcctID;
                sReturn = sReturn + ", LookupCode = '" + SqlQuote(sLookupCode) + "'";
                sReturn = sReturn + ", CompanyName = '" + SqlQuote(sCompanyName) + "'";
                sReturn = sReturn + ", FirstName = '" + SqlQuote(sFirstName) + "'";
                sReturn = sReturn + ", LastName = '" + SqlQuote(sLastName) + "'";
                sReturn = sReturn + ", Address = '" + SqlQuote(sAddress) + "'";
                sReturn = sReturn + ", City = '" + SqlQuote(sCity) + "'";
                sReturn = sReturn + ", State = '" + SqlQuote(sState) + "'";
                sReturn = sReturn + ", Zip = '" + SqlQuote(sZip) + "'";
                sReturn = sReturn + ", Phone = '" + SqlQuote(sPhone) + "'";
                sReturn = sReturn + ", Fax = '" + SqlQuote(sFax) + "'";
                sReturn = sReturn + ", email = '" + SqlQuote(semail) + "'";
                sReturn = sReturn + ", WebSite = '" + SqlQuote(sWebSite) + "'";
                // The DateTime is turned into invariant yyyy-MM-dd HH:mm:ss text. The same applies
                // to every date in this statement and in the insert.
                sReturn = sReturn + ", DateStarted = '" + dDateStarted.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                sReturn = sReturn + ", FedTaxNo = " + lFedTaxNo;
                sReturn = sReturn + ", StateTaxNo = " + lStateTaxNo;
                sReturn = sReturn + ", LastCrg = '" + dLastCrg.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                // Doubles are written with the invariant number format, so 12.5 always comes out
                // as "12.5" whatever the current culture's decimal separator is.
                sReturn = sReturn + ", AmtLastCrg = " + dAmtLastCrg.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", LastPayment = '" + dLastPayment.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                sReturn = sReturn + ", AmtLastPayment = " + dAmtLastPayment.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", CreditLimit = " + dCreditLimit.ToString(CultureInfo.InvariantCulture);
                // The closing quote of the Comments literal is the only separator before WHERE, as
                // in Comments = 'x'WHERE LenderID = 7, so a column appended after Comments needs
                // its own trailing space.
                sReturn = sReturn + ", Comments = '" + SqlQuote(sComments) + "'";

                sReturn = sReturn + "WHERE LenderID = " + lLenderID;

                return sReturn;
            }
        }

        /// <summary>
        /// Builds an INSERT whose column list and value list must stay in the same order, 23 items
        /// each. LenderID is not among them; InsertListLenders learns its value afterwards from
        /// csData.DataOut.
        /// </summary>
        private string ReturnInsertListLendersSQL
        {
            get
            {
                string sReturn = "";

                sReturn = "";

                sReturn = sReturn + "Insert Into ";
                sReturn = sReturn + "tblListLenders ";

                sReturn = sReturn + "( ";
                // No trailing space is needed here, because the next piece starts with a comma.
                sReturn = sReturn + "PaytermsID";
                sReturn = sReturn + ",AcctID ";
                sReturn = sReturn + ",LookupCode ";
                sReturn = sReturn + ",CompanyName ";
                sReturn = sReturn + ",FirstName ";
                sReturn = sReturn + ",LastName ";
                sReturn = sReturn + ",Address ";
                sReturn = sReturn + ",City ";
                sReturn = sReturn + ",State ";
                sReturn = sReturn + ",Zip ";
                sReturn = sReturn + ",Phone ";
                sReturn = sReturn + ",Fax ";
                sReturn = sReturn + ",email ";
                sReturn = sReturn + ",WebSite ";
                sReturn = sReturn + ",DateStarted ";
                sReturn = sReturn + ",FedTaxNo ";
                sReturn = sReturn + ",StateTaxNo ";
                sReturn = sReturn + ",LastCrg ";
                sReturn = sReturn + ",AmtLastCrg ";
                sReturn = sReturn + ",LastPayment ";
                sReturn = sReturn + ",AmtLastPayment ";
                sReturn = sReturn + ",CreditLimit ";
                sReturn = sReturn + ",Comments ";
                sReturn = sReturn + ")  ";

                sReturn = sReturn + "Values ";
                sReturn = sReturn + "( ";

                // Values follow the column order above one for one; moving a line in one list
                // without the other puts data into the wrong column.
                sReturn = sReturn + " '" + SqlQuote(sPaytermsID) + "' ";
                sReturn = sReturn + ", " + lAcctID;
                sReturn = sReturn + ", '" + SqlQuote(sLookupCode) + "' ";
                sReturn = sReturn + ", '" + SqlQuote(sCompanyName) + "' ";
                sReturn = sReturn + ", '" + SqlQuote(sFirstName) + "' ";
                sReturn = sReturn + ", '" + SqlQuote(sLastName) + "' ";
                sReturn = sReturn + ", '" + SqlQuote(sAddress) + "' ";
                sReturn = sReturn + ", '" + SqlQuote(sCity) + "' ";
                sReturn = sReturn + ", '" + SqlQuote(sState) + "' ";
                sReturn = sReturn + ", '" + SqlQuote(sZip) + "' ";
                sReturn = sReturn + ", '" + SqlQuote(sPhone) + "' ";
                sReturn = sReturn + ", '" + SqlQuote(sFax) + "' ";
                sReturn = sReturn + ", '" + SqlQuote(semail) + "' ";
                sReturn = sReturn + ", '" + SqlQuote(sWebSite) + "' ";
                sReturn = sReturn + ", '" + dDateStarted.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
                sReturn = sReturn + ", " + lFedTaxNo;
                sReturn = sReturn + ", " + lStateTaxNo;
                sReturn = sReturn + ", '" + dLastCrg.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
                sReturn = sReturn + ", " + dAmtLastCrg.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", '" + dLastPayment.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
                sReturn = sReturn + ", " + dAmtLastPayment.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", " + dCreditLimit.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", '" + SqlQuote(sComments) + "' ";
                
                sReturn = sReturn + ") ";

                return sReturn;
            }
        }

        /// <summary>
        /// Deletes the rows whose LenderID equals lLenderID; with the default 0 it targets LenderID
        /// 0.
        /// </summary>
        private string ReturnDeleteListLendersSQL
        {
            get
            {
                string sReturn = "";

                sReturn = "";
                sReturn = sReturn + "Delete ";
                sReturn = sReturn + "FROM tblListLenders ";
                sReturn = sReturn + "WHERE LenderID = " + lLenderID;
                return sReturn;
            }

        }



	    /// <summary>
	    /// Loads the row whose key is LenderID into the fields and reads only the first row
	    /// returned. DataOut is replaced by the result even when it is empty, and when no row comes
	    /// back every field keeps its previous value.
	    /// </summary>
	    public void SelectListLenders()
	    {
		    string sSQL = ReturnSelectListLendersSQL;

		    CalvaLia.csGlobal lclGlobal = new CalvaLia.csGlobal();

            PrilaNia.csData lcldata = new PrilaNia.csData();
            DataRow drw = null;

            lcldata.ConnVistaDB = lclGlobal.Conn;
		    lcldata.SQL = sSQL;	
		    lcldata.FillDataTableVistaDB();
		    if ( lcldata.ErrorReturn == "")
		    {
                dtDataOut = lcldata.DataOut;
			    if (dtDataOut.Rows.Count != 0)
			    {
                    drw = dtDataOut.Rows[0];

				    // A DBNull column gives an empty string from ToString, so null columns are
				    // skipped and their fields keep the default or an earlier value. Numbers and
				    // dates are parsed back from ToString text with the current culture, the same
				    // culture that produced that text.
				    if ( drw["LenderID"].ToString() != "")	{ LenderID = Convert.ToInt64(drw["LenderID"].ToString());}
				    if ( drw["PaytermsID"].ToString() != "") { PaytermsID = drw["PaytermsID"].ToString();}
				    if ( drw["AcctID"].ToString() != "") { AcctID = Convert.ToInt64(drw["AcctID"].ToString());}
				    if ( drw["LookupCode"].ToString() != "") { LookupCode = drw["LookupCode"].ToString();}
				    if ( drw["CompanyName"].ToString() != "") { CompanyName = drw["CompanyName"].ToString();}
				    if ( drw["FirstName"].ToString() != "") { FirstName = drw["FirstName"].ToString();}
				    if ( drw["LastName"].ToString() != "") { LastName = drw["LastName"].ToString();}
				    if ( drw["Address"].ToString() != "") { Address = drw["Address"].ToString();}
				    if ( drw["City"].ToString() != "") { City = drw["City"].ToString();}
				    if ( drw["State"].ToString() != "") { State = drw["State"].ToString();}
				    if ( drw["Zip"].ToString() != "") { Zip = drw["Zip"].ToString();}
				    if ( drw["Phone"].ToString() != "") { Phone = drw["Phone"].ToString();}
				    if ( drw["Fax"].ToString() != "") { Fax = drw["Fax"].ToString();}
				    if ( drw["email"].ToString() != "") { email = drw["email"].ToString();}
				    if ( drw["WebSite"].ToString() != "") { WebSite = drw["WebSite"].ToString();}
				    if ( drw["DateStarted"].ToString() != "") { DateStarted = Convert.ToDateTime(drw["DateStarted"].ToString());}
				    if ( drw["FedTaxNo"].ToString() != "") { FedTaxNo = Convert.ToInt64(drw["FedTaxNo"].ToString());}
				    if ( drw["StateTaxNo"].ToString() != "") { StateTaxNo = Convert.ToInt64(drw["StateTaxNo"].ToString());}
				    if ( drw["LastCrg"].ToString() != "") { LastCrg = Convert.ToDateTime(drw["LastCrg"].ToString());}
				    if ( drw["AmtLastCrg"].ToString() != "") { AmtLastCrg = Convert.ToDouble(drw["AmtLastCrg"].ToString());}
				    if ( drw["LastPayment"].ToString() != "") { LastPayment = Convert.ToDateTime(drw["LastPayment"].ToString());}
				    if ( drw["AmtLastPayment"].ToString() != "") { AmtLastPayment = Convert.ToDouble(drw["AmtLastPayment"].ToString());}
				    if ( drw["CreditLimit"].ToString() != "") { CreditLimit = Convert.ToDouble(drw["CreditLimit"].ToString());}
				    if ( drw["Comments"].ToString() != "") { Comments = drw["Comments"].ToString();}
                }
		    }
		    else
		    {
                // On failure neither the fields nor DataOut are changed.
                sErrorReturn = lcldata.ErrorReturn;
		    }
            lcldata = null;
        }

        /// <summary>
        /// Fills DataOut with every lender ordered by CompanyName and leaves the property fields
        /// unchanged.
        /// </summary>
        public void SelectAllListLenders()
        {
            string sSQL = ReturnSelectAllListLendersSQL;

            CalvaLia.csGlobal lclGlobal = new CalvaLia.csGlobal();

            PrilaNia.csData lcldata = new PrilaNia.csData();

            lcldata.ConnVistaDB = lclGlobal.Conn;
            lcldata.SQL = sSQL;
            lcldata.FillDataTableVistaDB();
            if (lcldata.ErrorReturn == "")
            {
                dtDataOut = lcldata.DataOut;
            }
            else
            {
                sErrorReturn = lcldata.ErrorReturn;
            }
            lcldata = null;
        }

		
		/// <summary>
		/// Helper behind the LenderListDrop getter. It assigns dtListLenderDrop only on success, so
		/// a failed read leaves the previous list in place.
		/// </summary>
		private void SelectDropDownLenders()
		{
			string sSQL = "";

			csGlobal lclGlobal = new csGlobal();

			PrilaNia.csData lcldata = new PrilaNia.csData();
		
			lcldata.ConnVistaDB = lclGlobal.Conn;

			sSQL = "";
            sSQL = sSQL + "SELECT ";
            sSQL = sSQL + "CompanyName ";
            sSQL = sSQL + ",LenderID ";
            sSQL = sSQL + "FROM tblListLenders ";
            sSQL = sSQL + "Order By CompanyName ";

			lcldata.SQL = sSQL;	
			lcldata.FillDataTableVistaDB();
			if ( lcldata.ErrorReturn == "")
			{
				dtListLenderDrop = lcldata.DataOut;
			}
			else
			{
				sErrorReturn = lcldata.ErrorReturn;
			}
            lcldata = null;
		}

	    /// <summary>
	    /// Writes all fields over the row keyed by LenderID. Success is judged only from
	    /// csData.ErrorReturn and no row count is checked, so a LenderID that matches nothing
	    /// produces no message here.
	    /// </summary>
	    public void UpdateListLenders()
	    {

		    string sSQL = ReturnUpdateListLendersSQL;

		    CalvaLia.csGlobal lclGlobal = new CalvaLia.csGlobal();

            PrilaNia.csData lcldata = new PrilaNia.csData();

		    lcldata.ConnVistaDB = lclGlobal.Conn;
		    lcldata.SQL = sSQL;		
		    lcldata.UpdateDataVistaDB();
		    if ( lcldata.ErrorReturn != "")
		    {
			    ErrorReturn = lcldata.ErrorReturn;
		    }
            lcldata = null;
        }

	    /// <summary>
	    /// Adds the current field values as a new row, then reads the new key back out of
	    /// csData.DataOut on success. On failure lLenderID and DataOut keep their earlier values.
	    /// </summary>
	    public void InsertListLenders()
	    {
		    string sSQL = ReturnInsertListLendersSQL;

		    CalvaLia.csGlobal lclGlobal = new CalvaLia.csGlobal();

            PrilaNia.csData lcldata = new PrilaNia.csData();
            DataRow drw = null;

            lcldata.ConnVistaDB = lclGlobal.Conn;
		    lcldata.SQL = sSQL;		
		    lcldata.InsertDataVistaDB();
		    if ( lcldata.ErrorReturn != "")
		    {
			    ErrorReturn = lcldata.ErrorReturn;
		    }
		    else
		    {
                dtDataOut = lcldata.DataOut;
			    if (dtDataOut.Rows.Count != 0)
			    {
                    // Takes the first column of the last row in csData.DataOut as the new key and
                    // stores it straight into lLenderID, so a later UpdateListLenders or
                    // DeleteListLenders on this object uses that key. Convert.ToInt64 throws if
                    // that text is not a whole number.
                    drw = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    lLenderID = Convert.ToInt64(drw[0].ToString());
                }
		    }
            lcldata = null;
        }
	
	    /// <summary>
	    /// Runs the DELETE through UpdateDataVistaDB, the same csData call the update uses. The
	    /// object's fields are left as they were after the row is gone.
	    /// </summary>
	    public void DeleteListLenders()
	    {
		    string sSQL = ReturnDeleteListLendersSQL;

		    CalvaLia.csGlobal lclGlobal = new CalvaLia.csGlobal();
		
		    PrilaNia.csData lcldata = new PrilaNia.csData();

            lcldata.ConnVistaDB = lclGlobal.Conn;
		    lcldata.SQL = sSQL;		
		    lcldata.UpdateDataVistaDB();
		    if ( lcldata.ErrorReturn != "")
		    {
			    ErrorReturn = lcldata.ErrorReturn;
		    }
            lcldata = null;
        }


        /// <summary>
        /// Text fields start as empty strings rather than null, so a new object that is inserted
        /// without being filled writes '' to each text column.
        /// </summary>
        private string sErrorReturn = "";
        private string sPaytermsID = "";
        private string sLookupCode = "";
        private string sCompanyName = "";
        private string sFirstName = "";
        private string sLastName = "";
        private string sAddress = "";
        private string sCity = "";
        private string sState = "";
        private string sZip = "";
        private string sPhone = "";
        private string sFax = "";
        private string semail = "";
        private string sWebSite = "";
        /// <summary>
        /// These dates start at the date the object was created, at midnight, and are written by
        /// update and insert even if a caller never sets them.
        /// </summary>
        private DateTime dDateStarted = DateTime.Today;
        private DateTime dLastCrg = DateTime.Today;
        private DateTime dLastPayment = DateTime.Today;
        private string sComments = "";
		
	    private DataTable dtDataOut;
	    private DataTable dtListLenderDrop;
        
		/// <summary>
		/// Numeric fields start at 0, which is what an insert or update writes for any of them left
		/// unset.
		/// </summary>
		private long lLenderID;
	    private long lAcctID;
	    private long lFedTaxNo;
	    private long lStateTaxNo;
	    private double dAmtLastCrg;
	    private double dAmtLastPayment;
	    private double dCreditLimit;
    }
}
