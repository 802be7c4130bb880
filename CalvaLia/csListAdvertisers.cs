/*
 * Maps one advertiser row of tblListAdvertisers onto the fields behind the public properties and
 * moves it to and from the database. Each public method gets SQL text from a matching private
 * property that reads the fields at that moment. It runs that SQL through a new csData object
 * pointed at csGlobal's connection. It then copies the result table into DataOut, the first row
 * into the properties, or the generated key into AdvertiserID. Text passes through SqlText before
 * it is quoted, and numbers and dates are written in invariant formats. The calls keep no state of
 * their own beyond the fields, so whatever the properties hold when a method runs is what gets
 * queried or written.
 */
using System;
using PrilaNia;
using System.Data;
using System.Data.SqlClient;
using System.Globalization;

namespace CalvaLia

{
    /// <summary>
    /// Holds one advertiser row from tblListAdvertisers. Set AdvertiserID before select, update or
    /// delete; the other properties feed update and insert. Failures are reported through
    /// ErrorReturn, not exceptions.
    /// </summary>
    public class csListAdvertisers
    {
        /// <summary>
        /// Holds the table from the latest select or insert that succeeded. Update and delete leave
        /// it as it was.
        /// </summary>
        private System.Data.DataTable dtDataOut;
        private System.String sErrorReturn = "";
        /// <summary>
        /// The key starts at 0. It changes only when the caller sets it, a select loads it, or an
        /// insert reads back the generated value.
        /// </summary>
        private System.Int64 lAdvertiserID;
        /// <summary>
        /// PaytermsID is text, and both update and insert write it in quotes, not as a bare number.
        /// </summary>
        private String sPaytermsID = "";
        private Int64 lAcctID;
        /// <summary>
        /// Text fields start as "", so an unset text property is written as '' by both update and
        /// insert.
        /// </summary>
        private String sLookupCode = "";
        private System.String sCompanyName = "";
        private System.String sFirstName = "";
        private System.String sLastName = "";
        private System.String sAddress = "";
        private System.String sCity = "";
        private System.String sState = "";  
        private System.String sZip = "";  
        private System.String sPhone = "";
        private System.String sFax = "";
        private System.String semail = "";
        private System.String sWebSite = "";
        /// <summary>
        /// The three dates start at today so a new advertiser written without setting them gets
        /// today's date, not DateTime.MinValue.
        /// </summary>
        private System.DateTime dDateStarted = DateTime.Today;
        /// <summary>
        /// The tax numbers are held as longs, so they are written as bare numbers and are 0 when
        /// unset.
        /// </summary>
        private Int64 lFedTaxNo;
        private Int64 lStateTaxNo;  
        private System.DateTime dLastCrg = DateTime.Today;
        /// <summary>
        /// The money amounts start at 0 and are written as they are, so an unset amount stores 0.
        /// </summary>
        private Double dAmtLastCrg;     
        private System.DateTime dLastPayment = DateTime.Today;
        private Double dAmtLastPayment;
        private Double dCreditLimit;  
        private System.String sComments = "";
  
    
        /// <summary>
        /// A caller may swap the table here, but the next successful select or insert replaces it.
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
        /// Select, update, insert and delete copy the data layer's message here only on failure and
        /// never clear it, so a message from an earlier call stays until the caller resets it.
        /// </summary>
        public System.String ErrorReturn
        {
            set
            {
                sErrorReturn = value;
            }
            get
            {
                return sErrorReturn;
            }
        }
  
        /// <summary>
        /// SelectListAdvertisers, UpdateListAdvertisers and DeleteListAdvertisers all put this
        /// value in their WHERE clause, so set it before calling any of them.
        /// </summary>
        public System.Int64 AdvertiserID
        {
            set
            {
                lAdvertiserID = value;
            }
            get
            {
                return lAdvertiserID;
            }
        }
  
