/*
 * Holds one row of tblDealWarranties in fields exposed as properties, and reads, inserts, updates
 * or deletes that row with SQL text built from those fields. Select and delete use only
 * WarrantyID; update writes every other column from the fields and matches on WarrantyID; insert
 * writes every column except WarrantyID and then takes the new key from the table csData returns.
 * Each operation creates a csData on the csGlobal connection, runs one statement and copies any
 * csData error into ErrorReturn. A successful call leaves ErrorReturn as it was.
 */
#region Using directives
using System;
using System.Data;
using System.Globalization;
using PrilaNia;
#endregion

/// <summary>
/// Summary description for csDealWarranties
/// </summary>
/// 
namespace CalvaLia
{
    public class csDealWarranties
    {
        #region Private Variables
        //ADO Vars
        private DataTable dtDataOut;
        /// <summary>
        /// Empty means no failure; the four operation methods set it from csData.ErrorReturn.
        /// </summary>
        private string sErrorReturn = "";

        /// <summary>
        /// Numbers start at 0 and strings at empty; these defaults are what an update or insert
        /// writes for any field the caller has not set or loaded.
        /// </summary>
        private long lWarrantyID = 0;
        private long lDealID = 0;
        private long lWarrantyNum = 0;
        private double dContractPrice = 0;
        private double dContractDeductable = 0;
        private string sPolicyNumber = "";
        private long lContractMiles = 0;
        private long lContractTerm = 0;
        private string sProvider = "";
        private double dContractCost = 0;

        #endregion

        #region Public Definitions - Numerics and Strings ONLY
        /// <summary>
        /// Holds the table from the last successful SelectDealWarranty or InserDealWarranty; it is
        /// null until one of them succeeds.
        /// </summary>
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

        public long WarrantyID
        {
            get
            {
                return lWarrantyID;
            }
            set
            {
                lWarrantyID = value;
            }
        }

        public long DealID
        {
            get
            {
                return lDealID;
            }
            set
            {
                lDealID = value;
            }
        }

        public long WarrantyNum
        {
            get
            {
                return lWarrantyNum;
            }
            set
            {
                lWarrantyNum = value;
            }
        }

        public double ContractPrice
        {
            get
            {
                return dContractPrice;
            }
            set
            {
                dContractPrice = value;
            }
        }

        public double ContractDeductable
        {
            get
            {
                return dContractDeductable;
            }
            set
            {
                dContractDeductable = value;
            }
        }

        public string PolicyNumber
        {
            get
            {
                return sPolicyNumber;
            }
            set
            {
                sPolicyNumber = value;
            }
        }

        public long ContractMiles
        {
            get
            {
                return lContractMiles;
            }
            set
            {
                lContractMiles = value;
            }
        }

        public long ContractTerm
        {
            get
            {
                return lContractTerm;
            }
            set
            {
                lContractTerm = value;
            }
        }

        public string Provider
        {
            get
            {
                return sProvider;
            }
            set
            {
                sProvider = value;
            }
        }

        public double ContractCost
        {
            get
            {
                return dContractCost;
            }
            set
            {
                dContractCost = value;
            }
        }

        #endregion

        //METHODS

        #region DataProcs

        private static string SqlText(string sValue)
        {
            // Doubles each single quote and turns null into an empty string, so a value such as
            // it's becomes it''s and stays inside the quoted literal it is placed in.
            return sValue == null ? "" : sValue.Replace("'", "''");
        }

        public string ReturnSelectDealWarrantiesSQL
        {
            get
            {
                String sReturn = "";

                sReturn += "SELECT ";
                sReturn += "WarrantyID ";
                sReturn += ",DealID ";
                sReturn += ",WarrantyNum ";
                sReturn += ",ContractPrice ";
                sReturn += ",ContractDeductable ";
                sReturn += ",PolicyNumber ";
                sReturn += ",ContractMiles ";
                sReturn += ",ContractTerm ";
                sReturn += ",Provider ";
                sReturn += ",ContractCost ";
                sReturn += "FROM tblDealWarranties ";

                // The key is a long, so only digits and a minus sign reach the statement; with
                // WarrantyID 0 the query matches only a row whose key is 0.
                sReturn = sReturn + "WHERE WarrantyID = " + lWarrantyID;

                return sReturn;
            }
        }

