/*
 * Reads and writes rows of tblCustomerSource one at a time, through the SourceID, SourceOfCustomer
 * and UserID properties. Each private Return property builds SQL text from the current field
 * values. Each public method hands that text to a new PrilaNia.csData over the connection from a
 * new csGlobal. Results go to DataOut and the properties, and failures go to ErrorReturn. Set
 * SourceID before a select, update or delete; InsertCustomerSource sets it from what the insert
 * returns. No method clears ErrorReturn, so old error text stays until a caller resets it.
 */
using System;
using System.Data;
namespace CalvaLia
{
    /// <summary>
    /// Data access for tblCustomerSource, where each row is a source name and a UserID.
    /// </summary>
    public class csCustomerSource
    {
        public string ErrorReturn
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }

        public DataTable DataOut
        {
            get { return dtDataOut; }
            set { dtDataOut = value; }
        }

        public long SourceID
        {
            get { return lSourceID; }
            set { lSourceID = value; }
        }

        public string SourceOfCustomer
        {
            get { return sSourceOfCustomer; }
            set { sSourceOfCustomer = value; }
        }

        public string UserID
        {
            get { return sUserID; }
            set { sUserID = value; }
        }


        /// <summary>
        /// Doubles every apostrophe so the value can sit inside single quotes in the SQL text, and
        /// turns null into an empty string. For example, O'Neil becomes O''Neil.
        /// </summary>
        private static string SqlQuote(string sValue)
        {
            if (sValue == null) { return ""; }
            return sValue.Replace("'", "''");
        }

        /// <summary>
        /// Selects the one row whose SourceID matches lSourceID, which is 0 until it is set, read
        /// by a select or read back after an insert.
        /// </summary>
        private string ReturnSelectCustomerSource
        {
            get
            {
                string sReturn = "";

                sReturn = "";
                sReturn = sReturn + "SELECT ";
                sReturn = sReturn + "SourceID ";
                sReturn = sReturn + ", SourceOfCustomer ";
                sReturn = sReturn + ", UserID ";
                sReturn = sReturn + "FROM tblCustomerSource ";
                sReturn = sReturn + "Where SourceID = " + lSourceID;
                return sReturn;
            }
        }

        private string ReturnSelectAllCustomerSource
        {
            get
            {
                string sReturn = "";

                sReturn = "";
                sReturn = sReturn + "SELECT ";
                sReturn = sReturn + "SourceID ";
                // The column is aliased to a display heading, so callers of
                // SelectAllCustomerSources must read "Customer Source" and not SourceOfCustomer.
                sReturn = sReturn + ", SourceOfCustomer as [Customer Source]";
                // The alias has no trailing space, so the text runs on as ...[Customer
                // Source]FROM.
                sReturn = sReturn + "FROM tblCustomerSource ";
                sReturn = sReturn + "Order By SourceOfCustomer ";
                return sReturn;
            }
        }

        /// <summary>
        /// Writes both text fields at once, so load the row with SelectCustomerSource or set
        /// SourceOfCustomer and UserID first. Otherwise their current values, empty by default,
        /// overwrite the stored ones.
        /// </summary>
        private string ReturnUpdateCustomerSource
        {
            get
            {
				string sReturn = "";

				sReturn = "";
                sReturn = sReturn + "Update ";
                sReturn = sReturn + "tblCustomerSource ";
                sReturn = sReturn + "Set ";
                // SourceID is set to the same value the WHERE clause matches, so the id never
                // actually changes.
                sReturn = sReturn + "SourceID = " + lSourceID;
                sReturn = sReturn + ", SourceOfCustomer = '" + SqlQuote(sSourceOfCustomer) + "' ";
                sReturn = sReturn + ", UserID = '" + SqlQuote(sUserID) + "' ";
                sReturn = sReturn + "Where SourceID = " + lSourceID;
                return sReturn;
            }
        }

        private string ReturnInsertCustomerSource
        {
            get
			{
				string sReturn = "";

				sReturn = "";

				sReturn = sReturn + "Insert Into ";
                sReturn = sReturn + "tblCustomerSource ";
                sReturn = sReturn + " ( ";
                // SourceID is not in the list, so the database assigns it and InsertCustomerSource
                // reads it back.
                sReturn = sReturn + "SourceOfCustomer ";
                sReturn = sReturn + ", UserID ";
                sReturn = sReturn + " ) ";
                sReturn = sReturn + " Values ";
                sReturn = sReturn + " ( ";
                sReturn = sReturn + " '" + SqlQuote(sSourceOfCustomer) + "' ";
                sReturn = sReturn + ",'" + SqlQuote(sUserID) + "' ";
                sReturn = sReturn + " ) ";

                return sReturn;
            }
        }

        private string ReturnDeleteCustomerSource
        {
            get
            {
                string sReturn = "";

                sReturn = "";
                sReturn = sReturn + "Delete ";
                sReturn = sReturn + "FROM tblCustomerSource ";
                sReturn = sReturn + "Where SourceID = " + lSourceID;
                return sReturn;
            }

        }
		
