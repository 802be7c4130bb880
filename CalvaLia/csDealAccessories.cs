/*
 * Holds the columns of one tblDealAccessories row in properties, builds SQL text from them, and
 * runs that text through a PrilaNia.csData object whose connection comes from a new csGlobal.
 * Callers set AccessoryID or DealID (and the other values for writes), call an action method, then
 * read the filled properties, DataOut, or TotalAccCost and TotalAccRetail. Each action method
 * reads its SQL from the matching Return...SQL property at call time, so the properties must be
 * set before the call. A non-empty error message from the data layer is copied into ErrorReturn,
 * which no method here clears.
 */
using System;
using System.Data;
using System.Globalization;

namespace CalvaLia
{
    public class csDealAccessories
    {
        #region Private Vars
        /// <summary>
        /// Replaced by each select and by a successful insert with the table the data layer
        /// returned. Update and delete leave it as it was.
        /// </summary>
        private DataTable dtDataOut;
        /// <summary>
        /// Keys the single-row select, update and delete. InsertDealAccessories also sets it from
        /// the returned table.
        /// </summary>
        private long lAccessoryID;
        /// <summary>
        /// Keys the list and totals queries, and is written into rows by insert and update.
        /// </summary>
        private long lDealID;
        /// <summary>
        /// Empty means no error has been recorded. It is only ever set, so an earlier message stays
        /// until a caller clears it.
        /// </summary>
        private string sErrorReturn = "";
        private string sAccDesc = "";
        private double dAccCost;
        private double dAccRetail;
        private string sAccTaxable = "";
        /// <summary>
        /// Filled only by SelectDealAccessoryTotals. A null sum sets the value to zero.
        /// </summary>
        private double dTotalAccCost;
        /// <summary>
        /// Set in the same call as dTotalAccCost, from the TAccRetail column, with the same zero
        /// rule.
        /// </summary>
        private double dTotalAccRetail;
        #endregion
        #region Get/Set
        public DataTable DataOut
        {
            get { return dtDataOut; }
            set { dtDataOut = value; }
        }
        public string ErrorReturn
        {
            get { return sErrorReturn; }
            set { sErrorReturn = value; }
        }
        public long AccessoryID
        {
            get { return lAccessoryID; }
            set { lAccessoryID = value; }
        }
        public long DealID
        {
            get { return lDealID; }
            set { lDealID = value; }
        }
        public string AccDesc
        {
            get { return sAccDesc; }
            set { sAccDesc = value; }
        }
        public double AccCost
        {
            get { return dAccCost; }
            set { dAccCost = value; }
        }
        public double AccRetail
        {
            get { return dAccRetail; }
            set { dAccRetail = value; }
        }
        public string AccTaxable
        {
            get { return sAccTaxable; }
            set { sAccTaxable = value; }
        }
        public double TotalAccCost
        {
            get { return dTotalAccCost; }
            set { dTotalAccCost = value; }
        }
        public double TotalAccRetail
        {
            get { return dTotalAccRetail; }
            set { dTotalAccRetail = value; }
        }
        /// <summary>
        /// The id is appended as a number, so AccessoryID 42 ends the text with WHERE AccessoryID =
        /// 42.
        /// </summary>
        public string ReturnSelectDealAccessoriesSQL
        {
            get
            {
                string sqlStr = "";
                sqlStr += "SELECT ";
                sqlStr += "AccessoryID ";
                sqlStr += ",DealID ";
                sqlStr += ",AccDesc ";
                sqlStr += ",AccCost ";
                sqlStr += ",AccRetail ";
                sqlStr += ",AccTaxable ";
                sqlStr += "FROM tblDealAccessories ";
                sqlStr += "WHERE AccessoryID = " + lAccessoryID;
                return sqlStr;
            }
        }
        /// <summary>
        /// Keyed by DealID rather than AccessoryID, so it sums every accessory row of the deal.
        /// </summary>
        public string ReturnSelectDealAccessoriesTotalSQL
        {
            get
            {
                string sqlStr = "";
                sqlStr += "SELECT ";
                // With no accessories for the deal, SUM returns one row holding nulls rather than
                // zero rows. SelectDealAccessoryTotals then sets both totals to zero.
                sqlStr += " Sum(AccCost) as TAccCost ";
                sqlStr += ", Sum(AccRetail) as TAccRetail ";
                sqlStr += "FROM tblDealAccessories ";
                sqlStr += "WHERE DealID = " + lDealID;
                return sqlStr;
            }
        }
        /// <summary>
        /// All five non-key columns are written, so any property left at its default overwrites the
        /// stored value with 0 or an empty string.
        /// </summary>
        public string ReturnUpdateDealAccessoriesSQL
        {
            get
            {
                string sqlStr = "";
                sqlStr += "Update ";
                sqlStr += "tblDealAccessories ";
                sqlStr += "Set ";
                sqlStr += " DealID = " + lDealID;
                // Text values go through EscapeSql because they sit inside single quotes. Numeric
                // values are written with the invariant culture, so 12.5 is always "12.5".
                sqlStr += ", AccDesc = '" + EscapeSql(sAccDesc) + "'";
                sqlStr += ", AccCost = " + dAccCost.ToString(CultureInfo.InvariantCulture);
                sqlStr += ", AccRetail = " + dAccRetail.ToString(CultureInfo.InvariantCulture);
                sqlStr += ", AccTaxable = '" + EscapeSql(sAccTaxable) + "'";
                sqlStr += " WHERE AccessoryID = " + lAccessoryID;
                return sqlStr;
            }
        }
        /// <summary>
        /// AccessoryID is not in the column list. InsertDealAccessories reads a value back into it
        /// from the table the insert call returns.
        /// </summary>
        public string ReturnInsertDealAccessoriesSQL
        {
            get
            {
                string sqlStr = "";
                sqlStr += "Insert Into ";
                sqlStr += "tblDealAccessories ";
                sqlStr += "( ";
                sqlStr += "DealID ";
                sqlStr += ",AccDesc ";
                sqlStr += ",AccCost ";
                sqlStr += ",AccRetail ";
                sqlStr += ",AccTaxable ";
                sqlStr += ")  ";
                sqlStr += "Values ";
                sqlStr += "( ";
                // With DealID 7, description Mat's Kit, cost 12.5, retail 20 and taxable Y, the
                // values part reads ( 7, 'Mat''s Kit' , 12.5, 20, 'Y' ).
                sqlStr += lDealID;
                sqlStr += ", '" + EscapeSql(sAccDesc) + "' ";
                sqlStr += ", " + dAccCost.ToString(CultureInfo.InvariantCulture);
                sqlStr += ", " + dAccRetail.ToString(CultureInfo.InvariantCulture);
                sqlStr += ", '" + EscapeSql(sAccTaxable) + "' ";
                sqlStr += ") ";
                return sqlStr;
            }
        }
        public string ReturnDeleteDealAccessoriesSQL
        {
            get
            {
                string sqlStr = "";
                sqlStr += "Delete ";
                sqlStr += "FROM tblDealAccessories ";
                sqlStr += "WHERE AccessoryID = " + lAccessoryID;
                return sqlStr;
            }
        }
        /// <summary>
        /// The bracketed aliases such as [Item Cost] become the DataOut column names here, unlike
        /// the raw column names SelectDealAccessories reads.
        /// </summary>
        public string ReturnSelectALLDealAccessoriesDealIDSQL
        {
            get
            {
                string sqlStr = "";
                sqlStr += "SELECT ";
                sqlStr += "AccessoryID ";
                sqlStr += ", AccDesc as [Description] ";
                sqlStr += ", AccCost as [Item Cost] ";
                sqlStr += ", AccRetail as [Item Retail] ";
                sqlStr += ", AccTaxable as [Taxable] ";
                sqlStr += "FROM tblDealAccessories ";
                sqlStr += "WHERE DealID = " + lDealID;
                return sqlStr;
            }
        }
        #endregion
        /// <summary>
        /// Doubling each single quote keeps the text inside one SQL string literal, so it's becomes
        /// it''s. A null value becomes an empty literal, so a null description is stored as ''.
        /// </summary>
        private static string EscapeSql(string value)
        {
            return value == null ? "" : value.Replace("'", "''");
        }
        /// <summary>
        /// Copies the matching row into the properties. Only the first row is read, and a missing
        /// row leaves every property as it was.
        /// </summary>
        public void SelectDealAccessories()
        {
            string sqlStr = ReturnSelectDealAccessoriesSQL;
            csGlobal clsGlobs = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            DataRow dr = null;

            // A fresh csGlobal supplies the connection on each call, and nothing here keeps it
            // between calls.
            clsData.ConnVistaDB = clsGlobs.Conn;
            clsData.SQL = sqlStr;
            clsData.FillDataTableVistaDB();

            if (clsData.ErrorReturn == "")
            {
                dtDataOut = clsData.DataOut;

                if (dtDataOut.Rows.Count != 0)
                {
                    dr = dtDataOut.Rows[0];

                    // DBNull gives empty text, so each check skips null columns and leaves that
                    // property's earlier value in place instead of converting it.
                    if (dr["AccessoryID"].ToString() != "") { AccessoryID = Convert.ToInt64(dr["AccessoryID"].ToString()); }
                    if (dr["DealID"].ToString() != "") { DealID = Convert.ToInt64(dr["DealID"].ToString()); }
                    if (dr["AccDesc"].ToString() != "") { AccDesc = dr["AccDesc"].ToString(); }
                    if (dr["AccCost"].ToString() != "") { AccCost = Convert.ToDouble(dr["AccCost"].ToString()); }
                    if (dr["AccRetail"].ToString() != "") { AccRetail = Convert.ToDouble(dr["AccRetail"].ToString()); }
                    if (dr["AccTaxable"].ToString() != "") { AccTaxable = dr["AccTaxable"].ToString(); }
                }
            }
            else
            {
                sErrorReturn = clsData.ErrorReturn;
            }

            clsData = null;
        }
        /// <summary>
        /// Fills DataOut with every accessory row for DealID under the display headings. The
        /// single-row properties are not touched.
        /// </summary>
        public void SelectAllDealAccessoriesDealID()
        {
            string sqlStr = ReturnSelectALLDealAccessoriesDealIDSQL;
            csGlobal clsGlobs = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            
            clsData.ConnVistaDB = clsGlobs.Conn;
            clsData.SQL = sqlStr;
            clsData.FillDataTableVistaDB();

            if (clsData.ErrorReturn == "")
            {
                dtDataOut = clsData.DataOut;
            }
            else
            {
                sErrorReturn = clsData.ErrorReturn;
            }

            clsData = null;
        }
        /// <summary>
        /// Runs the SUM query for DealID and stores both sums. If the query fails or returns no
        /// row, both totals keep their earlier values.
        /// </summary>
        public void SelectDealAccessoryTotals()
        {
            string sqlStr = ReturnSelectDealAccessoriesTotalSQL;
            csGlobal clsGlobs = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            DataRow dr = null;

            clsData.ConnVistaDB = clsGlobs.Conn;
            clsData.SQL = sqlStr;
            clsData.FillDataTableVistaDB();

            if (clsData.ErrorReturn == "")
            {
                dtDataOut = clsData.DataOut;

                if (dtDataOut.Rows.Count != 0)
                {
                    dr = dtDataOut.Rows[0];

                    // SUM over no rows gives DBNull, whose ToString is empty, so the totals are
                    // set to zero in that case.
                    TotalAccCost = dr["TAccCost"].ToString() != "" ? Convert.ToDouble(dr["TAccCost"].ToString()) : 0;
                    TotalAccRetail = dr["TAccRetail"].ToString() != "" ? Convert.ToDouble(dr["TAccRetail"].ToString()) : 0;
                }
            }
            else
            {
                sErrorReturn = clsData.ErrorReturn;
            }

            clsData = null;
        }
        /// <summary>
        /// Writes the current properties to the row whose AccessoryID matches. Nothing is read
        /// back, and DataOut is unchanged.
        /// </summary>
        public void UpdateDealAccessories()
        {
            string sqlStr = ReturnUpdateDealAccessoriesSQL;
            csGlobal clsGlobs = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();

            clsData.ConnVistaDB = clsGlobs.Conn;
            clsData.SQL = sqlStr;
            clsData.UpdateDataVistaDB();

            if (clsData.ErrorReturn != "")
            {
                this.ErrorReturn = clsData.ErrorReturn;
            }

            clsData = null;
        }
        /// <summary>
        /// Runs the insert text through InsertDataVistaDB. When that succeeds, it reads the table
        /// the call returns to set AccessoryID, so later update or delete calls on this instance
        /// target that row.
        /// </summary>
        public void InsertDealAccessories()
        {
            string sqlStr = ReturnInsertDealAccessoriesSQL;
            csGlobal clsGlobs = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();
            DataRow dr = null;
            
            clsData.ConnVistaDB = clsGlobs.Conn;
            clsData.SQL = sqlStr;
            clsData.InsertDataVistaDB();

            if (clsData.ErrorReturn != "")
            {
                this.ErrorReturn = clsData.ErrorReturn;
            }
            else
            {
                dtDataOut = clsData.DataOut;

                if (dtDataOut.Rows.Count != 0)
                {
                    // The last row is used, so if the returned table holds several rows, the final
                    // one supplies the id.
                    dr = dtDataOut.Rows[dtDataOut.Rows.Count - 1];

                    // Only the first column is read. If the table has no rows, AccessoryID keeps
                    // its previous value.
                    lAccessoryID = Convert.ToInt64(dr[0].ToString());
                }
            }

            clsData = null;
        }
        /// <summary>
        /// Removes the row whose AccessoryID matches by using the same UpdateDataVistaDB call as
        /// updates. The other properties stay set, so a later insert would write them again.
        /// </summary>
        public void DeleteDealAccessories()
        {
            string sqlStr = ReturnDeleteDealAccessoriesSQL;
            csGlobal clsGlobs = new csGlobal();
            PrilaNia.csData clsData = new PrilaNia.csData();

            clsData.ConnVistaDB = clsGlobs.Conn;
            clsData.SQL = sqlStr;
            clsData.UpdateDataVistaDB();

            if (clsData.ErrorReturn != "")
            {
                this.ErrorReturn = clsData.ErrorReturn;
            }

            clsData = null;
        }
    }
}