        public System.String PaytermsID
        {
            set
            {
                sPaytermsID = value;
            }
            get
            {
                return sPaytermsID;
            }
        }

        public System.Int64 AcctID
        {
            set
            {
                lAcctID = value;
            }
            get
            {
                return lAcctID;
            }
        }

        public System.String LookupCode
        {
            set
            {
                sLookupCode = value;
            }
            get
            {
                return sLookupCode;
            }
        }
  
        public System.String CompanyName
        {
            set
            {
                sCompanyName = value;
            }
            get
            {
                return sCompanyName;
            }
        }
  
        public System.String FirstName
        {
            set
            {
                sFirstName = value;
            }
            get
            {
                return sFirstName;
            }
        }
  
        public System.String LastName
        {
            set
            {
                sLastName = value;
            }
            get
            {
                return sLastName;
            }
        }
  
        public System.String Address
        {
            set
            {
                sAddress = value;
            }
            get
            {
                return sAddress;
            }
        }

        public System.String City
        {
            set
            {
                sCity = value;
            }
            get
            {
                return sCity;
            }
        }
  
        public System.String State
        {
            set
            {
                sState = value;
            }
            get
            {
                return sState;
            }
        }
  
        public System.String Zip
        {
            set
            {
                sZip = value;
            }
            get
            {
                return sZip;
            }
        }
  
        public System.String Phone
        {
            set
            {
                sPhone = value;
            }
            get
            {
                return sPhone;
            }
        }
  
        public System.String Fax
        {
            set
            {
                sFax = value;
            }
            get
            {
                return sFax;
            }
        }

        /// <summary>
        /// The lower-case name matches the email column name used in every statement here.
        /// </summary>
        public System.String email
        {
            set
            {
                semail = value;
            }
            get
            {
                return semail;
            }
        }

        public System.String WebSite
        {
            set
            {
                sWebSite = value;
            }
            get
            {
                return sWebSite;
            }
        }
  
        /// <summary>
        /// The default is today at midnight, set when the field is initialised. A select that finds
        /// an empty DateStarted column keeps that default.
        /// </summary>
        public System.DateTime DateStarted
        {
            set
            {
                dDateStarted = value;
            }
            get
            {
                return dDateStarted;
            }
        }
  
        public System.Int64 FedTaxNo
        {
            set
            {
                lFedTaxNo = value;
            }
            get
            {
                return lFedTaxNo;
            }
        }
  
        public System.Int64 StateTaxNo
        {
            set
            {
                lStateTaxNo = value;
            }
            get
            {
                return lStateTaxNo;
            }
        }
  
        public System.DateTime LastCrg
        {
            set
            {
                dLastCrg = value;
            }
            get
            {
                return dLastCrg;
            }
        }
  
        public Double AmtLastCrg
        {
            set
            {
                dAmtLastCrg = value;
            }
            get
            {
                return dAmtLastCrg;
            }
        }
  
        public System.DateTime LastPayment
        {
            set
            {
                dLastPayment = value;
            }
            get
            {
                return dLastPayment;
            }
        }
  
        public Double AmtLastPayment
        {
            set
            {
                dAmtLastPayment = value;
            }
            get
            {
                return dAmtLastPayment;
            }
        }
  
        public Double CreditLimit
        {
            set
            {
                dCreditLimit = value;
            }
            get
            {
                return dCreditLimit;
            }
        }
  
        public System.String Comments
        {
            set
            {
                sComments = value;
            }
            get
            {
                return sComments;
            }
        }