        /// <summary>
        /// Writes all nine non-key columns at once, so a field never loaded or set overwrites its
        /// column with 0 or an empty string; for example, setting only WarrantyID and Provider on a
        /// new object and calling update blanks PolicyNumber and zeroes the prices of that row.
        /// </summary>
        public string ReturnUpdateDealWarrantiesSQL
        {
            get
            {
                String sReturn = "";

                sReturn += "Update ";
                sReturn += "tblDealWarranties ";
                sReturn += "Set ";
                sReturn = sReturn + " DealID = " + lDealID;
                sReturn = sReturn + ", WarrantyNum = " + lWarrantyNum;
                // Doubles are concatenated with the invariant culture's formatting, so 12.5 is
                // always written as 12.5.
                sReturn = sReturn + ", ContractPrice = " + dContractPrice.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", ContractDeductable = " + dContractDeductable.ToString(CultureInfo.InvariantCulture);
                // String fields are escaped with SqlText and wrapped in single quotes; numeric
                // fields go in unquoted.
                sReturn = sReturn + ", PolicyNumber = " + "'" + SqlText(sPolicyNumber) + "'";
                sReturn = sReturn + ", ContractMiles = " + lContractMiles;
                sReturn = sReturn + ", ContractTerm = " + lContractTerm;
                sReturn = sReturn + ", Provider = " + "'" + SqlText(sProvider) + "'";
                sReturn = sReturn + ", ContractCost = " + dContractCost.ToString(CultureInfo.InvariantCulture);

                sReturn = sReturn + " WHERE WarrantyID = " + lWarrantyID;

                return sReturn;
            }
        }

        /// <summary>
        /// WarrantyID is left out of the column list, so the database supplies the key and
        /// InserDealWarranty reads it back afterwards.
        /// </summary>
        public string ReturnInsertDealWarrantiesSQL
        {
            get
            {
                String sReturn = "";

                sReturn += "Insert Into ";
                sReturn += "tblDealWarranties ";
                sReturn += "( ";
                sReturn += "DealID ";
                sReturn += ",WarrantyNum ";
                sReturn += ",ContractPrice ";
                sReturn += ",ContractDeductable ";
                sReturn += ",PolicyNumber ";
                sReturn += ",ContractMiles ";
                sReturn += ",ContractTerm ";
                sReturn += ",Provider ";
                sReturn += ",ContractCost ";
                sReturn += ")  ";
                sReturn += "Values ";
                sReturn += "( ";
                // Values must stay in the same order as the column list above; swapping two lines
                // would store a value in the wrong column without any error when the types allow
                // it.
                sReturn = sReturn + lDealID;
                sReturn = sReturn + ", " + lWarrantyNum;
                sReturn = sReturn + ", " + dContractPrice.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", " + dContractDeductable.ToString(CultureInfo.InvariantCulture);
                sReturn = sReturn + ", " + "'" + SqlText(sPolicyNumber) + "' ";
                sReturn = sReturn + ", " + lContractMiles;
                sReturn = sReturn + ", " + lContractTerm;
                sReturn = sReturn + ", " + "'" + SqlText(sProvider) + "' ";
                sReturn = sReturn + ", " + dContractCost.ToString(CultureInfo.InvariantCulture);
                sReturn += ") ";

                return sReturn;
            }
        }

        public string ReturnDeleteDealWarrantiesSQL
        {
            get
            {
                String sReturn = "";

                sReturn += "Delete ";
                sReturn += "FROM tblDealWarranties ";

                sReturn = sReturn + "WHERE WarrantyID = " + lWarrantyID;

                return sReturn;
            }
        }

        #endregion