		/// <summary>
		/// Copies the first matching row into the properties. An empty result, or an empty column
		/// value, leaves the matching property as it was, so values from an earlier row can remain.
		/// </summary>
		public void SelectCustomerSource()
		{
			string sASQL = ReturnSelectCustomerSource;

			csGlobal lclGlobal = new csGlobal();

            PrilaNia.csData lcldata = new PrilaNia.csData();
            DataRow drw = null;

            // Each call builds its own csGlobal and csData, so no connection object is kept
            // between calls.
            lcldata.ConnVistaDB = lclGlobal.Conn;
			lcldata.SQL = sASQL;	
			lcldata.FillDataTableVistaDB();
			// A failure here sets ErrorReturn, and the properties keep their earlier values.
			if ( lcldata.ErrorReturn == "")
			{
				dtDataOut = lcldata.DataOut;
				if (dtDataOut.Rows.Count != 0)
				{
                    drw = dtDataOut.Rows[0];

                    // DBNull gives an empty string from ToString, so null columns are skipped
                    // rather than passed to Convert.ToInt64.
                    if ( drw["SourceID"].ToString() != "") { SourceID = Convert.ToInt64(drw["SourceID"].ToString());}
					if ( drw["SourceOfCustomer"].ToString() != "") { SourceOfCustomer = drw["SourceOfCustomer"].ToString();}
					if ( drw["UserID"].ToString() != "") { UserID = drw["UserID"].ToString();}
				}
			}
			else
			{
				ErrorReturn = lcldata.ErrorReturn;
			}
            lcldata = null;
        }

		/// <summary>
		/// Fills DataOut with every source row, ordered by name, and leaves the single-row
		/// properties untouched.
		/// </summary>
		public void SelectAllCustomerSources()
		{
			string sASQL = ReturnSelectAllCustomerSource;

			csGlobal lclGlobal = new csGlobal();
			PrilaNia.csData lcldata = new PrilaNia.csData();


			lcldata.ConnVistaDB = lclGlobal.Conn;
			lcldata.SQL = sASQL;	
			lcldata.FillDataTableVistaDB();
			// On failure the error text goes to ErrorReturn, and DataOut still holds the
			// previous result or null.
			if ( lcldata.ErrorReturn == "")
			{
				dtDataOut = lcldata.DataOut;
			}
			else
			{
				ErrorReturn = lcldata.ErrorReturn;
			}
            lcldata = null;
        }

	    /// <summary>
	    /// Only lcldata.ErrorReturn is checked. The number of rows the update changed is not read,
	    /// so a SourceID that matches no row raises nothing here.
	    /// </summary>
	    public void UpdateCustomerSource()
	    {

		    string sASQL = ReturnUpdateCustomerSource;

		    csGlobal lclGlobal = new csGlobal();

            PrilaNia.csData lcldata = new PrilaNia.csData();

		    lcldata.ConnVistaDB = lclGlobal.Conn;
		    lcldata.SQL = sASQL;		
		    lcldata.UpdateDataVistaDB();
		    if ( lcldata.ErrorReturn != "")
		    {
			    ErrorReturn = lcldata.ErrorReturn;
		    }
            lcldata = null;
        }

	    public void InsertCustomerSource()
	    {
		    string sASQL = ReturnInsertCustomerSource;

		    csGlobal lclGlobal = new csGlobal();

            PrilaNia.csData lcldata = new PrilaNia.csData();
            DataRow drw = null;

            lcldata.ConnVistaDB = lclGlobal.Conn;
		    lcldata.SQL = sASQL;		
		    lcldata.InsertDataVistaDB();
		    if ( lcldata.ErrorReturn != "")
		    {
			    ErrorReturn = lcldata.ErrorReturn;
		    }
		    else
		    {
                // On success, DataOut is replaced by whatever table the insert call returns.
                dtDataOut = lcldata.DataOut;
			    // If the insert returns no rows, lSourceID keeps its earlier value, and a later
			    // update or delete would use that id.
			    if (dtDataOut.Rows.Count != 0)
			    {
                    drw = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    // The new SourceID is read from the first column of the last returned row.
                    lSourceID = Convert.ToInt64(drw[0].ToString());
                }
		    }
            lcldata = null;
        }
	
	    /// <summary>
	    /// The DELETE text runs through UpdateDataVistaDB, the same call used for updates, and
	    /// removes only rows whose SourceID equals lSourceID.
	    /// </summary>
	    public void DeleteCustomerSource()
	    {
		    string sASQL = ReturnDeleteCustomerSource;
		
		    csGlobal lclGlobal = new csGlobal();
		
		    PrilaNia.csData lcldata = new PrilaNia.csData();

            lcldata.ConnVistaDB = lclGlobal.Conn;
		    lcldata.SQL = sASQL;		
		    lcldata.UpdateDataVistaDB();
		    if ( lcldata.ErrorReturn != "")
		    {
			    ErrorReturn = lcldata.ErrorReturn;
		    }
            lcldata = null;
        }


        /// <summary>
        /// The text fields start empty. dtDataOut stays null until a select or insert succeeds, and
        /// lSourceID starts at 0.
        /// </summary>
        private string sErrorReturn = "";
        private string sSourceOfCustomer = "";
        private string sUserID = "";
		
	    private DataTable dtDataOut;

        private long lSourceID;
    }
}