        /// <summary>
        /// Doubles each single quote so text can sit inside a SQL literal, e.g. O'Neil becomes
        /// O''Neil. Null becomes an empty string, so a null property is stored as '' and not as
        /// NULL.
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
        /// Selects one row by AdvertiserID. The column list must match the names
        /// SelectListAdvertisers reads from the row, or that read fails at run time.
        /// </summary>
        private string ReturnSelectListAdvertisersSQL
        {
            get
            {
                String strSQL;

                strSQL = "";
                strSQL += "SELECT " ;
                // Every name here is read back by name in SelectListAdvertisers, so renaming a
                // column means changing both places.
                strSQL += "AdvertiserID ";
                strSQL += ",PaytermsID ";
                strSQL += ",AcctID ";
                strSQL += ",LookupCode ";
                strSQL += ",CompanyName ";
                strSQL += ",FirstName ";
                strSQL += ",LastName ";
                strSQL += ",Address ";
                strSQL += ",City ";
                strSQL += ",State ";
                strSQL += ",Zip ";
                strSQL += ",Phone ";
                strSQL += ",Fax ";
                strSQL += ",email ";
                strSQL += ",WebSite ";
                strSQL += ",DateStarted ";
                strSQL += ",FedTaxNo ";
                strSQL += ",StateTaxNo ";
                strSQL += ",LastCrg ";
                strSQL += ",AmtLastCrg ";
                strSQL += ",LastPayment ";
                strSQL += ",AmtLastPayment ";
                strSQL += ",CreditLimit ";
                strSQL += ",Comments " ;
                strSQL += "FROM tblListAdvertisers ";
                // The ID is a long, so it is appended as a bare number with no quotes.
                strSQL += "WHERE AdvertiserID = " + lAdvertiserID;
  
                return strSQL;
            }
        }
  
        /// <summary>
        /// Same columns as the single select but with no WHERE clause, so every advertiser is
        /// returned.
        /// </summary>
        private string ReturnSelectALLListAdvertisersSQL
        {
            get
            {
                String strSQL;

                strSQL = "";
                strSQL += "SELECT " ;
                strSQL += "AdvertiserID ";
                strSQL += ",PaytermsID ";
                strSQL += ",AcctID ";
                strSQL += ",LookupCode ";
                strSQL += ",CompanyName ";
                strSQL += ",FirstName ";
                strSQL += ",LastName ";
                strSQL += ",Address ";
                strSQL += ",City ";
                strSQL += ",State ";
                strSQL += ",Zip ";
                strSQL += ",Phone ";
                strSQL += ",Fax ";
                strSQL += ",email ";
                strSQL += ",WebSite ";
                strSQL += ",DateStarted ";
                strSQL += ",FedTaxNo ";
                strSQL += ",StateTaxNo ";
                strSQL += ",LastCrg ";
                strSQL += ",AmtLastCrg ";
                strSQL += ",LastPayment ";
                strSQL += ",AmtLastPayment ";
                strSQL += ",CreditLimit ";
                strSQL += ",Comments " ;
                // There is no ORDER BY, so the rows come back in whatever order the database
                // returns them.
                strSQL += "FROM tblListAdvertisers ";
  
                return strSQL;
            }
        }
  
