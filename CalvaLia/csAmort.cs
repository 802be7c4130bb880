/*
 * Loads the payment schedule of one account from tblAcctAmort as soon as AcctID is assigned, and
 * exposes it as a DataTable together with the first and last payment amounts and due dates.
 * Assigning AcctID runs FillAmortTable, which takes its query from ReturnAmortSQL and reads it
 * through csData on the csGlobal connection. Each of the four getters reads the first or last row
 * of that table and copies the value into a cached field, which a successful reload resets to "0"
 * or today's date. A failed read stores the message in ErrorReturn and leaves the earlier table in
 * place.
 */
#region Using directives
using System;
using System.Data;
using PrilaNia;


#endregion



/// <summary>
/// Summary description for csAmort
/// </summary>
/// 
namespace CalvaLia
{
    public class csAmort
    {

        #region Private Variables
        //ADO Vars
        private DataTable dtAmort = new DataTable("Amort");
        /// <summary>
        /// Kept as text; ReturnAmortSQL parses it to a long when the query is built.
        /// </summary>
        private string lAcctID;
        /// <summary>
        /// Empty means no failure has been recorded; FillAmortTable sets it when csData reports
        /// one.
        /// </summary>
        private string sErrorReturn = "";
        /// <summary>
        /// Until a schedule row of the current account is read, the first and last payment getters
        /// return "0" and the date getters return today's short date.
        /// </summary>
        private string cFirstPayment = "0";
        private string cLastPayment = "0";
        private string dtFirstDue = DateTime.Today.ToShortDateString();
        private string dtLastDue = DateTime.Today.ToShortDateString();
        #endregion

        #region Public Definitions - Numerics and Strings ONLY


        /// <summary>
        /// Write-only; every assignment reloads the schedule from the database at once, even when
        /// the same ID is assigned again.
        /// </summary>
        public string AcctID
        {
            set
            {
                lAcctID = value;
                FillAmortTable();
            }

        }
        /// <summary>
        /// Before any successful load this is the empty table named Amort created with the object.
        /// </summary>
        public DataTable AmortSchedule
        {
            get
            {
                return dtAmort;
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

        public string FirstPaymentAmt
        {
            get
            {
                DataRow dr = null;
                if (dtAmort.Rows.Count != 0)
                {
                    dr = dtAmort.Rows[0];
                    // Index 2 is the third selected column, [Payment Amount].
                    cFirstPayment = dr[2].ToString();

                    return cFirstPayment;

                }
                return cFirstPayment;
            }
        }
        public string LastPaymentAmt
        {
            get
            {
                DataRow dr = null;
                if (dtAmort.Rows.Count != 0)
                {
                    // The last row is the final payment because the query orders rows by
                    // payment number.
                    dr = dtAmort.Rows[dtAmort.Rows.Count - 1];
                    cLastPayment = dr[2].ToString();

                    return cLastPayment;

                }
                return cLastPayment;
            }
        }

        public string FirstPaymentDate
        {
            get
            {
                DataRow dr = null;
                if (dtAmort.Rows.Count != 0)
                {
                    dr = dtAmort.Rows[0];
                    // Index 1 is the second selected column, [Date Due]; the text is whatever
                    // ToString gives for that column's value.
                    dtFirstDue = dr[1].ToString();

                    return dtFirstDue;

                }
                return dtFirstDue;
            }
        }
        public string LastPaymentDate
        {
            get
            {
                DataRow dr = null;
                if (dtAmort.Rows.Count != 0)
                {
                    dr = dtAmort.Rows[dtAmort.Rows.Count - 1];
                    dtLastDue = dr[1].ToString(); 

                    return dtLastDue;

                }
                return dtLastDue;
            }
        }
        #endregion



        private void FillAmortTable()
        {
            string sSel = ReturnAmortSQL;
            csGlobal oGlob = new csGlobal();
            csData oData = new csData();

            oData.ConnVistaDB = oGlob.Conn;
            oData.SQL = sSel;
            oData.FillDataTableVistaDB();
            if (oData.ErrorReturn == "")
            {
                dtAmort = oData.DataOut;
                // Resetting the caches means an account with no schedule rows reports "0" and
                // today's date instead of the previous account's values.
                cFirstPayment = "0";
                cLastPayment = "0";
                dtFirstDue = DateTime.Today.ToShortDateString();
                dtLastDue = DateTime.Today.ToShortDateString();
            }
            else
            {
                // On failure dtAmort is not replaced, so the getters keep reading the previously
                // loaded rows.
                ErrorReturn = oData.ErrorReturn;
            }
        }


        /// <SQL>
        /// <SUMMARY>Returns SQL for the payment schedule rows of the account in tblAcctAmort</SUMMARY>
        /// <REMARK>FillAmortTable</REMARK>
        /// </SQL> 
        private string ReturnAmortSQL
        {
            get
            {
                string sSel = "";
                long lID;
                // If the text is null or not a whole number, TryParse leaves lID at 0, so the
                // query asks for AcctID = 0; "42" gives WHERE AcctID = 42.
                long.TryParse(lAcctID, out lID);

                sSel += "SELECT ";
                sSel += " PmtNo as [Payment Number]";
                sSel += ", DueDate as [Date Due]";
                sSel += ", PaymentAmount as [Payment Amount]";
                sSel += ", Principle as [Principle Amount]";
                sSel += ", Interest as [Interest Amount]";

                sSel +=" FROM tblAcctAmort";
                sSel = sSel + " WHERE AcctID = " + lID.ToString() + " " ;
                // The getters rely on this order: row 0 has the lowest payment number and the last
                // row the highest.
                sSel += " ORDER BY PmtNo";

                return sSel;
            }
        }
    }

}
