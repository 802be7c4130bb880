/*
 * Maps one row of tblListDealers onto properties and moves it to and from the database with SQL
 * built as text. Private Return...SQL properties build each statement from the current field
 * values. Text is quoted through SqlText, and dates and doubles are written in invariant form.
 * Each public method passes one of these strings to a new csData, whose ConnVistaDB comes from a
 * new csGlobal. Select copies the first returned row into the properties, Insert reads the new key
 * into DealerID, and SelectAll only fills DataOut. Error text from csData lands in ErrorReturn.
 */
using System;
using System.Data;
using System.Globalization;
using PrilaNia;
namespace CalvaLia
{
    /// <summary>
    /// One dealer account row in tblListDealers, held as properties. Set DealerID (and the other
    /// fields for writes) before calling a Select, Update, Insert or Delete method; results come
    /// back through the properties, DataOut and ErrorReturn.
    /// </summary>
    public class csListDealers
    {
        /// <summary>
        /// Starts empty and is only ever set, never cleared, by Select, Update, Insert and Delete.
        /// A failure stays visible after later successful calls on the same instance, so clear it
        /// before reusing the object.
        /// </summary>
        private string sErrorReturn = "";
        /// <summary>
        /// Text fields start as empty strings, so inserting a fresh object writes '' into every
        /// text column rather than NULL.
        /// </summary>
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
        private string sWebsite = "";
        /// <summary>
        /// The three dates default to today, so an Insert without explicit dates stores the current
        /// day rather than an empty value.
        /// </summary>
        private DateTime dDateStarted = System.DateTime.Today;
        private DateTime dLastCrg = System.DateTime.Today;
        private DateTime dLastPayment = System.DateTime.Today;
        private string sComments = "";
        /// <summary>
        /// Null until a select, select-all or insert succeeds. An insert replaces it with whatever
        /// the data layer returned, so after an insert it no longer holds rows from an earlier
        /// select.
        /// </summary>
        private DataTable dtDataOut;
        /// <summary>
        /// Filled from the database after an insert. Update and delete both key on this value, so
        /// it must hold the intended dealer's ID before either call.
        /// </summary>
        private long lDealerID;
        private long lAcctID;
        /// <summary>
        /// The tax numbers are held as long, so they round-trip only as digits. A stored value such
        /// as 0123 reads back as 123, and a later update writes 123.
        /// </summary>
        private long lFedTaxNo;
        private long lStateTaxNo;
        private double dAmtLastCrg;
        private double dAmtLastPayment;
        private double dCreditLimit;
        public DataTable DataOut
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
        public long DealerID
        {
            get
            {
                return lDealerID;
            }
            set
            {
                lDealerID = value;
            }
        }
        public string PaytermsID
        {
            get
            {
                return sPaytermsID;
            }
            set
            {
                sPaytermsID = value;
            }
        }
        public long AcctID
        {
            get
            {
                return lAcctID;
            }
            set
            {
                lAcctID = value;
            }
        }
        public string LookupCode
        {
            get
            {
                return sLookupCode;
            }
            set
            {
                sLookupCode = value;
            }
        }
        public string CompanyName
        {
            get
            {
                return sCompanyName;
            }
            set
            {
                sCompanyName = value;
            }
        }
        public string FirstName
        {
            get
            {
                return sFirstName;
            }
            set
            {
                sFirstName = value;
            }
        }
        public string LastName
        {
            get
            {
                return sLastName;
            }
            set
            {
                sLastName = value;
            }
        }
        public string Address
        {
            get
            {
                return sAddress;
            }
            set
            {
                sAddress = value;
            }
        }
        public string City
        {
            get
            {
                return sCity;
            }
            set
            {
                sCity = value;
            }
        }
        public string State
        {
            get
            {
                return sState;
            }
            set
            {
                sState = value;
            }
        }
        public string Zip
        {
            get
            {
                return sZip;
            }
            set
            {
                sZip = value;
            }
        }
        public string Phone
        {
            get
            {
                return sPhone;
            }
            set
            {
                sPhone = value;
            }
        }
        public string Fax
        {
            get
            {
                return sFax;
            }
            set
            {
                sFax = value;
            }
        }
        public string email
        {
            get
            {
                return semail;
            }
            set
            {
                semail = value;
            }
        }
        public string Website
        {
            get
            {
                return sWebsite;
            }
            set
            {
                sWebsite = value;
            }
        }
        public DateTime DateStarted
        {
            get
            {
                return dDateStarted;
            }
            set
            {
                dDateStarted = value;
            }
        }
        public long FedTaxNo
        {
            get
            {
                return lFedTaxNo;
            }
            set
            {
                lFedTaxNo = value;
            }
        }
        public long StateTaxNo
        {
            get
            {
                return lStateTaxNo;
            }
            set
            {
                lStateTaxNo = value;
            }
        }
        public DateTime LastCrg
        {
            get
            {
                return dLastCrg;
            }
            set
            {
                dLastCrg = value;
            }
        }
        public double AmtLastCrg
        {
            get
            {
                return dAmtLastCrg;
            }
            set
            {
                dAmtLastCrg = value;
            }
        }
        public DateTime LastPayment
        {
            get
            {
                return dLastPayment;
            }
            set
            {
                dLastPayment = value;
            }
        }
        public double AmtLastPayment
        {
            get
            {
                return dAmtLastPayment;
            }
            set
            {
                dAmtLastPayment = value;
            }
        }
        public double CreditLimit
        {
            get
            {
                return dCreditLimit;
            }
            set
            {
                dCreditLimit = value;
            }
        }
        public string Comments
        {
            get
            {
                return sComments;
            }
            set
            {
                sComments = value;
            }
        }
        /// <summary>
        /// Doubles every single quote so a value such as O'Neil stays inside its quoted SQL
        /// literal, giving O''Neil. A null becomes an empty string, so a null field is written as
        /// '' rather than NULL.
        /// </summary>
        private static string SqlText(string sValue)
        {
            if (sValue == null)
            {
                return "";
            }
            return sValue.Replace("'", "''");
        }
        /// <summary>
        /// Like the other statement builders this is private, so callers can run statements only
        /// through the public methods.
        /// </summary>
        private string ReturnSelectListDealersSQL
        {
            get
            {
                string sSql = "";
                // SelectListDealers reads each of these column names from the returned row by
                // name, so renaming a column needs both places changed.
                sSql = sSql + "SELECT ";
                sSql = sSql + "DealerID ";
                sSql = sSql + ",PaytermsID ";
                sSql = sSql + ",AcctID ";
                sSql = sSql + ",LookupCode ";
                sSql = sSql + ",CompanyName ";
                sSql = sSql + ",FirstName ";
                sSql = sSql + ",LastName ";
                sSql = sSql + ",Address ";
                sSql = sSql + ",City ";
                sSql = sSql + ",State ";
                sSql = sSql + ",Zip ";
                sSql = sSql + ",Phone ";
                sSql = sSql + ",Fax ";
                sSql = sSql + ",email ";
                sSql = sSql + ",Website ";
                sSql = sSql + ",DateStarted ";
                sSql = sSql + ",FedTaxNo ";
                sSql = sSql + ",StateTaxNo ";
                sSql = sSql + ",LastCrg ";
                sSql = sSql + ",AmtLastCrg ";
                sSql = sSql + ",LastPayment ";
                sSql = sSql + ",AmtLastPayment ";
                sSql = sSql + ",CreditLimit ";
                sSql = sSql + ",Comments ";
                sSql = sSql + "FROM tblListDealers ";
                // DealerID is numeric and goes in unquoted. It defaults to 0, so a Select before
                // DealerID is set looks for DealerID 0.
                sSql = sSql + "WHERE DealerID = " + lDealerID;
                return sSql;
            }

        }
        /// <summary>
        /// Same column list as the single-row select but with no WHERE clause, so it returns every
        /// dealer. The two lists must be kept in step.
        /// </summary>
        private string ReturnSelectALLListDealersSQL
        {
            get
            {
                string sSql = "";
                sSql = sSql + "SELECT ";
                sSql = sSql + "DealerID ";
                sSql = sSql + ",PaytermsID ";
                sSql = sSql + ",AcctID ";
                sSql = sSql + ",LookupCode ";
                sSql = sSql + ",CompanyName ";
                sSql = sSql + ",FirstName ";
                sSql = sSql + ",LastName ";
                sSql = sSql + ",Address ";
                sSql = sSql + ",City ";
                sSql = sSql + ",State ";
                sSql = sSql + ",Zip ";
                sSql = sSql + ",Phone ";
                sSql = sSql + ",Fax ";
                sSql = sSql + ",email ";
                sSql = sSql + ",Website ";
                sSql = sSql + ",DateStarted ";
                sSql = sSql + ",FedTaxNo ";
                sSql = sSql + ",StateTaxNo ";
                sSql = sSql + ",LastCrg ";
                sSql = sSql + ",AmtLastCrg ";
                sSql = sSql + ",LastPayment ";
                sSql = sSql + ",AmtLastPayment ";
                sSql = sSql + ",CreditLimit ";
                sSql = sSql + ",Comments ";
                sSql = sSql + "FROM tblListDealers ";
                // No ORDER BY is given, so rows come back in whatever order the database chooses.
                return sSql;
            }
        }
        /// <summary>
        /// Writes every column at once. Any property not loaded or set first overwrites the stored
        /// value with its default: an empty string, 0, or today's date.
        /// </summary>
        private string ReturnUpdateListDealersSQL
        {
            get
            {
                string sSql = "";
                sSql = sSql + "Update ";
                sSql = sSql + "tblListDealers ";
                sSql = sSql + "Set ";
                // PaytermsID is a string here and is quoted, unlike the other IDs, which are
                // written as bare numbers.
                sSql = sSql + "PaytermsID = '" + SqlText(sPaytermsID) + "' ";
                // AcctID, FedTaxNo and StateTaxNo are longs written without quotes. Their default
                // of 0 is stored as 0, not as an empty value.
                sSql = sSql + ", AcctID = " + lAcctID;
                sSql = sSql + ", LookupCode = '" + SqlText(sLookupCode) + "'";
                sSql = sSql + ", CompanyName = '" + SqlText(sCompanyName) + "'";
                sSql = sSql + ", FirstName = '" + SqlText(sFirstName) + "'";
                sSql = sSql + ", LastName = '" + SqlText(sLastName) + "'";
                sSql = sSql + ", Address = '" + SqlText(sAddress) + "'";
                sSql = sSql + ", City = '" + SqlText(sCity) + "'";
                sSql = sSql + ", State = '" + SqlText(sState) + "'";
                sSql = sSql + ", Zip = '" + SqlText(sZip) + "'";
                sSql = sSql + ", Phone = '" + SqlText(sPhone) + "'";
                sSql = sSql + ", Fax = '" + SqlText(sFax) + "'";
                sSql = sSql + ", email = '" + SqlText(semail) + "'";
                sSql = sSql + ", Website = '" + SqlText(sWebsite) + "'";
                // Dates are embedded as invariant yyyy-MM-dd HH:mm:ss text, whatever the current
                // culture.
                sSql = sSql + ", DateStarted = '" + dDateStarted.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                sSql = sSql + ", FedTaxNo = " + lFedTaxNo;
                sSql = sSql + ", StateTaxNo = " + lStateTaxNo;
                // LastCrg and LastPayment use the same invariant format as DateStarted. A value
                // left at its DateTime.Today default is written with a time part of 00:00:00.
                sSql = sSql + ", LastCrg = '" + dLastCrg.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                // Doubles use the invariant culture, so 12.5 is always written as 12.5.
                sSql = sSql + ", AmtLastCrg = " + dAmtLastCrg.ToString(CultureInfo.InvariantCulture);
                sSql = sSql + ", LastPayment = '" + dLastPayment.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                sSql = sSql + ", AmtLastPayment = " + dAmtLastPayment.ToString(CultureInfo.InvariantCulture);
                sSql = sSql + ", CreditLimit = " + dCreditLimit.ToString(CultureInfo.InvariantCulture);
                // Comments is the last SET item. The WHERE clause that follows brings its own
                // leading space, so the two do not run together.
                sSql = sSql + ", Comments = '" + SqlText(sComments) + "'";
                // While DealerID holds its default of 0, this update changes only a row whose
                // DealerID is 0, if one exists.
                sSql = sSql + " WHERE DealerID = " + lDealerID;
                return sSql;
            }

        }
        /// <summary>
        /// DealerID is left out of the column list; the database is expected to assign it, and
        /// InsertListDealers reads it back afterwards.
        /// </summary>
        private string ReturnInsertListDealersSQL
        {
            get
            {
                string sSql = "";
                sSql = sSql + "Insert Into ";
                sSql = sSql + "tblListDealers ";
                sSql = sSql + "( ";
                sSql = sSql + "PaytermsID ";
                sSql = sSql + ",AcctID ";
                sSql = sSql + ",LookupCode ";
                sSql = sSql + ",CompanyName ";
                sSql = sSql + ",FirstName ";
                sSql = sSql + ",LastName ";
                sSql = sSql + ",Address ";
                sSql = sSql + ",City ";
                sSql = sSql + ",State ";
                sSql = sSql + ",Zip ";
                sSql = sSql + ",Phone ";
                sSql = sSql + ",Fax ";
                sSql = sSql + ",email ";
                sSql = sSql + ",Website ";
                sSql = sSql + ",DateStarted ";
                sSql = sSql + ",FedTaxNo ";
                sSql = sSql + ",StateTaxNo ";
                sSql = sSql + ",LastCrg ";
                sSql = sSql + ",AmtLastCrg ";
                sSql = sSql + ",LastPayment ";
                sSql = sSql + ",AmtLastPayment ";
                sSql = sSql + ",CreditLimit ";
                sSql = sSql + ",Comments ";
                sSql = sSql + ")  ";
                sSql = sSql + "Values ";
                sSql = sSql + "( ";
                // The value order must match the column list above one for one. Adding or moving a
                // column means changing both lists in the same place.
                sSql = sSql + " '" + SqlText(sPaytermsID) + "' ";
                sSql = sSql + ", " + lAcctID;
                sSql = sSql + ", '" + SqlText(sLookupCode) + "' ";
                sSql = sSql + ", '" + SqlText(sCompanyName) + "' ";
                sSql = sSql + ", '" + SqlText(sFirstName) + "' ";
                sSql = sSql + ", '" + SqlText(sLastName) + "' ";
                sSql = sSql + ", '" + SqlText(sAddress) + "' ";
                sSql = sSql + ", '" + SqlText(sCity) + "' ";
                sSql = sSql + ", '" + SqlText(sState) + "' ";
                sSql = sSql + ", '" + SqlText(sZip) + "' ";
                sSql = sSql + ", '" + SqlText(sPhone) + "' ";
                sSql = sSql + ", '" + SqlText(sFax) + "' ";
                sSql = sSql + ", '" + SqlText(semail) + "' ";
                sSql = sSql + ", '" + SqlText(sWebsite) + "' ";
                // Dates in the VALUES list use the same invariant format as the update, so an
                // insert and an update of the same object write identical date text.
                sSql = sSql + ", '" + dDateStarted.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
                sSql = sSql + ", " + lFedTaxNo;
                sSql = sSql + ", " + lStateTaxNo;
                sSql = sSql + ", '" + dLastCrg.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
                // The invariant culture keeps a decimal comma from the machine's culture out of
                // this list. There, a value such as 12,5 would be read as two separate values and
                // break the match with the column list.
                sSql = sSql + ", " + dAmtLastCrg.ToString(CultureInfo.InvariantCulture);
                sSql = sSql + ", '" + dLastPayment.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "' ";
                sSql = sSql + ", " + dAmtLastPayment.ToString(CultureInfo.InvariantCulture);
                sSql = sSql + ", " + dCreditLimit.ToString(CultureInfo.InvariantCulture);
                sSql = sSql + ", '" + SqlText(sComments) + "' ";
                sSql = sSql + ") ";
                return sSql;
            }

        }
        private string ReturnDeleteListDealersSQL
        {
            get
            {
                string sSql = "";
                sSql = sSql + "Delete ";
                sSql = sSql + "FROM tblListDealers ";
                // DealerID is the only condition, so one call removes just the rows carrying that
                // ID. With the default of 0, that means dealer 0.
                sSql = sSql + "WHERE DealerID = " + lDealerID;
                return sSql;
            }

        }
        /// <summary>
        /// Loads one dealer by DealerID into the properties. With no matching row the properties
        /// keep their earlier values, so the caller cannot tell from them alone that nothing was
        /// found.
        /// </summary>
        public void SelectListDealers()
        {
            string sSql = ReturnSelectListDealersSQL;
            csGlobal myGlobal = new csGlobal();
            csData myData = new csData();
            DataRow dtRow = null;
            myData.ConnVistaDB = myGlobal.Conn;
            myData.SQL = sSql;
            myData.FillDataTableVistaDB();
            // A failed fill is copied to ErrorReturn here; on failure DataOut and the
            // properties are simply left unchanged.
            if (myData.ErrorReturn == "")
            {
                dtDataOut = myData.DataOut;
                // A DealerID with no match still replaces DataOut, with an empty table, while
                // every property stays as it was.
                if (dtDataOut.Rows.Count != 0)
                {
                    // Only row 0 is read, and any further rows are ignored.
                    dtRow = dtDataOut.Rows[0];
                    // Each column is assigned only when its text is non-empty. A NULL or empty
                    // database value therefore leaves the property's previous value in place
                    // instead of clearing it.
                    if (dtRow["DealerID"].ToString() != "")
                    {
                        // Convert.ToInt64 throws on text that is not a whole number, and nothing
                        // here catches it. Because properties are set in column order, a bad value
                        // partway down leaves the properties before it already overwritten.
                        this.DealerID = System.Convert.ToInt64(dtRow["DealerID"].ToString());
                    }
                    if (dtRow["PaytermsID"].ToString() != "")
                    {
                        this.PaytermsID = dtRow["PaytermsID"].ToString();
                    }
                    if (dtRow["AcctID"].ToString() != "")
                    {
                        this.AcctID = System.Convert.ToInt64(dtRow["AcctID"].ToString());
                    }
                    if (dtRow["LookupCode"].ToString() != "")
                    {
                        this.LookupCode = dtRow["LookupCode"].ToString();
                    }
                    if (dtRow["CompanyName"].ToString() != "")
                    {
                        this.CompanyName = dtRow["CompanyName"].ToString();
                    }
                    if (dtRow["FirstName"].ToString() != "")
                    {
                        this.FirstName = dtRow["FirstName"].ToString();
                    }
                    if (dtRow["LastName"].ToString() != "")
                    {
                        this.LastName = dtRow["LastName"].ToString();
                    }
                    if (dtRow["Address"].ToString() != "")
                    {
                        this.Address = dtRow["Address"].ToString();
                    }
                    if (dtRow["City"].ToString() != "")
                    {
                        this.City = dtRow["City"].ToString();
                    }
                    if (dtRow["State"].ToString() != "")
                    {
                        this.State = dtRow["State"].ToString();
                    }
                    if (dtRow["Zip"].ToString() != "")
                    {
                        this.Zip = dtRow["Zip"].ToString();
                    }
                    if (dtRow["Phone"].ToString() != "")
                    {
                        this.Phone = dtRow["Phone"].ToString();
                    }
                    if (dtRow["Fax"].ToString() != "")
                    {
                        this.Fax = dtRow["Fax"].ToString();
                    }
                    if (dtRow["email"].ToString() != "")
                    {
                        this.email = dtRow["email"].ToString();
                    }
                    if (dtRow["Website"].ToString() != "")
                    {
                        this.Website = dtRow["Website"].ToString();
                    }
                    if (dtRow["DateStarted"].ToString() != "")
                    {
                        // Dates are parsed from the row's text with Convert.ToDateTime, which uses
                        // the current culture. A date that cannot be parsed throws here, just as a
                        // bad number does.
                        this.DateStarted = System.Convert.ToDateTime(dtRow["DateStarted"].ToString());
                    }
                    if (dtRow["FedTaxNo"].ToString() != "")
                    {
                        this.FedTaxNo = System.Convert.ToInt64(dtRow["FedTaxNo"].ToString());
                    }
                    if (dtRow["StateTaxNo"].ToString() != "")
                    {
                        this.StateTaxNo = System.Convert.ToInt64(dtRow["StateTaxNo"].ToString());
                    }
                    if (dtRow["LastCrg"].ToString() != "")
                    {
                        this.LastCrg = System.Convert.ToDateTime(dtRow["LastCrg"].ToString());
                    }
                    if (dtRow["AmtLastCrg"].ToString() != "")
                    {
                        this.AmtLastCrg = System.Convert.ToDouble(dtRow["AmtLastCrg"].ToString());
                    }
                    if (dtRow["LastPayment"].ToString() != "")
                    {
                        this.LastPayment = System.Convert.ToDateTime(dtRow["LastPayment"].ToString());
                    }
                    if (dtRow["AmtLastPayment"].ToString() != "")
                    {
                        this.AmtLastPayment = System.Convert.ToDouble(dtRow["AmtLastPayment"].ToString());
                    }
                    if (dtRow["CreditLimit"].ToString() != "")
                    {
                        this.CreditLimit = System.Convert.ToDouble(dtRow["CreditLimit"].ToString());
                    }
                    if (dtRow["Comments"].ToString() != "")
                    {
                        // Comments is the last column read. Because an empty value is skipped,
                        // loading dealer B into an instance that last held dealer A leaves A's
                        // comments showing if B has none.
                        this.Comments = dtRow["Comments"].ToString();
                    }
                }
            }
            else
            {
                ErrorReturn = myData.ErrorReturn;
            }
            myData = null;
        }
        public void UpdateListDealers()
        {
            // If the dealer is first loaded with SelectListDealers and then a few properties are
            // changed, the untouched columns are written back with the values just read. The
            // exception is any column Select skipped as empty: its property keeps an older value,
            // and that older value is written.
            string sSql = ReturnUpdateListDealersSQL;
            csGlobal myGlobal = new csGlobal();
            csData myData = new csData();
            myData.ConnVistaDB = myGlobal.Conn;
            myData.SQL = sSql;
            // No affected-row count is read, so an update whose DealerID matches no row reports no
            // error.
            myData.UpdateDataVistaDB();
            if (myData.ErrorReturn != "")
            {
                ErrorReturn = myData.ErrorReturn;
            }
            myData = null;
        }
        /// <summary>
        /// Inserts the current properties. On success it takes the new key from the first column of
        /// the last row that the data layer returns, and stores it in DealerID.
        /// </summary>
        public void InsertListDealers()
        {
            string sSql = ReturnInsertListDealersSQL;
            csGlobal myGlobal = new csGlobal();
            csData myData = new csData();
            DataRow dtRow = null;
            myData.ConnVistaDB = myGlobal.Conn;
            myData.SQL = sSql;
            // Only the insert path reads DataOut after the call to obtain a key. The update and
            // delete paths ignore it.
            myData.InsertDataVistaDB();
            if (myData.ErrorReturn != "")
            {
                ErrorReturn = myData.ErrorReturn;
            }
            else
            {
                // DataOut now holds the insert's result table instead of dealer rows, replacing
                // anything an earlier select put there.
                dtDataOut = myData.DataOut;
                if (dtDataOut.Rows.Count != 0)
                {
                    // Column 0 of the last row is converted with Convert.ToInt64, which throws if
                    // that value is not a whole number.
                    dtRow = dtDataOut.Rows[(dtDataOut.Rows.Count) - 1];
                    // If the data layer returns no rows, DealerID keeps whatever it held before
                    // the insert.
                    this.DealerID = System.Convert.ToInt64(dtRow[0].ToString());
                }
            }
            myData = null;
        }
        /// <summary>
        /// Runs through UpdateDataVistaDB because the data layer has no separate delete call.
        /// Deleting a DealerID that does not exist gives no error here.
        /// </summary>
        public void DeleteListDealers()
        {
            string sSql = ReturnDeleteListDealersSQL;
            csGlobal myGlobal = new csGlobal();
            csData myData = new csData();
            myData.ConnVistaDB = myGlobal.Conn;
            myData.SQL = sSql;
            // After a successful delete, every property, DealerID included, still holds the
            // removed dealer's values. A following Update would target a row that no longer
            // exists, and an Insert would add the dealer again under a new key.
            myData.UpdateDataVistaDB();
            if (myData.ErrorReturn != "")
            {
                ErrorReturn = myData.ErrorReturn;
            }
            myData = null;
        }
        /// <summary>
        /// Fills DataOut with every dealer but leaves the single-record properties untouched.
        /// </summary>
        public void SelectAllListDealers()
        {
            // This uses the column list with no WHERE clause, so DealerID plays no part here.
            string sSql = ReturnSelectALLListDealersSQL;
            csGlobal myGlobal = new csGlobal();
            csData myData = new csData();
            myData.ConnVistaDB = myGlobal.Conn;
            myData.SQL = sSql;
            myData.FillDataTableVistaDB();
            // On error, DataOut keeps the table from any earlier call instead of being cleared.
            if (myData.ErrorReturn == "")
            {
                dtDataOut = myData.DataOut;
            }
            else
            {
                ErrorReturn = myData.ErrorReturn;
            }
            // Each method drops its csData at the end, and the class keeps no csData instance
            // between calls.
            myData = null;
        }
    }
}
