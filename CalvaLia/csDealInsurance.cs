/*
 * Maps one insurance coverage record in tblDealInsurance onto properties and moves it to and from
 * the database. A caller sets DealInsuranceID, the coverage values, or both, and then calls one of
 * the four operation methods. Each method reads its statement from the matching Return...SQL
 * getter, which builds it from the fields as they stand at that moment. It then creates a fresh
 * csGlobal and csData pair, passes in the connection and the SQL, and runs the statement. Results
 * return only through csData's ErrorReturn and DataOut. A select copies the first row into the
 * properties, and an insert reads the new key back into DealInsuranceID.
 */
#region Using directives
using System;
using System.Data;
using System.Globalization;
using PrilaNia;
#endregion

/// <summary>
/// Summary description for csDealInsurance
/// </summary>
/// 
namespace CalvaLia
{
    /// <summary>
    /// One row of tblDealInsurance, keyed by DealInsuranceID. Each coverage has a term and a
    /// premium. Comprehensive/fire/theft and collision carry a deductible, and the other coverages
    /// carry a limit.
    /// </summary>
    public class csDealInsurance
    {
        #region Private Variables
        //ADO Vars
        private DataTable dtDataOut;
        /// <summary>
        /// An empty string means no failure is recorded. Every method tests csData's message
        /// against "" and copies it here only when it is non-empty.
        /// </summary>
        private string sErrorReturn = "";

        /// <summary>
        /// This key selects the row for select, update and delete. InsertDealInsurance sets it from
        /// the database result.
        /// </summary>
        private long lDealInsuranceID = 0;
        /// <summary>
        /// The term fields are whole numbers that are concatenated unquoted into the update and
        /// insert statements. Like every field here they start at 0, so an insert from a fresh
        /// object stores 0 for any term that was never set.
        /// </summary>
        private long lTermComFireTheft = 0;
        private long lTermCollision = 0;
        private long lTermBodilyInjry = 0;
        private long lTermProperty = 0;
        private long lTermMedical = 0;
        private long lTermOther = 0;
        /// <summary>
        /// The premium fields are doubles that are written with invariant formatting. A premium
        /// left at its default is stored as 0, not as a database null.
        /// </summary>
        private double dPremiumComFireTheft = 0;
        private double dPremiumCollision = 0;
        private double dPremiumBodilyInjry = 0;
        private double dPremiumProperty = 0;
        private double dPremiumMedical = 0;
        private double dPremiumOther = 0;
        /// <summary>
        /// PremiumTotal is stored as given. Nothing here sums the separate premiums into it, so
        /// callers must keep it consistent.
        /// </summary>
        private double dPremiumTotal = 0;
        /// <summary>
        /// The deductibles cover only comprehensive/fire/theft and collision, and the limits cover
        /// the other four coverages, so no coverage has both values. These also default to 0 and
        /// are written as 0 when they are unset.
        /// </summary>
        private double dDeductComFireTheft = 0;
        private double dDeductCollision = 0;
        private double dLimitBodilyInjry = 0;
        private double dLimitProperty = 0;
        private double dLimitMedical = 0;
        private double dLimitOther = 0;

        #endregion

        #region Public Definitions - Numerics and Strings ONLY
        /// <summary>
        /// Replaced by each successful select or insert with the table that csData returns.
        /// </summary>
        public DataTable DataOut
        {
            // Returns null until the first successful select or insert, because the field has no
            // initializer. Check it for null before reading Rows.
            get
            {
                return dtDataOut;
            }
            set
            {
                // A caller can replace the table, but the next successful select or insert
                // overwrites it with csData's result.
                dtDataOut = value;
            }
        }
        /// <summary>
        /// Only ever set on failure and never cleared here, so check it, and reset it if needed,
        /// before each call.
        /// </summary>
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

        /// <summary>
        /// The statement getters read this key when the SQL is built, so the value it holds at call
        /// time picks the row for select, update and delete. A value assigned after the call has no
        /// effect on that call.
        /// </summary>
        public long DealInsuranceID
        {
            get
            {
                return lDealInsuranceID;
            }
            set
            {
                lDealInsuranceID = value;
            }
        }

        public long TermComFireTheft
        {
            get
            {
                return lTermComFireTheft;
            }
            set
            {
                lTermComFireTheft = value;
            }
        }

        public long TermCollision
        {
            get
            {
                return lTermCollision;
            }
            set
            {
                lTermCollision = value;
            }
        }

        public long TermBodilyInjry
        {
            get
            {
                return lTermBodilyInjry;
            }
            set
            {
                lTermBodilyInjry = value;
            }
        }