        /// <summary>
        /// Writes every column on each update, so a property left at its default overwrites what is
        /// stored. Load the row first to change just some fields.
        /// </summary>
        private string ReturnUpdateListAdvertisersSQL
        {
            get
            {
                String strSQL;

                strSQL = "";
                strSQL += "Update ";
                strSQL += "tblListAdvertisers ";
                strSQL += "Set ";
                // Each text value is escaped and wrapped in quotes, so a name like Smith's is
                // written as 'Smith''s'.
                strSQL += "PaytermsID = " + "'" + SqlText(sPaytermsID) + "'" + " ";
                // AcctID is a long and is appended without quotes, so an unset account writes
                // AcctID = 0.
                strSQL += ", AcctID = " + lAcctID;
                strSQL += ", LookupCode = " + "'" + SqlText(sLookupCode) + "'";
                strSQL += ", CompanyName = " + "'" + SqlText(sCompanyName) + "'";
                strSQL += ", FirstName = " + "'" + SqlText(sFirstName) + "'";
                strSQL += ", LastName = " + "'" + SqlText(sLastName) + "'";
                strSQL += ", Address = " + "'" + SqlText(sAddress) + "'";
                strSQL += ", City = " + "'" + SqlText(sCity) + "'";
                strSQL += ", State = " + "'" + SqlText(sState) + "'";
                strSQL += ", Zip = " + "'" + SqlText(sZip) + "'";
                strSQL += ", Phone = " + "'" + SqlText(sPhone) + "'";
                strSQL += ", Fax = " + "'" + SqlText(sFax) + "'";
                strSQL += ", email = " + "'" + SqlText(semail) + "'";
                strSQL += ", WebSite = " + "'" + SqlText(sWebSite) + "'";
                // Dates are written as invariant yyyy-MM-dd HH:mm:ss and quoted, whatever the
                // machine's date order.
                strSQL += ", DateStarted = " + "'" + dDateStarted.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                // The tax numbers are appended bare, so a value of 123456789 is written as
                // FedTaxNo = 123456789.
                strSQL += ", FedTaxNo = " + lFedTaxNo;
                strSQL += ", StateTaxNo = " + lStateTaxNo;
                // The charge and payment dates use the same quoted invariant format as
                // DateStarted.
                strSQL += ", LastCrg = " + "'" + dLastCrg.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                // Doubles are formatted by the invariant culture, so the decimal separator is
                // always a period.
                strSQL += ", AmtLastCrg = " + dAmtLastCrg.ToString(CultureInfo.InvariantCulture);
                strSQL += ", LastPayment = " + "'" + dLastPayment.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                strSQL += ", AmtLastPayment = " + dAmtLastPayment.ToString(CultureInfo.InvariantCulture);
                // A credit limit of 2500.75 is written as 2500.75 whatever the machine's culture.
                strSQL += ", CreditLimit = " + dCreditLimit.ToString(CultureInfo.InvariantCulture) ;
                strSQL += ", Comments = " + "'" + SqlText(sComments) + "'";
                // The key appears only in the WHERE clause, so an update never changes
                // AdvertiserID. With an unset ID of 0, only a row keyed 0 would match.
                strSQL += " WHERE AdvertiserID = " + lAdvertiserID;
  
                return strSQL;
            }
        }
  
