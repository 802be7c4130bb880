/*
 * Holds one warranty company record from tblListWarranty and moves it to and from the VistaDB data
 * layer; the record covers contact and address, contract terms, tax numbers and notes, keyed by
 * WarrantyID. Callers set properties, call a method, then read the fields, DataOut or ErrorReturn.
 * Every method builds its SQL from the current fields through a private property, runs it on a new
 * PrilaNia.csData given csGlobal.Conn, and then either loads results or copies the data layer's
 * error. SelectListWarranty loads one row into the fields, while SelectAllListWarranty only fills
 * DataOut with every row and leaves the fields alone. Text goes through SqlText and doubles
 * through InvariantCulture before being spliced into the statement.
 */
using System;
using System.Data;
using System.Globalization;

namespace CalvaLia
{
    /// <summary>
    /// Summary description for csListWarranty.
    /// 
    /// This class is a VistaDB wrapper for the Dealer Service class Warranty Tables.
    /// It also will add the Dealer Service specific methods that are needed
    /// for Dealer Service.
    /// </summary>
    public class csListWarranty
    {
        /// <summary>
        /// Receives the table from whichever of SelectListWarranty, SelectAllListWarranty or
        /// InsertListWarranty succeeded last; null until then.
        /// </summary>
        private DataTable dtDataOut;										// Data Table to return data back into
        /// <summary>
        /// Written only when the data layer reports an error and never reset by these methods, so a
        /// caller reusing the object should clear it before each call.
        /// </summary>
        private string sErrorReturn = "";

        // Database Fields
        private long lWarrantyID;
        /// <summary>
        /// Text fields start as "", so an unset field is written as an empty '' literal.
        /// </summary>
        private string sCompanyName = "";
        private string sFirstName = "";
        private string sMiddleIN = "";
        private string sLastName = "";
        private string sJrSr = "";
        private string sAddr1 = "";
        private string sAddr2 = "";
        private string sCity = "";
        private string sState = "";
        private string sZip = "";
        private string sPhone = "";
        private string sFax = "";
        private string sEmail = "";
        private string sWebsite = "";
        private string sContractNumber = "";
        /// <summary>
        /// Miles and term are whole numbers appended as plain integer text; the cost, price and
        /// deductible below are the only values formatted with InvariantCulture.
        /// </summary>
        private long lContractMiles;
        private long lContractTerm;
        private double dContractCost;
        private double dContractPrice;
        private double dContractDeductable;
        /// <summary>
        /// Tax numbers are kept as text and quoted in SQL, so leading zeros or dashes in them
        /// survive.
        /// </summary>
        private string sFedTaxNum = "";
        private string sStateTaxNum = "";
        private string sNotes = "";