        public long TermProperty
        {
            get
            {
                return lTermProperty;
            }
            set
            {
                lTermProperty = value;
            }
        }

        public long TermMedical
        {
            get
            {
                return lTermMedical;
            }
            set
            {
                lTermMedical = value;
            }
        }

        public long TermOther
        {
            get
            {
                return lTermOther;
            }
            set
            {
                lTermOther = value;
            }
        }

        public double PremiumComFireTheft
        {
            get
            {
                return dPremiumComFireTheft;
            }
            set
            {
                dPremiumComFireTheft = value;
            }
        }

        public double PremiumCollision
        {
            get
            {
                return dPremiumCollision;
            }
            set
            {
                dPremiumCollision = value;
            }
        }

        public double PremiumBodilyInjry
        {
            get
            {
                return dPremiumBodilyInjry;
            }
            set
            {
                dPremiumBodilyInjry = value;
            }
        }

        public double PremiumProperty
        {
            get
            {
                return dPremiumProperty;
            }
            set
            {
                dPremiumProperty = value;
            }
        }

        public double PremiumMedical
        {
            get
            {
                return dPremiumMedical;
            }
            set
            {
                dPremiumMedical = value;
            }
        }

        public double PremiumOther
        {
            get
            {
                return dPremiumOther;
            }
            set
            {
                dPremiumOther = value;
            }
        }

        public double PremiumTotal
        {
            get
            {
                return dPremiumTotal;
            }
            set
            {
                dPremiumTotal = value;
            }
        }

        public double DeductComFireTheft
        {
            get
            {
                return dDeductComFireTheft;
            }
            set
            {
                dDeductComFireTheft = value;
            }
        }

        public double DeductCollision
        {
            get
            {
                return dDeductCollision;
            }
            set
            {
                dDeductCollision = value;
            }
        }

        public double LimitBodilyInjry
        {
            get
            {
                return dLimitBodilyInjry;
            }
            set
            {
                dLimitBodilyInjry = value;
            }
        }

        public double LimitProperty
        {
            get
            {
                return dLimitProperty;
            }
            set
            {
                dLimitProperty = value;
            }
        }

        public double LimitMedical
        {
            get
            {
                return dLimitMedical;
            }
            set
            {
                dLimitMedical = value;
            }
        }

        public double LimitOther
        {
            get
            {
                return dLimitOther;
            }
            set
            {
                dLimitOther = value;
            }
        }

        #endregion

        //METHODS

        #region DataProcs

        public string ReturnSelectDealInsuranceSQL
        {
            // The column names here must match the names that SelectDealInsurance looks up on the
            // row. A column renamed in only one place makes the row lookup fail for that column.
            get
            {
                String sReturn = "";

                sReturn += "SELECT ";
                sReturn += "DealInsuranceID ";
                sReturn += ",TermComFireTheft ";
                sReturn += ",TermCollision ";
                sReturn += ",TermBodilyInjry ";
                sReturn += ",TermProperty ";
                sReturn += ",TermMedical ";
                sReturn += ",TermOther ";
                sReturn += ",PremiumComFireTheft ";
                sReturn += ",PremiumCollision ";
                sReturn += ",PremiumBodilyInjry ";
                sReturn += ",PremiumProperty ";
                sReturn += ",PremiumMedical ";
                sReturn += ",PremiumOther ";
                sReturn += ",PremiumTotal ";
                sReturn += ",DeductComFireTheft ";
                sReturn += ",DeductCollision ";
                sReturn += ",LimitBodilyInjry ";
                sReturn += ",LimitProperty ";
                sReturn += ",LimitMedical ";
                sReturn += ",LimitOther ";
                // Each fragment ends with a space, so the concatenated words stay apart, as in
                // "LimitOther FROM tblDealInsurance".
                sReturn += "FROM tblDealInsurance ";

                // Only the key filters the query, so at most the one coverage record for that ID
                // is read.
                sReturn = sReturn + "WHERE DealInsuranceID = " + lDealInsuranceID;

                // For key 42 the statement ends with "FROM tblDealInsurance WHERE DealInsuranceID
                // = 42".
                return sReturn;
            }
        }

