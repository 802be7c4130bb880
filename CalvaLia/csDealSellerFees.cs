/*
 * Maps one row of tblDealSellerFees, keyed by DealSellerID, onto five fee amounts, and selects,
 * updates, inserts or deletes that row through the VistaDB data layer. Callers set the public
 * properties first. Each public method then reads a private SQL property, which builds its
 * statement from the field values at that moment. It hands that statement to a new PrilaNia.csData
 * bound to csGlobal.Conn, then copies back either results or the data layer's error. Select and
 * Insert refill DataOut and the fields from the returned table, while Update and Delete only
 * report errors; ErrorReturn is written only on failure and never reset here, so a reused object
 * keeps an older error until the caller clears it.
 */
using System;
using System.Data;
using System.Globalization;

namespace CalvaLia
{
	/// <summary>
	/// Summary description for csDealSellerFees.
	/// 
	/// This class is a VistaDB wrapper for the Dealer Service deal Seller Fees table.
	/// </summary>
	public class csDealSellerFees
    {
        /// <summary>
        /// Holds the table from the last successful Select or Insert; it stays null until one of
        /// them succeeds.
        /// </summary>
        private DataTable dtDataOut;										// Data Table to return data back into
        /// <summary>
        /// Starts empty; each method compares the data layer's error against "" and copies it here
        /// only when that error is non-empty.
        /// </summary>
        private string sErrorReturn = "";

        // Database Fields
        private long lDealSellerID;
        /// <summary>
        /// The fee amounts are doubles written into SQL as bare numbers; SellerTotal is stored as
        /// given, and nothing in this class adds the other four into it.
        /// </summary>
        private double dDocFee;
        private double dDealerSmog;
        private double dSmogCert;
        private double dSellerOther;
        private double dSellerTotal;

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
        public long DealSellerID
        {
            get { return lDealSellerID; }
            set { lDealSellerID = value; }
        }
        public double DocFee
        {
            get { return dDocFee; }
            set { dDocFee = value; }
        }
        public double DealerSmog
        {
            get { return dDealerSmog; }
            set { dDealerSmog = value; }
        }
        public double SmogCert
        {
            get { return dSmogCert; }
            set { dSmogCert = value; }
        }
        public double SellerOther
        {
            get { return dSellerOther; }
            set { dSellerOther = value; }
        }
        public double SellerTotal
        {
            get { return dSellerTotal; }
            set { dSellerTotal = value; }
        }
        #endregion

        // All the SQL String Select, Update, Insert, Delete
		#region SQL Strings
		private string ReturnSelectDealerSellerFees
		{
			get
			{
				string strSQL = "";

                strSQL = "SELECT ";
                strSQL = strSQL + "DealSellerID ";
                strSQL = strSQL + ", DocFee ";
                strSQL = strSQL + ", DealerSmog ";
                strSQL = strSQL + ", SmogCert ";
                strSQL = strSQL + ", SellerOther ";
                strSQL = strSQL + ", SellerTotal ";
                strSQL = strSQL + "FROM tblDealSellerFees ";
                // The long key is appended as plain digits, e.g. 42 gives "Where DealSellerID =
                // 42"; with the default 0 the select asks for the row keyed 0, so DealSellerID
                // must be set first.
                strSQL = strSQL + "Where DealSellerID = " + lDealSellerID;

				return strSQL;
			}
		}
		private string ReturnUpdateDealerSellerFees 
		{
			get 
			{
				string strSQL = "";

                strSQL = "Update ";
                strSQL = strSQL + "tblDealSellerFees ";
                strSQL = strSQL + "Set ";
                // InvariantCulture keeps the decimal point a period on any machine, e.g. 12.5
                // stays "12.5" rather than "12,5", which the comma-separated Set list would
                // misread as two values.
                strSQL = strSQL + "DocFee = " + dDocFee.ToString(CultureInfo.InvariantCulture);
                strSQL = strSQL + ", DealerSmog = " + dDealerSmog.ToString(CultureInfo.InvariantCulture);
                strSQL = strSQL + ", SmogCert = " + dSmogCert.ToString(CultureInfo.InvariantCulture);
                strSQL = strSQL + ", SellerOther = " + dSellerOther.ToString(CultureInfo.InvariantCulture);
                strSQL = strSQL + ", SellerTotal = " + dSellerTotal.ToString(CultureInfo.InvariantCulture);
                // The leading space keeps SellerTotal's value apart from Where; all five fees are
                // overwritten, so any fee never set or loaded is written as 0.
                strSQL = strSQL + " Where DealSellerID = " + lDealSellerID;

				return strSQL;
			}
		}
		private string ReturnInsertDealerSellerFees 
		{
			get
			{
				string strSQL = "";

                // DealSellerID is not in the column list; InsertDealSellerFees takes the key from
                // the table the data layer returns after the insert.
                strSQL = "Insert Into ";
                strSQL = strSQL + "tblDealSellerFees ";
                strSQL = strSQL + "( ";
                strSQL = strSQL + "DocFee ";
                strSQL = strSQL + ", DealerSmog ";
                strSQL = strSQL + ", SmogCert ";
                strSQL = strSQL + ", SellerOther ";
                strSQL = strSQL + ", SellerTotal ";
                strSQL = strSQL + ") ";
                strSQL = strSQL + " Values ";
                strSQL = strSQL + "( ";
                strSQL = strSQL + dDocFee.ToString(CultureInfo.InvariantCulture);
                strSQL = strSQL + ", " + dDealerSmog.ToString(CultureInfo.InvariantCulture);
                strSQL = strSQL + ", " + dSmogCert.ToString(CultureInfo.InvariantCulture);
                strSQL = strSQL + ", " + dSellerOther.ToString(CultureInfo.InvariantCulture);
                strSQL = strSQL + ", " + dSellerTotal.ToString(CultureInfo.InvariantCulture);
                strSQL = strSQL + ") ";

				return strSQL;
			}
		}
		private string ReturnDeleteDealerSellerFees 
		{
			get
			{
				string strSQL = "";

                // Removes every row whose DealSellerID equals the current field value.
                strSQL = "Delete From ";
                strSQL = strSQL + "tblDealSellerFees ";
                strSQL = strSQL + "Where DealSellerID = " + lDealSellerID;

				return strSQL;
			}
		}
		#endregion