        /// <summary>
        /// AdvertiserID is left out of the column list, so the database assigns it;
        /// InsertListAdvertisers reads it back afterwards. The column and value lists must stay in
        /// the same order.
        /// </summary>
        private string ReturnInsertListAdvertisersSQL
        {
            get
            {
                String strSQL;

                strSQL = "";
                strSQL += "Insert Into ";
                strSQL += "tblListAdvertisers ";
                strSQL += "( ";
                strSQL += "PaytermsID ";
                strSQL += ",AcctID ";
                strSQL += ",LookupCode ";
                strSQL += ",CompanyName ";
                strSQL += ",FirstName ";
                strSQL += ",LastName ";
                strSQL += ",Address ";
                strSQL += ",City ";
                strSQL += ",State ";
                strSQL += ",Zip ";
                strSQL += ",Phone ";
                strSQL += ",Fax ";
                strSQL += ",email ";
                strSQL += ",WebSite ";
                strSQL += ",DateStarted ";
                strSQL += ",FedTaxNo ";
                strSQL += ",StateTaxNo ";
                strSQL += ",LastCrg ";
                strSQL += ",AmtLastCrg ";
                strSQL += ",LastPayment ";
                strSQL += ",AmtLastPayment ";
                strSQL += ",CreditLimit ";
                strSQL += ",Comments " ;
                // The column list names 23 columns, and the value list below supplies 23 values in
                // the same order.
                strSQL += ")  " ;
                strSQL += "Values " ;
                strSQL += "( ";
                // Text values are quoted and escaped. Numbers are appended bare, so their order in
                // this list matters as much as the column names.
                strSQL += " " + "'" + SqlText(sPaytermsID) + "'"  + " ";
                // The first value has no leading comma, and each later value opens with ", ", so a
                // new value added in the middle needs that prefix.
                strSQL += ", " + lAcctID ;
                strSQL += ", " + "'" + SqlText(sLookupCode) + "'"  + " ";
                strSQL += ", " + "'" + SqlText(sCompanyName) + "'"  + " ";
                strSQL += ", " + "'" + SqlText(sFirstName) + "'"  + " ";
                strSQL += ", " + "'" + SqlText(sLastName) + "'"  + " ";
                strSQL += ", " + "'" + SqlText(sAddress) + "'"  + " ";
                strSQL += ", " + "'" + SqlText(sCity) + "'"  + " ";
                strSQL += ", " + "'" + SqlText(sState) + "'"  + " ";
                strSQL += ", " + "'" + SqlText(sZip) + "'"  + " ";
                strSQL += ", " + "'" + SqlText(sPhone) + "'"  + " ";
                strSQL += ", " + "'" + SqlText(sFax) + "'"  + " ";
                strSQL += ", " + "'" + SqlText(semail) + "'"  + " ";
                strSQL += ", " + "'" + SqlText(sWebSite) + "'"  + " ";
                // The dates are quoted in the same invariant yyyy-MM-dd HH:mm:ss form that the
                // update uses.
                strSQL += ", " + "'" + dDateStarted.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'"  + " ";
                strSQL += ", " + lFedTaxNo ;
                strSQL += ", " + lStateTaxNo ;
                strSQL += ", " + "'" + dLastCrg.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'"  + " ";
                strSQL += ", " + dAmtLastCrg.ToString(CultureInfo.InvariantCulture) ;
                strSQL += ", " + "'" + dLastPayment.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'"  + " ";
                strSQL += ", " + dAmtLastPayment.ToString(CultureInfo.InvariantCulture) ;
                // The credit limit is the only numeric value between AmtLastPayment and Comments,
                // so it pairs with the CreditLimit column by position.
                strSQL += ", " + dCreditLimit.ToString(CultureInfo.InvariantCulture) ;
                strSQL += ", " + "'" + SqlText(sComments) + "'"  + " " ;
                strSQL += ") ";
  
                return strSQL;
            }
        }
  
        private string ReturnDeleteListAdvertisersSQL
        {
            get
            {
                String strSQL;
      
                strSQL = "";
                strSQL += "Delete ";
                strSQL += "FROM tblListAdvertisers ";
                // The key is appended bare, so an ID of 42 gives WHERE AdvertiserID = 42.
                strSQL += "WHERE AdvertiserID = " + lAdvertiserID;
          
                return strSQL;
            }
        }
  