        /// <summary>
        /// The key appears only in the WHERE clause and never in the SET list, so an update can
        /// change the coverage values but never DealInsuranceID itself.
        /// </summary>
        public string ReturnUpdateDealInsuranceSQL
        {
            get
            {
                String sReturn = "";

                sReturn += "Update ";
                sReturn += "tblDealInsurance ";
                // The first assignment follows "Set " with no leading comma, so with
                // TermComFireTheft = 12 the text reads "Update tblDealInsurance Set
                // TermComFireTheft = 12". Every later assignment starts with ", ".
                sReturn += "Set ";
                // Every value here is numeric and written unquoted. Doubles use the invariant
                // culture's formatting, so 1234.5 is always written as 1234.5.
                sReturn = sReturn + "TermComFireTheft = " + lTermComFireTheft;
                sReturn = sReturn + ", TermCollision = " + lTermCollision;
                sReturn = sReturn + ", TermBodilyInjry = " + lTermBodilyInjry;
                sReturn = sReturn + ", TermProperty = " + lTermProperty;
                sReturn = sReturn + ", TermMedical = " + lTermMedical;
                sReturn = sReturn + ", TermOther = " + lTermOther;
                sReturn = sReturn + ", PremiumComFireTheft = " + dPremiumComFireTheft.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", PremiumCollision = " + dPremiumCollision.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", PremiumBodilyInjry = " + dPremiumBodilyInjry.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", PremiumProperty = " + dPremiumProperty.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", PremiumMedical = " + dPremiumMedical.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", PremiumOther = " + dPremiumOther.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", PremiumTotal = " + dPremiumTotal.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", DeductComFireTheft = " + dDeductComFireTheft.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", DeductCollision = " + dDeductCollision.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", LimitBodilyInjry = " + dLimitBodilyInjry.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", LimitProperty = " + dLimitProperty.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", LimitMedical = " + dLimitMedical.ToString(CultureInfo.InvariantCulture);
                // With LimitOther = 25000, this step appends ", LimitOther = 25000". The WHERE
                // clause follows directly after it.
                sReturn = sReturn + ", LimitOther = " + dLimitOther.ToString(CultureInfo.InvariantCulture);

                // If DealInsuranceID is 0, this update changes only rows whose key is 0.
                sReturn = sReturn + " WHERE DealInsuranceID = " + lDealInsuranceID;

                return sReturn;
            }
        }

        /// <summary>
        /// DealInsuranceID is not listed, so the database assigns the key and InsertDealInsurance
        /// reads it back.
        /// </summary>
        public string ReturnInsertDealInsuranceSQL
        {
            // The column list and the value list are built as two separate blocks of text, and the
            // database pairs them by position.
            get
            {
                String sReturn = "";

                sReturn += "Insert Into ";
                sReturn += "tblDealInsurance ";
                sReturn += "( ";
                sReturn += "TermComFireTheft ";
                sReturn += ",TermCollision ";
                sReturn += ",TermBodilyInjry ";
                sReturn += ",TermProperty ";
                sReturn += ",TermMedical ";
                sReturn += ",TermOther ";
                sReturn += ",PremiumComFireTheft ";
                sReturn += ",PremiumCollision ";
                sReturn += ",PremiumBodilyInjry ";
                sReturn += ",PremiumProperty ";
                sReturn += ",PremiumMedical ";
                sReturn += ",PremiumOther ";
                sReturn += ",PremiumTotal ";
                sReturn += ",DeductComFireTheft ";
                sReturn += ",DeductCollision ";
                sReturn += ",LimitBodilyInjry ";
                sReturn += ",LimitProperty ";
                sReturn += ",LimitMedical ";
                sReturn += ",LimitOther ";
                // Closes the column list before "Values". Each value after it is appended without
                // quotes because every column here is numeric.
                sReturn += ")  ";
                sReturn += "Values ";
                sReturn += "( ";
                // The value order must match the column list above one for one. Adding a column
                // means adding it in both places, in the same position.
                sReturn = sReturn + lTermComFireTheft;
                sReturn = sReturn + ", " + lTermCollision;
                sReturn = sReturn + ", " + lTermBodilyInjry;
                sReturn = sReturn + ", " + lTermProperty;
                sReturn = sReturn + ", " + lTermMedical;
                sReturn = sReturn + ", " + lTermOther;
                sReturn = sReturn + ", " + dPremiumComFireTheft.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", " + dPremiumCollision.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", " + dPremiumBodilyInjry.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", " + dPremiumProperty.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", " + dPremiumMedical.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", " + dPremiumOther.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", " + dPremiumTotal.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", " + dDeductComFireTheft.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", " + dDeductCollision.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", " + dLimitBodilyInjry.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", " + dLimitProperty.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", " + dLimitMedical.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", " + dLimitOther.ToString(CultureInfo.InvariantCulture);
                 // As a worked case, a fresh object with only TermCollision = 36 produces "Values
                 // ( 0, 36, 0, …" with nineteen values in all, and the statement is then closed.
                 sReturn += ") ";

                return sReturn;
            }
        }