        // All the methods available to this class
        #region Public Methods
        /// <summary>
        /// Select Database table method
        /// </summary>
        public void SelectDealSellerFees()
        {
            string strSQL = ReturnSelectDealerSellerFees;

            // A new csGlobal and csData are made on each call and only the connection from
            // csGlobal.Conn is passed on, so no data-layer object outlives the method.
            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            DataRow dr = null;

            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = strSQL;
            clsData.FillDataTableVistaDB();

            // As with makes, an error from the data layer is copied into ErrorReturn here.
            if (clsData.ErrorReturn == "")
            {
                // DataOut is replaced even when the table has no rows, and in that case the fields
                // keep their earlier values.
                dtDataOut = clsData.DataOut;

                //Store the returned data into the local variables
                if (dtDataOut.Rows.Count > 0)
                {
                    // Only the first row is loaded, even if more rows match the key.
                    dr = dtDataOut.Rows[0];
                    // A DBNull column becomes "" through ToString(), so null columns are skipped
                    // and the field keeps its prior value instead of being reset to 0.
                    if (dr["DealSellerID"].ToString() != "")
                        this.DealSellerID = Convert.ToInt64(dr["DealSellerID"].ToString());
                    if (dr["DocFee"].ToString() != "")
                        this.DocFee = Convert.ToDouble(dr["DocFee"].ToString());
                    if (dr["DealerSmog"].ToString() != "")
                        this.DealerSmog = Convert.ToDouble(dr["DealerSmog"].ToString());
                    if (dr["SmogCert"].ToString() != "")
                        this.SmogCert = Convert.ToDouble(dr["SmogCert"].ToString());
                    if (dr["SellerOther"].ToString() != "")
                        this.SellerOther = Convert.ToDouble(dr["SellerOther"].ToString());
                    if (dr["SellerTotal"].ToString() != "")
                        this.SellerTotal = Convert.ToDouble(dr["SellerTotal"].ToString());
                }
            }
            else
                this.ErrorReturn = clsData.ErrorReturn;
            clsData = null;
        }
        /// <summary>
        /// Update Database table method
        /// </summary>
        public void UpdateDealSellerFees()
        {
            string strSQL = ReturnUpdateDealerSellerFees;

            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();

            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = strSQL;
            // A successful update leaves the fields and DataOut as they were; only an error is
            // recorded.
            clsData.UpdateDataVistaDB();

            if (clsData.ErrorReturn != "")
                this.ErrorReturn = clsData.ErrorReturn;

            clsData = null;
        }
        /// <summary>
        /// Inset Database table method
        /// </summary>
        public void InsertDealSellerFees()
        {
            string strSQL = ReturnInsertDealerSellerFees;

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
                // On success DataOut is replaced by the insert's returned table.
                dtDataOut = clsData.DataOut;
                if (dtDataOut.Rows.Count > 0)
                {
                    // The new key is read from the first column of the last returned row and
                    // written straight to the field; with no rows DealSellerID keeps its earlier
                    // value.
                    dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    this.lDealSellerID = Convert.ToInt64(dr[0].ToString());
                }
            }
            clsData = null;
        }
        /// <summary>
        /// Delete Database table method
        /// </summary>
        public void DeleteDealSellerFees()
        {
            string strSQL = ReturnDeleteDealerSellerFees;

            csGlobal clsGlobal = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();

            clsData.ConnVistaDB = clsGlobal.Conn;
            clsData.SQL = strSQL;
            // Deletion runs through the same UpdateDataVistaDB call as Update, with the Delete
            // statement as its SQL.
            clsData.UpdateDataVistaDB();

            if (clsData.ErrorReturn != "")
                this.ErrorReturn = clsData.ErrorReturn;

            clsData = null;
        }
        #endregion
	}
}