        /// <summary>
        /// Public attributes sent to and from the calling program
        /// </summary>
        #region Public Attributes
        public DataTable DataOut    // Data Out Return to caller
        {
            get { return dtDataOut; }
            set { dtDataOut = value; }
        }
        public string ErrorReturn		// Error Return variable
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }
        /// <summary>
        /// WarrantyID is the key used by the single-row Select, Update and Delete, and Insert fills
        /// it in.
        /// </summary>
        public long WarrantyID
        {
            get { return lWarrantyID; }
            set { lWarrantyID = value; }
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
        public string MiddleIN
        {
            get { return sMiddleIN; }
            set { sMiddleIN = value; }
        }
        public string LastName
        {
            get { return sLastName; }
            set { sLastName = value; }
        }
        public string JrSr
        {
            get { return sJrSr; }
            set { sJrSr = value; }
        }
        public string Addr1
        {
            get { return sAddr1; }
            set { sAddr1 = value; }
        }
        public string Addr2
        {
            get { return sAddr2; }
            set { sAddr2 = value; }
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
        public string Email
        {
            get { return sEmail; }
            set { sEmail = value; }
        }
        public string Website
        {
            get { return sWebsite; }
            set { sWebsite = value; }
        }
        public string ContractNumber
        {
            get { return sContractNumber; }
            set { sContractNumber = value; }
        }
        /// <summary>
        /// Numeric contract fields are written into the SQL without quotes. They go in through
        /// their invariant-culture string form.
        /// </summary>
        public long ContractMiles
        {
            get { return lContractMiles; }
            set { lContractMiles = value; }
        }
        public long ContractTerm
        {
            get { return lContractTerm; }
            set { lContractTerm = value; }
        }
        public double ContractCost
        {
            get { return dContractCost; }
            set { dContractCost = value; }
        }
        public double ContractPrice
        {
            get { return dContractPrice; }
            set { dContractPrice = value; }
        }
        public double ContractDeductable
        {
            get { return dContractDeductable; }
            set { dContractDeductable = value; }
        }
        public string FedTaxNum
        {
            get { return sFedTaxNum; }
            set { sFedTaxNum = value; }
        }
        public string StateTaxNum
        {
            get { return sStateTaxNum; }
            set { sStateTaxNum = value; }
        }
        public string Notes
        {
            get { return sNotes; }
            set { sNotes = value; }
        }
        #endregion

        // All the SQL String Select, Update, Insert, Delete
        #region SQL Strings
        // Doubles single quotes so a text value stays inside its SQL literal
        private static string SqlText(string sValue)
        {
            // Null becomes "" and each ' becomes '', e.g. Dealer's gives Dealer''s, which SQL
            // reads back as Dealer's inside the surrounding quotes.
            return sValue == null ? "" : sValue.Replace("'", "''");
        }
        /// <summary>
        /// Reads the full record for the WarrantyID held in the field; with the default 0 it asks
        /// for WarrantyID = 0.
        /// </summary>
        private string ReturnSelectListWarrantySQL
        {
            get
            {
                string strSQL = "";

                strSQL = "SELECT ";
                strSQL = strSQL + "WarrantyID ";
                strSQL = strSQL + ",CompanyName ";
                strSQL = strSQL + ",FirstName ";
                strSQL = strSQL + ",MiddleIN ";
                strSQL = strSQL + ",LastName ";
                strSQL = strSQL + ",JrSr ";
                strSQL = strSQL + ",Addr1 ";
                strSQL = strSQL + ",Addr2 ";
                strSQL = strSQL + ",City ";
                strSQL = strSQL + ",State ";
                strSQL = strSQL + ",Zip ";
                strSQL = strSQL + ",Phone ";
                strSQL = strSQL + ",Fax ";
                strSQL = strSQL + ",Email ";
                strSQL = strSQL + ",Website ";
                strSQL = strSQL + ",ContractNumber ";
                strSQL = strSQL + ",ContractMiles ";
                strSQL = strSQL + ",ContractTerm ";
                strSQL = strSQL + ",ContractCost ";
                strSQL = strSQL + ",ContractPrice ";
                strSQL = strSQL + ",ContractDeductable ";
                strSQL = strSQL + ",FedTaxNum ";
                strSQL = strSQL + ",StateTaxNum ";
                strSQL = strSQL + ",Notes ";
                strSQL = strSQL + "FROM tblListWarranty ";
                strSQL = strSQL + "WHERE WarrantyID = " + lWarrantyID;

                return strSQL;
            }
        }
        /// <summary>
        /// Has no Where clause, so every row of tblListWarranty is returned; CompanyName comes
        /// before WarrantyID here, unlike the single-row select, so code reading the result by
        /// position finds CompanyName at index 0 and WarrantyID at index 1.
        /// </summary>
        private string ReturnSelectAllListWarrantySQL
        {
            get
            {
                string strSQL = "";

                strSQL = "SELECT ";
                strSQL = strSQL + "CompanyName ";
                strSQL = strSQL + ",WarrantyID ";
                strSQL = strSQL + ",FirstName ";
                strSQL = strSQL + ",MiddleIN ";
                strSQL = strSQL + ",LastName ";
                strSQL = strSQL + ",JrSr ";
                strSQL = strSQL + ",Addr1 ";
                strSQL = strSQL + ",Addr2 ";
                strSQL = strSQL + ",City ";
                strSQL = strSQL + ",State ";
                strSQL = strSQL + ",Zip ";
                strSQL = strSQL + ",Phone ";
                strSQL = strSQL + ",Fax ";
                strSQL = strSQL + ",Email ";
                strSQL = strSQL + ",Website ";
                strSQL = strSQL + ",ContractNumber ";
                strSQL = strSQL + ",ContractMiles ";
                strSQL = strSQL + ",ContractTerm ";
                strSQL = strSQL + ",ContractCost ";
                strSQL = strSQL + ",ContractPrice ";
                strSQL = strSQL + ",ContractDeductable ";
                strSQL = strSQL + ",FedTaxNum ";
                strSQL = strSQL + ",StateTaxNum ";
                strSQL = strSQL + ",Notes ";
                strSQL = strSQL + "FROM tblListWarranty ";

                return strSQL;
            }
        }
        private string ReturnUpdateListWarrantySQL
        {
            get
            {
                string strSQL = "";

                strSQL = "Update ";
                strSQL = strSQL + "tblListWarranty ";
                strSQL = strSQL + "Set ";
                // The Set list opens with a space and no comma, and every later column begins with
                // ", ", so the first entry must stay comma-free if lines are reordered.
                strSQL = strSQL + " CompanyName = '" + SqlText(sCompanyName) + "'";
                strSQL = strSQL + ", FirstName = '" + SqlText(sFirstName) + "'";
                strSQL = strSQL + ", MiddleIN = '" + SqlText(sMiddleIN) + "'";
                strSQL = strSQL + ", LastName = '" + SqlText(sLastName) + "'";
                strSQL = strSQL + ", JrSr = '" + SqlText(sJrSr) + "'";
                strSQL = strSQL + ", Addr1 = '" + SqlText(sAddr1) + "'";
                strSQL = strSQL + ", Addr2 = '" + SqlText(sAddr2) + "'";
                strSQL = strSQL + ", City = '" + SqlText(sCity) + "'";
                strSQL = strSQL + ", State = '" + SqlText(sState) + "'";
                strSQL = strSQL + ", Zip = '" + SqlText(sZip) + "'";
                strSQL = strSQL + ", Phone = '" + SqlText(sPhone) + "'";
                strSQL = strSQL + ", Fax = '" + SqlText(sFax) + "'";
                strSQL = strSQL + ", Email = '" + SqlText(sEmail) + "'";
                strSQL = strSQL + ", Website = '" + SqlText(sWebsite) + "'";
                strSQL = strSQL + ", ContractNumber = '" + SqlText(sContractNumber) + "'";
                // Miles and term are appended bare, e.g. 36000 gives ", ContractMiles = 36000".
                strSQL = strSQL + ", ContractMiles = " + lContractMiles;
                strSQL = strSQL + ", ContractTerm = " + lContractTerm;
                // InvariantCulture keeps the decimal point a period, e.g. 1250.75 stays 1250.75
                // instead of 1250,75, which the comma-separated Set list would split into two
                // values.
                strSQL = strSQL + ", ContractCost = " + dContractCost.ToString(CultureInfo.InvariantCulture);
                strSQL = strSQL + ", ContractPrice = " + dContractPrice.ToString(CultureInfo.InvariantCulture);
                strSQL = strSQL + ", ContractDeductable = " + dContractDeductable.ToString(CultureInfo.InvariantCulture);
                strSQL = strSQL + ", FedTaxNum = '" + SqlText(sFedTaxNum) + "'";
                strSQL = strSQL + ", StateTaxNum = '" + SqlText(sStateTaxNum) + "'";
                strSQL = strSQL + ", Notes = '" + SqlText(sNotes) + "'";
                // Every column of the record is overwritten, so any field not loaded or set
                // beforehand is written as '' or 0 to the row with this WarrantyID.
                strSQL = strSQL + " WHERE WarrantyID = " + lWarrantyID;

                return strSQL;
            }
        }
        private string ReturnInsertListWarrantySQL
        {
            get
            {
                string strSQL = "";

                // WarrantyID is left out; InsertListWarranty picks up the key from the table the
                // data layer returns.
                strSQL = "Insert Into ";
                strSQL = strSQL + "tblListWarranty ";
                strSQL = strSQL + "( ";
                strSQL = strSQL + "CompanyName ";
                strSQL = strSQL + ",FirstName ";
                strSQL = strSQL + ",MiddleIN ";
                strSQL = strSQL + ",LastName ";
                strSQL = strSQL + ",JrSr ";
                strSQL = strSQL + ",Addr1 ";
                strSQL = strSQL + ",Addr2 ";
                strSQL = strSQL + ",City ";
                strSQL = strSQL + ",State ";
                strSQL = strSQL + ",Zip ";
                strSQL = strSQL + ",Phone ";
                strSQL = strSQL + ",Fax ";
                strSQL = strSQL + ",Email ";
                strSQL = strSQL + ",Website ";
                strSQL = strSQL + ",ContractNumber ";
                strSQL = strSQL + ",ContractMiles ";
                strSQL = strSQL + ",ContractTerm ";
                strSQL = strSQL + ",ContractCost ";
                strSQL = strSQL + ",ContractPrice ";
                strSQL = strSQL + ",ContractDeductable ";
                strSQL = strSQL + ",FedTaxNum ";
                strSQL = strSQL + ",StateTaxNum ";
                strSQL = strSQL + ",Notes ";
                // The column list and the Values list must stay in the same order, 23 entries
                // each; a value moved without its column lands in the wrong field.
                strSQL = strSQL + ")  ";
                strSQL = strSQL + "Values ";
                strSQL = strSQL + "( ";
                strSQL = strSQL + " '" + SqlText(sCompanyName) + "' ";
                strSQL = strSQL + ", '" + SqlText(sFirstName) + "' ";
                strSQL = strSQL + ", '" + SqlText(sMiddleIN) + "' ";
                strSQL = strSQL + ", '" + SqlText(sLastName) + "' ";
                strSQL = strSQL + ", '" + SqlText(sJrSr) + "' ";
                strSQL = strSQL + ", '" + SqlText(sAddr1) + "' ";
                strSQL = strSQL + ", '" + SqlText(sAddr2) + "' ";
                strSQL = strSQL + ", '" + SqlText(sCity) + "' ";
                strSQL = strSQL + ", '" + SqlText(sState) + "' ";
                strSQL = strSQL + ", '" + SqlText(sZip) + "' ";
                strSQL = strSQL + ", '" + SqlText(sPhone) + "' ";
                strSQL = strSQL + ", '" + SqlText(sFax) + "' ";
                strSQL = strSQL + ", '" + SqlText(sEmail) + "' ";
                strSQL = strSQL + ", '" + SqlText(sWebsite) + "' ";
                strSQL = strSQL + ", '" + SqlText(sContractNumber) + "' ";
                // Numeric values carry no quotes here, matching the bare form used in the Update
                // statement.
                strSQL = strSQL + ", " + lContractMiles;
                strSQL = strSQL + ", " + lContractTerm;
                strSQL = strSQL + ", " + dContractCost.ToString(CultureInfo.InvariantCulture);
                strSQL = strSQL + ", " + dContractPrice.ToString(CultureInfo.InvariantCulture);
                strSQL = strSQL + ", " + dContractDeductable.ToString(CultureInfo.InvariantCulture);
                strSQL = strSQL + ", '" + SqlText(sFedTaxNum) + "' ";
                strSQL = strSQL + ", '" + SqlText(sStateTaxNum) + "' ";
                strSQL = strSQL + ", '" + SqlText(sNotes) + "' ";
                strSQL = strSQL + ") ";

                return strSQL;
            }
        }
        private string ReturnDeleteListWarrantySQL
        {
            get
            {
                string strSQL = "";

                strSQL = "Delete ";
                strSQL = strSQL + "FROM tblListWarranty ";
                // Removes every row whose WarrantyID equals the field; the default 0 targets a row
                // keyed 0.
                strSQL = strSQL + "WHERE WarrantyID = " + lWarrantyID;

                return strSQL;
            }
        }
        #endregion

        // All the methods available to this class
        #region Public Methods
        /// <summary>
        /// Select Database table method
        /// </summary>
        public void SelectListWarranty()
        {
            // The statement is fixed here from the current WarrantyID, so that property must be
            // set before the call.
            string strSQL = ReturnSelectListWarrantySQL;

            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            DataRow dr = null;

            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = strSQL;
            clsData.FillDataTableVistaDB();

            // On success the table is kept in DataOut and its first row, if any, is copied into
            // the fields; on error only sErrorReturn changes.
            if (clsData.ErrorReturn == "")
            {
                dtDataOut = clsData.DataOut;

                //Store the returned data into the local variables
                if (dtDataOut.Rows.Count > 0)
                {
                    // Only row 0 is read, even if more rows match.
                    dr = dtDataOut.Rows[0];
                    // A DBNull column becomes "" through ToString(), so null columns are skipped
                    // and the field keeps whatever it held before, whether from an earlier Select
                    // or from the caller.
                    if (dr["WarrantyID"].ToString() != "")
                        this.WarrantyID = Convert.ToInt64(dr["WarrantyID"].ToString());
                    if (dr["CompanyName"].ToString() != "")
                        this.CompanyName = dr["CompanyName"].ToString();
                    if (dr["FirstName"].ToString() != "")
                        this.FirstName = dr["FirstName"].ToString();
                    if (dr["MiddleIN"].ToString() != "")
                        this.MiddleIN = dr["MiddleIN"].ToString();
                    if (dr["LastName"].ToString() != "")
                        this.LastName = dr["LastName"].ToString();
                    if (dr["JrSr"].ToString() != "")
                        this.JrSr = dr["JrSr"].ToString();
                    if (dr["Addr1"].ToString() != "")
                        this.Addr1 = dr["Addr1"].ToString();
                    if (dr["Addr2"].ToString() != "")
                        this.Addr2 = dr["Addr2"].ToString();
                    if (dr["City"].ToString() != "")
                        this.City = dr["City"].ToString();
                    if (dr["State"].ToString() != "")
                        this.State = dr["State"].ToString();
                    if (dr["Zip"].ToString() != "")
                        this.Zip = dr["Zip"].ToString();
                    if (dr["Phone"].ToString() != "")
                        this.Phone = dr["Phone"].ToString();
                    if (dr["Fax"].ToString() != "")
                        this.Fax = dr["Fax"].ToString();
                    if (dr["Email"].ToString() != "")
                        this.Email = dr["Email"].ToString();
                    if (dr["Website"].ToString() != "")
                        this.Website = dr["Website"].ToString();
                    if (dr["ContractNumber"].ToString() != "")
                        this.ContractNumber = dr["ContractNumber"].ToString();
                    if (dr["ContractMiles"].ToString() != "")
                        this.ContractMiles = Convert.ToInt64(dr["ContractMiles"].ToString());
                    if (dr["ContractTerm"].ToString() != "")
                        this.ContractTerm = Convert.ToInt64(dr["ContractTerm"].ToString());
                    if (dr["ContractCost"].ToString() != "")
                        this.ContractCost = Convert.ToDouble(dr["ContractCost"].ToString());
                    if (dr["ContractPrice"].ToString() != "")
                        this.ContractPrice = Convert.ToDouble(dr["ContractPrice"].ToString());
                    if (dr["ContractDeductable"].ToString() != "")
                        this.ContractDeductable = Convert.ToDouble(dr["ContractDeductable"].ToString());
                    if (dr["FedTaxNum"].ToString() != "")
                        this.FedTaxNum = dr["FedTaxNum"].ToString();
                    if (dr["StateTaxNum"].ToString() != "")
                        this.StateTaxNum = dr["StateTaxNum"].ToString();
                    if (dr["Notes"].ToString() != "")
                        this.Notes = dr["Notes"].ToString();
                }
            }
            else
                this.sErrorReturn = clsData.ErrorReturn;

            clsData = null;
        }
        /// <summary>
        /// Select Database table method
        /// </summary>
        public void SelectAllListWarranty()
        {
            // Every row ends up in DataOut; the single-record fields are not loaded, so they keep
            // their current values.
            string strSQL = ReturnSelectAllListWarrantySQL;

            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();

            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = strSQL;
            clsData.FillDataTableVistaDB();

            if (clsData.ErrorReturn == "")
            {
                // DataOut is the only output; callers read rows from it, with CompanyName in
                // column 0.
                this.DataOut = clsData.DataOut;
            }
            else
                this.sErrorReturn = clsData.ErrorReturn;

            clsData = null;
        }
        /// <summary>
        /// Update Database table method
        /// </summary>
        public void UpdateListWarranty()
        {
            string strSQL = ReturnUpdateListWarrantySQL;

            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();

            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = strSQL;
            // A successful update changes nothing on this object; only an error is recorded.
            clsData.UpdateDataVistaDB();

            if (clsData.ErrorReturn != "")
                this.ErrorReturn = clsData.ErrorReturn;

            clsData = null;
        }
        /// <summary>
        /// Inset Database table method
        /// </summary>
        public void InsertListWarranty()
        {
            string strSQL = ReturnInsertListWarrantySQL;

            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            DataRow dr = null;

            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = strSQL;
            clsData.InsertDataVistaDB();

            if (clsData.ErrorReturn != "")
                this.ErrorReturn = clsData.ErrorReturn;
            else
            {
                // DataOut now holds the insert's returned table, replacing any earlier select
                // result.
                dtDataOut = clsData.DataOut;
                if (dtDataOut.Rows.Count > 0)
                {
                    // The first column of the last returned row is taken as the new WarrantyID and
                    // written straight to the field; with no rows WarrantyID keeps its earlier
                    // value, and a non-numeric value there throws in Convert.ToInt64.
                    dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    this.lWarrantyID = Convert.ToInt64(dr[0].ToString());
                }
            }
            clsData = null;
        }
        /// <summary>
        /// Delete Database table method
        /// </summary>
        public void DeleteListWarranty()
        {
            string strSQL = ReturnDeleteListWarrantySQL;

            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();

            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = strSQL;
            // Delete goes through the same UpdateDataVistaDB call as Update, with the Delete
            // statement as its SQL; the fields keep their values afterwards.
            clsData.UpdateDataVistaDB();

            if (clsData.ErrorReturn != "")
                this.ErrorReturn = clsData.ErrorReturn;

            clsData = null;
        }
        #endregion
    }
}