        /// <summary>
        /// Loads the row for AdvertiserID into the properties and also leaves the table in DataOut.
        /// With no matching row the properties keep their values. On a select failure DataOut is
        /// left untouched and ErrorReturn gets the error.
        /// </summary>
        public void SelectListAdvertisers()
        {
            // The SQL captures AdvertiserID when this line runs, so setting the ID after this
            // point has no effect on the call.
            String strSQL = ReturnSelectListAdvertisersSQL;
            csGlobal objGlobal = new csGlobal();
            // A new csData is created for each call, so nothing from an earlier call's data layer
            // carries over.
            csData objData = new csData();
            DataRow dr = null;
            

            objData.ConnVistaDB = objGlobal.Conn;
            objData.SQL = strSQL;

            objData.FillDataTableVistaDB();
            
            if (objData.ErrorReturn == "") 
            {
                // DataOut is replaced even when no row matched, so a caller can check
                // DataOut.Rows.Count to tell a missing advertiser from a found one.
                dtDataOut = objData.DataOut;
                if (dtDataOut.Rows.Count != 0)
                {
                    // Only the first row is read. AdvertiserID is the key, so the WHERE clause
                    // selects on it alone.
                    dr = dtDataOut.Rows[0];
                    // Empty or DBNull columns are skipped, since DBNull.ToString() gives "", so
                    // the property keeps its earlier or default value instead of failing to
                    // convert.
                    if (dr["AdvertiserID"].ToString() != "")
                    {
                        AdvertiserID = Convert.ToInt64(dr["AdvertiserID"].ToString());
                    }
                    if (dr["PaytermsID"].ToString() != "")
                    {
                        // PaytermsID is kept as text, with no number conversion.
                        PaytermsID = dr["PaytermsID"].ToString();
                    }
                    if (dr["AcctID"].ToString() != "")
                    {
                        AcctID = Convert.ToInt64(dr["AcctID"].ToString());
                    }
                    if (dr["LookupCode"].ToString() != "")
                    {
                        LookupCode = dr["LookupCode"].ToString();
                    }
                    if (dr["CompanyName"].ToString() != "")
                    {
                        CompanyName = dr["CompanyName"].ToString();
                    }
                    if (dr["FirstName"].ToString() != "")
                    {
                        FirstName = dr["FirstName"].ToString();
                    }
                    if (dr["LastName"].ToString() != "")
                    {
                        LastName = dr["LastName"].ToString();
                    }
                    if (dr["Address"].ToString() != "")
                    {
                        Address = dr["Address"].ToString();
                    }
                    if (dr["City"].ToString() != "")
                    {
                        City = dr["City"].ToString();
                    }
                    if (dr["State"].ToString() != "")
                    {
                        State = dr["State"].ToString();
                    }
                    if (dr["Zip"].ToString() != "")
                    {
                        Zip = dr["Zip"].ToString();
                    }
                    if (dr["Phone"].ToString() != "")
                    {
                        Phone = dr["Phone"].ToString();
                    }
                    if (dr["Fax"].ToString() != "")
                    {
                        Fax = dr["Fax"].ToString();
                    }
                    if (dr["email"].ToString() != "")
                    {
                        email = dr["email"].ToString();
                    }
                    if (dr["WebSite"].ToString() != "")
                    {
                        WebSite = dr["WebSite"].ToString();
                    }
                    if (dr["DateStarted"].ToString() != "")
                    {
                        // Converts through a string, so a stored date must be readable in the
                        // current culture.
                        DateStarted = Convert.ToDateTime(dr["DateStarted"].ToString());
                    }
                    if (dr["FedTaxNo"].ToString() != "")
                    {
                        // Convert.ToInt64 throws on text that is not a whole number, and that
                        // exception is not caught here.
                        FedTaxNo = Convert.ToInt64(dr["FedTaxNo"].ToString());
                    }
                    if (dr["StateTaxNo"].ToString() != "")
                    {
                        StateTaxNo = Convert.ToInt64(dr["StateTaxNo"].ToString());
                    }
                    if (dr["LastCrg"].ToString() != "")
                    {
                        LastCrg = Convert.ToDateTime(dr["LastCrg"].ToString());
                    }
                    if (dr["AmtLastCrg"].ToString() != "")
                    {
                        AmtLastCrg = Convert.ToDouble(dr["AmtLastCrg"].ToString());
                    }
                    if (dr["LastPayment"].ToString() != "")
                    {
                        LastPayment = Convert.ToDateTime(dr["LastPayment"].ToString());
                    }
                    if (dr["AmtLastPayment"].ToString() != "")
                    {
                        AmtLastPayment = Convert.ToDouble(dr["AmtLastPayment"].ToString());
                    }                                     
                    if (dr["CreditLimit"].ToString() != "")
                    {
                        CreditLimit = Convert.ToDouble(dr["CreditLimit"].ToString());
                    }
                    if (dr["Comments"].ToString() != "")
                    {
                        Comments = dr["Comments"].ToString();
                    }
          
                }
            }
            else
            {
                // A failed select leaves every property and DataOut as they were before the call.
                ErrorReturn = objData.ErrorReturn;
            }
            
            objData = null;
        }
  