        #region SubsAndFuncs
        /// <summary>
        /// Runs ReturnSelectDealWarrantiesSQL and copies the first returned row into the fields
        /// through the property setters.
        /// </summary>
        public void SelectDealWarranty()
        {

            String sSel = ReturnSelectDealWarrantiesSQL;
            csGlobal oGlob = new csGlobal();
            csData oData = new csData();
            DataRow dr = null;

            oData.ConnVistaDB = oGlob.Conn;
            oData.SQL = sSel;
            oData.FillDataTableVistaDB();
            if (oData.ErrorReturn == "")
            {
                dtDataOut = oData.DataOut;
                // When no row matches, the fields keep their current values and ErrorReturn is
                // left untouched, so a miss shows only as DataOut having no rows.
                if (dtDataOut.Rows.Count != 0)
                {
                    dr = dtDataOut.Rows[0];
                    // A null column turns into an empty string through ToString, so it is skipped
                    // and the field keeps its earlier value; numeric columns go through their text
                    // form and are converted back with Convert, which uses the current culture.
                    if (dr["WarrantyID"].ToString() != "") { WarrantyID = Convert.ToInt64(dr["WarrantyID"].ToString()); }
                    if (dr["DealID"].ToString() != "") { DealID = Convert.ToInt64(dr["DealID"].ToString()); }
                    if (dr["WarrantyNum"].ToString() != "") { WarrantyNum = Convert.ToInt64(dr["WarrantyNum"].ToString()); }
                    if (dr["ContractPrice"].ToString() != "") { ContractPrice = Convert.ToDouble(dr["ContractPrice"].ToString()); }
                    if (dr["ContractDeductable"].ToString() != "") { ContractDeductable = Convert.ToDouble(dr["ContractDeductable"].ToString()); }
                    // Text columns are copied as they are, with no conversion.
                    if (dr["PolicyNumber"].ToString() != "") { PolicyNumber = (dr["PolicyNumber"].ToString()); }
                    if (dr["ContractMiles"].ToString() != "") { ContractMiles = Convert.ToInt64(dr["ContractMiles"].ToString()); }
                    if (dr["ContractTerm"].ToString() != "") { ContractTerm = Convert.ToInt64(dr["ContractTerm"].ToString()); }
                    if (dr["Provider"].ToString() != "") { Provider = (dr["Provider"].ToString()); }
                    if (dr["ContractCost"].ToString() != "") { ContractCost = Convert.ToDouble(dr["ContractCost"].ToString()); }
                }

            }
            else
            {
                ErrorReturn = oData.ErrorReturn;
            }
            oData = null;
        }

        public void UpdateDealWarranty()
        {
            String sUpd = ReturnUpdateDealWarrantiesSQL;
            csGlobal oGlob = new csGlobal();
            csData oData = new csData();

            oData.ConnVistaDB = oGlob.Conn;
            oData.SQL = sUpd;
            // DeleteDealWarranty runs its statement through this same method.
            oData.UpdateDataVistaDB();
            if (oData.ErrorReturn != "")
            {
                ErrorReturn = oData.ErrorReturn;
            }
            oData = null;
        }

        /// <summary>
        /// Inserts the fields as a new row and, when csData reports no error, stores the new key in
        /// WarrantyID so a following update or delete targets the row just added.
        /// </summary>
        public void InserDealWarranty()
        {
            String sIns = ReturnInsertDealWarrantiesSQL;
            csGlobal oGlob = new csGlobal();
            csData oData = new csData();
            DataRow dr = null;

            oData.ConnVistaDB = oGlob.Conn;
            oData.SQL = sIns;
            oData.InsertDataVistaDB();
            if (oData.ErrorReturn != "")
            {
                ErrorReturn = oData.ErrorReturn;
            }
            else
            {
                dtDataOut = oData.DataOut;
                if (dtDataOut.Rows.Count != 0)
                {
                    // Column 0 of the last returned row is taken as the new key; for a returned
                    // value of 57, WarrantyID becomes 57. If no rows come back, WarrantyID keeps
                    // its earlier value.
                    dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];
                    lWarrantyID = Convert.ToInt64(dr[0].ToString());
                }
            }
            oData = null;
        }

        /// <summary>
        /// Deletes the row matching WarrantyID; the fields and DataOut keep their values
        /// afterwards, so the object still describes the removed row.
        /// </summary>
        public void DeleteDealWarranty()
        {
            String sDel = ReturnDeleteDealWarrantiesSQL;

            csGlobal oGlob = new csGlobal();
            csData oData = new csData();

            oData.ConnVistaDB = oGlob.Conn;
            oData.SQL = sDel;
            oData.UpdateDataVistaDB();
            if (oData.ErrorReturn != "")
            {
                ErrorReturn = oData.ErrorReturn;
            }
            oData = null;
        }








        #endregion

    }

}