        /// <summary>
        /// Uses the same WHERE clause as the select, so the row that is removed is the one that
        /// SelectDealInsurance would have loaded for this key.
        /// </summary>
        public string ReturnDeleteDealInsuranceSQL
        {
            get
            {
                String sReturn = "";

                sReturn += "Delete ";
                sReturn += "FROM tblDealInsurance ";

                sReturn = sReturn + "WHERE DealInsuranceID = " + lDealInsuranceID;

                return sReturn;
            }
        }

        #endregion

        #region SubsAndFuncs
        /// <summary>
        /// Loads the row for DealInsuranceID into the properties. Empty or DBNull columns leave the
        /// existing property values as they are, so stale values from an earlier load can remain.
        /// </summary>
        public void SelectDealInsurance()
        {

            // The statement is built from the current key before any database work starts.
            String sSel = ReturnSelectDealInsuranceSQL;
            // Each call creates its own csGlobal and csData. Only DataOut, ErrorReturn and the
            // properties carry over from one call to the next.
            csGlobal oGlob = new csGlobal();
            csData oData = new csData();
            DataRow dr = null;

            // The connection from csGlobal.Conn and the SQL are both assigned before
            // FillDataTableVistaDB, the call that runs them.
            oData.ConnVistaDB = oGlob.Conn;
            oData.SQL = sSel;
            oData.FillDataTableVistaDB();
            // Success is judged only by csData reporting an empty ErrorReturn. No exception is
            // caught here.
            if (oData.ErrorReturn == "")
            {
                dtDataOut = oData.DataOut;
                // When no row matches, nothing changes and ErrorReturn stays empty, so a missing
                // record looks the same as an unchanged one.
                if (dtDataOut.Rows.Count != 0)
                {
                    // Only the first row is read, so any further rows with the same key would be
                    // ignored.
                    dr = dtDataOut.Rows[0];
                    // Each value is converted from its text form, so the conversion depends on the
                    // current culture.
                    if (dr["DealInsuranceID"].ToString() != "") { DealInsuranceID = Convert.ToInt64(dr["DealInsuranceID"].ToString()); }
                    if (dr["TermComFireTheft"].ToString() != "") { TermComFireTheft = Convert.ToInt64(dr["TermComFireTheft"].ToString()); }
                    if (dr["TermCollision"].ToString() != "") { TermCollision = Convert.ToInt64(dr["TermCollision"].ToString()); }
                    if (dr["TermBodilyInjry"].ToString() != "") { TermBodilyInjry = Convert.ToInt64(dr["TermBodilyInjry"].ToString()); }
                    if (dr["TermProperty"].ToString() != "") { TermProperty = Convert.ToInt64(dr["TermProperty"].ToString()); }
                    if (dr["TermMedical"].ToString() != "") { TermMedical = Convert.ToInt64(dr["TermMedical"].ToString()); }
                    if (dr["TermOther"].ToString() != "") { TermOther = Convert.ToInt64(dr["TermOther"].ToString()); }
                    if (dr["PremiumComFireTheft"].ToString() != "") { PremiumComFireTheft = Convert.ToDouble(dr["PremiumComFireTheft"].ToString()); }
                    if (dr["PremiumCollision"].ToString() != "") { PremiumCollision = Convert.ToDouble(dr["PremiumCollision"].ToString()); }
                    if (dr["PremiumBodilyInjry"].ToString() != "") { PremiumBodilyInjry = Convert.ToDouble(dr["PremiumBodilyInjry"].ToString()); }
                    if (dr["PremiumProperty"].ToString() != "") { PremiumProperty = Convert.ToDouble(dr["PremiumProperty"].ToString()); }
                    if (dr["PremiumMedical"].ToString() != "") { PremiumMedical = Convert.ToDouble(dr["PremiumMedical"].ToString()); }
                    if (dr["PremiumOther"].ToString() != "") { PremiumOther = Convert.ToDouble(dr["PremiumOther"].ToString()); }
                    if (dr["PremiumTotal"].ToString() != "") { PremiumTotal = Convert.ToDouble(dr["PremiumTotal"].ToString()); }
                    if (dr["DeductComFireTheft"].ToString() != "") { DeductComFireTheft = Convert.ToDouble(dr["DeductComFireTheft"].ToString()); }
                    if (dr["DeductCollision"].ToString() != "") { DeductCollision = Convert.ToDouble(dr["DeductCollision"].ToString()); }
                    if (dr["LimitBodilyInjry"].ToString() != "") { LimitBodilyInjry = Convert.ToDouble(dr["LimitBodilyInjry"].ToString()); }
                    if (dr["LimitProperty"].ToString() != "") { LimitProperty = Convert.ToDouble(dr["LimitProperty"].ToString()); }
                    if (dr["LimitMedical"].ToString() != "") { LimitMedical = Convert.ToDouble(dr["LimitMedical"].ToString()); }
                    // Columns are looked up by name here, so their order in the SELECT does not
                    // matter. InsertDealInsurance, by contrast, reads the new key by position.
                    if (dr["LimitOther"].ToString() != "") { LimitOther = Convert.ToDouble(dr["LimitOther"].ToString()); }
                }

            }
            else
            {
                // On this branch DataOut and every property keep their earlier values, so a failed
                // select leaves the object as it was before the call.
                ErrorReturn = oData.ErrorReturn;
            }
            // Clearing the local reference does not affect DataOut, which already holds csData's
            // table after a successful query.
            oData = null;
        }