        /// <summary>
        /// Updates the row for AdvertiserID. If no row matches, zero rows change and ErrorReturn
        /// may stay empty.
        /// </summary>
        public void UpdateListAdvertisers()
        {
            // The statement is built now from every field, so load the row and change only the
            // wanted properties before calling.
            String strSQL = ReturnUpdateListAdvertisersSQL;
            csGlobal objGlobal = new csGlobal();
            csData objData = new csData();

            objData.ConnVistaDB = objGlobal.Conn;
            objData.SQL = strSQL;

            objData.UpdateDataVistaDB();
            
            // Only a failure is copied, so a successful update leaves any earlier message in
            // ErrorReturn.
            if (objData.ErrorReturn != "")
            {
                ErrorReturn = objData.ErrorReturn;
            }
          
            objData = null;
        }
  
        /// <summary>
        /// Inserts a new advertiser. On success the new ID is taken from the first column of the
        /// last row the data layer returns. If no row comes back, AdvertiserID keeps its earlier
        /// value.
        /// </summary>
        public void InsertListAdvertisers()
        {
            String strSQL = ReturnInsertListAdvertisersSQL;
            csGlobal objGlobal = new csGlobal();
            csData objData = new csData();
            DataRow dr = null;
      
            objData.ConnVistaDB = objGlobal.Conn;
            objData.SQL = strSQL;

            // The data layer's insert call is used here rather than the update call, because its
            // DataOut carries the generated key.
            objData.InsertDataVistaDB();
            
            if (objData.ErrorReturn != "")
            {
                ErrorReturn = objData.ErrorReturn;
            }
            else
            {
                // DataOut is replaced by the insert's result table, so any list loaded earlier is
                // gone after a successful insert.
                dtDataOut = objData.DataOut;
                if (dtDataOut.Rows.Count != 0)
                {
                    // Get the new ID
                    dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    // The first column of that row is expected to hold the generated key; a value
                    // that is not a number throws here.
                    lAdvertiserID = Convert.ToInt64(dr[0].ToString());
                }
            }
          
            objData = null;
        }
  
        /// <summary>
        /// Runs through the same non-query path as update. With AdvertiserID 0, or an ID that is
        /// not found, nothing is deleted.
        /// </summary>
        public void DeleteListAdvertisers()
        {
            // Only AdvertiserID is read, so the other properties may hold anything when deleting.
            String strSQL = ReturnDeleteListAdvertisersSQL;
            csGlobal objGlobal = new csGlobal();
            csData objData = new csData();

            objData.ConnVistaDB = objGlobal.Conn;
            objData.SQL = strSQL;

            // The statement runs through the same non-query call as the update. Only a failure
            // reaches ErrorReturn, and a success leaves an older message in place.
            objData.UpdateDataVistaDB();
            
            if (objData.ErrorReturn != "")
            {
                ErrorReturn = objData.ErrorReturn;
            }
          
            objData = null;        
        }

        /// <summary>
        /// Fills DataOut with every advertiser without touching the single-record properties.
        /// </summary>
        public void SelectAllListAdvertisers()
        {
            // This SQL has no filter, so AdvertiserID is ignored here.
            String strSQL = ReturnSelectALLListAdvertisersSQL;
            csGlobal objGlobal = new csGlobal();
            csData objData = new csData();

            objData.ConnVistaDB = objGlobal.Conn;
            objData.SQL = strSQL;

            objData.FillDataTableVistaDB();
            
            if (objData.ErrorReturn == "") 
            {
                // Each row of DataOut carries the same column names as the single select, so a
                // chosen row's AdvertiserID can be set and loaded with SelectListAdvertisers.
                dtDataOut = objData.DataOut;
            }
            else
            {
                // On failure the earlier DataOut stays, so check ErrorReturn before reading the
                // table.
                ErrorReturn = objData.ErrorReturn;
            }
            
            objData = null;
        }
    }
}
