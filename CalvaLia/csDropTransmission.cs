/*
 * Keeps one row of tblDropTransmission, an id and a description, in its fields and moves it to and
 * from the database. Each Return...SQL property builds its statement from the fields at the moment
 * it is read, with SqlQuote doubling apostrophes in the description. The Select, Update, Insert
 * and Delete methods read those properties and run the text through a new PrilaNia.csData on the
 * connection string from csGlobal.Conn. They copy any data-layer error into ErrorReturn. Set
 * TransmissionID before a select, update or delete; insert writes the new id back into it.
 */
using System;
using System.Data;
namespace CalvaLia
{
    /// <summary>
    /// Data access for the transmission type list, where each row is an id and a description.
    /// </summary>
    public class csDropTransmission
    {
        /// <summary>
        /// Empty means no error. It is set only when a call fails, so it keeps an old message
        /// through later successful calls.
        /// </summary>
        public string ErrorReturn
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }

        /// <summary>
        /// Holds the table from the last successful select or insert; update and delete leave it
        /// unchanged.
        /// </summary>
        public DataTable DataOut
        {
            get { return dtDataOut; }
            set { dtDataOut = value; }
        }
        public long TransmissionID
        {
            get { return lTransmissionID; }
            set { lTransmissionID = value; }
        }

        public string TransmissionDesc
        {
            get { return sTransmissionDesc; }
            set { sTransmissionDesc = value; }
        }

        /// <summary>
        /// Doubles each apostrophe, so Auto's becomes Auto''s, and turns null into an empty string,
        /// so a null description is stored as ''.
        /// </summary>
        private static string SqlQuote(string sValue)
        {
            if (sValue == null) { return ""; }
            return sValue.Replace("'", "''");
        }

        /// <summary>
        /// These SQL builders are public, so callers can read the exact statement before it is run.
        /// </summary>
        public string ReturnSelectDropTransmissionSQL
        {
            get
            {
                string sReturn = "";

                sReturn = "";
                sReturn = sReturn + "SELECT ";
                sReturn = sReturn + "TransmissionID ";
                sReturn = sReturn + ",TransmissionDesc ";
                sReturn = sReturn + "FROM tblDropTransmission ";
				// The id goes in unquoted; an unset id is 0, giving WHERE TransmissionID = 0.
				sReturn = sReturn + "WHERE TransmissionID = " + lTransmissionID;
                return sReturn;
            }
        }

        public string ReturnUpdateDropTransmissionSQL
        {
            get
            {
				string sReturn = "";

				sReturn = "";
                sReturn = sReturn + "Update ";
                sReturn = sReturn + "tblDropTransmission ";
                sReturn = sReturn + "Set ";
                sReturn = sReturn + "TransmissionDesc = '" + SqlQuote(sTransmissionDesc) + "' ";
               // The leading space keeps WHERE apart from the closing quote of the description.
               sReturn = sReturn + " WHERE TransmissionID = " + lTransmissionID;
                return sReturn;
            }
        }

        /// <summary>
        /// TransmissionID is not in the column list, so the database must assign it;
        /// InsertDropTransmission reads it back from DataOut.
        /// </summary>
        public string ReturnInsertDropTransmissionSQL
        {
            get
			{
				string sReturn = "";

				sReturn = "";

				sReturn = sReturn + "Insert Into ";
                sReturn = sReturn + "tblDropTransmission ";
                sReturn = sReturn + "( ";
                sReturn = sReturn + "TransmissionDesc ";
                sReturn = sReturn + ")  ";

                sReturn = sReturn + "Values ";
                sReturn = sReturn + "( ";
                sReturn = sReturn + " '" + SqlQuote(sTransmissionDesc) + "' ";
                sReturn = sReturn + ") ";

                return sReturn;
            }
        }

        public string ReturnDeleteDropTransmissionSQL
        {
            get
            {
                string sReturn = "";

                sReturn = "";
                sReturn = sReturn + "Delete ";
                sReturn = sReturn + "FROM tblDropTransmission ";
				sReturn = sReturn + "WHERE TransmissionID = " + lTransmissionID;
                return sReturn;
            }

        }
		
		/// <summary>
		/// Loads the row whose id matches TransmissionID into the fields and DataOut; with no
		/// matching row the fields keep their earlier values.
		/// </summary>
		public void SelectDropTransmission()
		{
			string sASQL = ReturnSelectDropTransmissionSQL;

			csGlobal lclGlobal = new csGlobal();
			PrilaNia.csData lcldata = new PrilaNia.csData();
            DataRow drw = null;


			lcldata.ConnVistaDB = lclGlobal.Conn;
			lcldata.SQL = sASQL;	
			lcldata.FillDataTableVistaDB();
			// On failure this method copies csData's error into ErrorReturn.
			if ( lcldata.ErrorReturn == "")
			{
				dtDataOut = lcldata.DataOut;
				if (dtDataOut.Rows.Count != 0)
				{
                    drw = dtDataOut.Rows[0];

                    // Empty column text leaves the property as it was.
                    if ( drw["TransmissionID"].ToString() != "")	{ TransmissionID = Convert.ToInt64(drw["TransmissionID"].ToString());}
					if ( drw["TransmissionDesc"].ToString() != "") { TransmissionDesc = drw["TransmissionDesc"].ToString();}
				}
			}
			else
			{
				ErrorReturn = lcldata.ErrorReturn;
			}
            lcldata = null;
        }

	    /// <summary>
	    /// Writes TransmissionDesc to the row matching TransmissionID; with no match the statement
	    /// changes no row.
	    /// </summary>
	    public void UpdateDropTransmission()
	    {

		    string sASQL = ReturnUpdateDropTransmissionSQL;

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

	    public void InsertDropTransmission()
	    {
		    string sASQL = ReturnInsertDropTransmissionSQL;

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
                dtDataOut = lcldata.DataOut;
			    // With no rows returned, TransmissionID keeps its earlier value.
			    if (dtDataOut.Rows.Count != 0)
			    {
                    drw = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    // The first column of the last returned row becomes the id of the new row.
                    lTransmissionID = Convert.ToInt64(drw[0].ToString());
                }
		    }
            lcldata = null;
        }
	
	    /// <summary>
	    /// Deletes the row matching TransmissionID through UpdateDataVistaDB, the same call used
	    /// for the update.
	    /// </summary>
	    public void DeleteDropTransmission()
	    {
		    string sASQL = ReturnDeleteDropTransmissionSQL;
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
        /// The fields sit at the end of the class; C# allows members to be used above their
        /// declaration.
        /// </summary>
        private string sErrorReturn = "";
        private string sTransmissionDesc = "";
		
	    private DataTable dtDataOut;
		
		/// <summary>
		/// Defaults to 0 until it is set or loaded.
		/// </summary>
		private long lTransmissionID;
    }
}