        /// <summary>
        /// Writes all nineteen columns at once. Load the record first if only some values are meant
        /// to change.
        /// </summary>
        public void UpdateDealInsurance()
        {
            // Every current field value goes into the UPDATE, including any value that is still 0
            // because it was never set or loaded.
            String sUpd = ReturnUpdateDealInsuranceSQL;
            csGlobal oGlob = new csGlobal();
            csData oData = new csData();

            oData.ConnVistaDB = oGlob.Conn;
            oData.SQL = sUpd;
            // No rows are read back after the update, so DataOut keeps whatever the last select or
            // insert left in it.
            oData.UpdateDataVistaDB();
            // Only a non-empty message is copied, so a successful update leaves any earlier
            // message in ErrorReturn.
            if (oData.ErrorReturn != "")
            {
                ErrorReturn = oData.ErrorReturn;
            }
            oData = null;
        }

        /// <summary>
        /// After a successful insert, the new key is read from the first column of the last row in
        /// DataOut. If DataOut has no rows, the key keeps its previous value.
        /// </summary>
        public void InsertDealInsurance()
        {
            // The insert is built from the current values. Any key set beforehand is ignored here
            // and replaced once the database result is read back.
            String sIns = ReturnInsertDealInsuranceSQL;
            csGlobal oGlob = new csGlobal();
            csData oData = new csData();
            DataRow dr = null;

            oData.ConnVistaDB = oGlob.Conn;
            oData.SQL = sIns;
            // The insert runs through InsertDataVistaDB, whose DataOut this method reads for the
            // new key.
            oData.InsertDataVistaDB();
            if (oData.ErrorReturn != "")
            {
                // On failure the key is left alone, so DealInsuranceID still holds whatever it
                // held before the insert.
                ErrorReturn = oData.ErrorReturn;
            }
            else
            {
                // DataOut is replaced on every successful insert, even when the returned table is
                // empty.
                dtDataOut = oData.DataOut;
                if (dtDataOut.Rows.Count != 0)
                {
                    // For example, if DataOut holds one row whose first column is 57,
                    // DealInsuranceID becomes 57, and a following UpdateDealInsurance or
                    // DeleteDealInsurance targets that new row.
                    dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    // Assigns the field directly. This has the same effect as the DealInsuranceID
                    // property.
                    lDealInsuranceID = Convert.ToInt64(dr[0].ToString());
                }
            }
            oData = null;
        }

        /// <summary>
        /// The delete runs through UpdateDataVistaDB, which executes the statement without reading
        /// any rows back.
        /// </summary>
        public void DeleteDealInsurance()
        {
            // The delete removes the row for the current key. The properties keep their values, so
            // a later InsertDealInsurance would write them back as a new row with a new key.
            String sDel = ReturnDeleteDealInsuranceSQL;

            csGlobal oGlob = new csGlobal();
            csData oData = new csData();

            oData.ConnVistaDB = oGlob.Conn;
            oData.SQL = sDel;
            // Failures are reported only through ErrorReturn. This method does not reset the
            // properties after a delete.
            oData.UpdateDataVistaDB();
            // As in the other methods, only a non-empty message is copied, and a success leaves
            // ErrorReturn as it was.
            if (oData.ErrorReturn != "")
            {
                ErrorReturn = oData.ErrorReturn;
            }
            oData = null;
        }

        #endregion

    }

}
