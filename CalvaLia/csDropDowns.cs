/*
 * Loads lookup lists from the database into DataTables, one table per list, and hands them out
 * through public properties. Each property getter calls its private Fill method on every read.
 * That method builds a csData with the connection from csGlobal, runs the list's SQL string and
 * swaps in the result only when csData reports an empty ErrorReturn; otherwise the previous table
 * is returned unchanged. The models list is filtered by the make ID set through FilterMakeID, so
 * that value must be set before dtModelsOut is read. The yes/no list is built in memory and never
 * touches the database.
 */
using System;
using System.Linq;
using PrilaNia;
using System.Data;

namespace CalvaLia
{
    /// <summary>
    /// Holds one SQL string and one backing table per list. No connection or csData object is kept
    /// between calls, because each Fill method creates its own and drops it when it returns.
    /// </summary>
    public class csDropDowns
    {
        private DataSet dsDropDowns = new DataSet("DropDowns");
        /// <summary>
        /// Kept as text and parsed only when dtModelsOut is read. The default "0" means a read
        /// before any filter is set queries MakeID = 0.
        /// </summary>
        private String sFilterMakeID = "0";
        /// <summary>
        /// Each of these list queries returns the display text as the first column and the key as
        /// the second, sorted by the text, so the column order of the returned table follows the
        /// SELECT order.
        /// </summary>
        private String sSQLTransmissions = @"Select TransmissionDesc, TransmissionID FROM tblDropTransmission ORDER By TransmissionDesc ";
        private String sSQLColors = @"Select ColorDesc, ColorID FROM tblDropColors ORDER By ColorDesc ";
        private String sSQLTrimColors = @"Select TrimColorDesc, TrimColorID FROM tblDropTrimColors ORDER By TrimColorDesc ";
        private String sSQLFuelTypes = @"Select FuelTypeDesc, FuelTypeID FROM tblDropFuelTypes ORDER By FuelTypeDesc ";
        private String sSQLLocation = @"Select LotLocationDesc, LotLocationID FROM tblDropLotLocations ORDER By LotLocationDesc ";
        private String sSQLMakes = @"Select Make, MakeID FROM tblDropMakes ORDER By Make ";
        /// <summary>
        /// Left empty here and rebuilt by the dtModelsOut getter just before FillModels runs,
        /// because the WHERE clause depends on the current filter value.
        /// </summary>
        private String sSQLModels = "";
        private String sSQLBodyStyle = @"Select BodyStyleDesc, BodyStyleID FROM tblDropBodyStyle ORDER By BodyStyleDesc ";
        private String sSQLCylinders = @"Select CylDesc, CylID FROM tblDropCyl ORDER By CylDesc ";
        private String sSQLInvType = @"Select InvTypeDesc, InvTypeID FROM tblDropInvType ORDER By InvTypeDesc ";
        private String sSQLNewUsed = @"Select NUDesc, NUID FROM tblDropNewUsed ORDER By NUDesc ";
        private String sSQLVehTypes = @"Select VehicleTypeDesc, VehicleTypeID FROM tblDropVehicleType ORDER By VehicleTypeDesc ";
        private string sSQLStates = @"Select StateDesc, StateID FROM tblDropStates ORDER By StateDesc ";
        private String sSQLPaymentTypes = @"Select TypeofPayment, PaymentTermsID FROM tblDropPayTypes ORDER By TypeofPayment ";
        private String sSQLReconDesc = @"Select RepairItemDesc, RepairItemID FROM tblDropRepairItems ORDER By RepairItemDesc ";
        private String sSQLReconSuppliers = @"Select CompanyName, ReconSupID FROM tblListReconSupplier ORDER By CompanyName ";
        private String sSQLVehicleSources = @"Select CompanyName, DealerID FROM tblListDealers ORDER By CompanyName ";
        private String sSQLAftermarket = @"Select AftermarketDesc, AfterMarketID FROM tblDropAftermarket ORDER By AftermarketDesc";
        /// <summary>
        /// The bracketed aliases become the column names of the returned table, such as "Insurance
        /// Type". This query has no ORDER BY, so rows come back in whatever order the database
        /// gives.
        /// </summary>
        private String sSQLCreditLifeTypes = @"Select CreditLifeTypeDesc as [Insurance Type], CreditLifeTypeID From tblDropCreditLifeTypes";
        private String sSQLInsCompanies = @"Select CompanyName as [Company Name], InsCompanyID From tblListInsCompanies Order By CompanyName";
        /// <summary>
        /// Unlike the other lists, this one puts the key first and returns three columns: the ID,
        /// the name as "County" and the rate as "Tax Rate". It is also unsorted.
        /// </summary>
        private String sSQLCounties = @"Select CountyID, CountyName as [County], CountyTaxRate as [Tax Rate] From tblDropCounties";
        /// <summary>
        /// Neither this query nor the customer source query below has an ORDER BY, so their row
        /// order is left to the database.
        /// </summary>
        private String sSQLLenders = @"SELECT CompanyName as [Lender], LenderID FROM tblListLenders";
        private String sSQLCustomerSources = @"SELECT SourceOfCustomer as [Customer Source], SourceID FROM tblCustomerSource";

        //DataTables
        private DataTable dtTransmissions = new DataTable("Transmissions");
        /// <summary>
        /// Each table starts empty with a name. A successful fill replaces the field with the table
        /// csData returns, so this name and instance last only until the first successful query.
        /// Until then, and after any failed query, the getter returns this empty table.
        /// </summary>
        private DataTable dtColors = new DataTable("Colors");
        private DataTable dtTrimColors = new DataTable("TrimColors");
        private DataTable dtFuelTypes = new DataTable("FuelTypes");
        private DataTable dtLocation = new DataTable("Locations");
        private DataTable dtMakes = new DataTable("Makes");
        private DataTable dtModels = new DataTable("Models");
        private DataTable dtBodyStyle = new DataTable("BodyStyle");
        private DataTable dtCylinders = new DataTable("Cylinders");
        private DataTable dtInvType = new DataTable("InventoryTypes");
        private DataTable dtNewUsed = new DataTable("NewUsed");
        private DataTable dtVehTypes = new DataTable("VehicleTypes");
        private DataTable dtStates = new DataTable("States");
        private DataTable dtPaymentTypes = new DataTable("PaymentTypes");
        private DataTable dtReconDesc = new DataTable("ReconDescriptions");
        private DataTable dtReconSuppliers = new DataTable("ReconSuppliers");
        private DataTable dtVehicleSources = new DataTable("VehicleSources");
        /// <summary>
        /// The only backing table not replaced by a query result. FillYesNo edits this same
        /// instance in place.
        /// </summary>
        private DataTable dtYesNo = new DataTable("YesNo");
        private DataTable dtCreditLifeTypes = new DataTable("CreditLifeTypes");
        private DataTable dtInsCompanies = new DataTable("InsCompanies");
        private DataTable dtAftermarket = new DataTable("Aftermarket");
        private DataTable dtCounties = new DataTable("Counties");
        private DataTable dtLenders = new DataTable("Lenders");
        private DataTable dtCustomerSource = new DataTable("CustomerSource");

        //Variables
        #region Variables
        public string FilterMakeID
        {
            // Write-only. The value takes effect the next time dtModelsOut is read, not when it is
            // set. Text that does not parse as a whole number makes the models query use 0.
            set
            {
                this.sFilterMakeID = value;
            }
        }
        #endregion

        /// <summary>
        /// Every read runs a fresh query, and nothing is cached. Reading twice queries twice, and a
        /// caller holding a table from an earlier read keeps that old instance, not the refreshed
        /// one.
        /// </summary>
        public DataTable dtTransmissionsOut
        {
            get 
            {
                FillTrans();
                return dtTransmissions;              
            }
            // Replaces the backing table, but the next read calls FillTrans again. On success that
            // overwrites the assigned table, so the assigned table is only what a read returns
            // when the query fails. The other setters in this class behave the same way.
            set
            {
                this.dtTransmissions = value;
            }        
        }

        public DataTable dtColorsOut
        {
            get
            {
                FillColors();
                return dtColors;
            }
            set
            {
                this.dtColors = value;
            }
        }

        public DataTable dtTrimColorsOut
        {
            get
            {
                FillTrimColors();
                return dtTrimColors;
            }
            set
            {
                this.dtTrimColors = value;
            }
        }

        public DataTable dtFuelTypesOut
        {
            get
            {
                FillFuelTypes();
                return dtFuelTypes;
            }
            set
            {
                this.dtFuelTypes = value;
            }
        }

        public DataTable dtLocationOut
        {
            get
            {
                FillLocations();

                return dtLocation;
            }
            set
            {
                this.dtLocation = value;
            }
        }

        /// <summary>
        /// The MakeID values in this list are the keys that the dtModelsOut query filters on, so a
        /// caller can take a MakeID from here, assign it to FilterMakeID and then read dtModelsOut.
        /// </summary>
        public DataTable dtMakesOut
        {
            get
            {
                FillMakes();

                return dtMakes;
            }
            set
            {
                this.dtMakes = value;
            }
        }

        public DataTable dtModelsOut
        {
            get
            {
                // The filter passes through long parsing, so only the number's own digits reach
                // the query text. For example, "12" gives WHERE MakeID = 12, while "" or "abc"
                // fails TryParse and gives WHERE MakeID = 0, which returns whatever models the
                // table holds under that ID.
                long lMakeID;
                if (!long.TryParse(sFilterMakeID, out lMakeID))
                {
                    lMakeID = 0;
                }
                // This must be assigned before FillModels, which reads sSQLModels as it stands.
                // The models query has no ORDER BY, unlike the makes query.
                sSQLModels = @"SELECT Model, ModelID FROM tblDropModels WHERE MakeID = " + lMakeID.ToString() + " ";
                FillModels();
                return dtModels;
            }
            set
            {
                this.dtModels = value;
            }
        }

        public DataTable dtBodyStyleOut
        {
            get
            {
                FillBodyStyles();

                return dtBodyStyle;
            }
            set
            {
                this.dtBodyStyle = value;
            }
        }

        public DataTable dtCylindersOut
        {
            get
            {
                FillCylinders();

                return dtCylinders;
            }
            set
            {
                this.dtCylinders = value;
            }
        }

        public DataTable dtInvTypeOut
        {
            get
            {
                FillInvTypes();

                return dtInvType;
            }
            set
            {
                this.dtInvType = value;
            }
        }

        public DataTable dtNewUsedOut
        {
            get
            {
                FillNewUsed();

                return dtNewUsed;
            }
            set
            {
                this.dtNewUsed = value;
            }
        }

        public DataTable dtVehTypesOut
        {
            get
            {
                FillVehTypes();

                return dtVehTypes;
            }
            set
            {
                this.dtVehTypes = value;
            }
        }

        public DataTable dtAftermarketOut
        {
            get
            {
                FillAftermarket();

                return dtAftermarket;
            }
            set
            {
                this.dtAftermarket = value;
            }
        }

        public DataTable dtStatesOut
        {
            get
            {
                FillStates();

                return dtStates;
            }
            set
            {
                this.dtStates = value;
            }
        }

        public DataTable dtPaymentTypesOut
        {
            get
            {
                FillPaymentTypes();

                return dtPaymentTypes;
            }
            set
            {
                this.dtPaymentTypes = value;
            }
        }

        public DataTable dtReconDescOut
        {
            get
            {
                FillReconDesc();

                return dtReconDesc;
            }
            set
            {
                this.dtReconDesc = value;
            }
        }

        public DataTable dtReconSuppliersOut
        {
            get
            {
                FillReconSuppliers();

                return dtReconSuppliers;
            }
            set
            {
                this.dtReconSuppliers = value;
            }
        }

        public DataTable dtVehicleSourcesOut
        {
            get
            {
                FillVehSources();

                return dtVehicleSources;
            }
            set
            {
                this.dtVehicleSources = value;
            }
        }

        public DataTable dtCreditLifeTypesOut
        {
            get
            {
                FillCreditLifeTypes();

                return dtCreditLifeTypes;
            }
            set
            {
                this.dtCreditLifeTypes = value;
            }
        }

        public DataTable dtInsCompaniesOut
        {
            get
            {
                FillInsCompanies();

                return dtInsCompanies;
            }
            set
            {
                this.dtInsCompanies = value;
            }
        }

        public DataTable dtCountiesOut
        {
            get
            {
                FillCounties();

                return dtCounties;
            }
            set
            {
                this.dtCounties = value;
            }
        }

        public DataTable dtCustomerSourceOut
        {
            get
            {
                FillCustomerSources();

                return dtCustomerSource;
            }
            set
            {
                this.dtCustomerSource = value;
            }
        }

        public DataTable dtLendersOut
        {
            get
            {
                FillLenders();

                return dtLenders;
            }
            set
            {
                this.dtLenders = value;
            }
        }

        /// <summary>
        /// Unlike the other getters, this one builds its table in memory, so it works without a
        /// database connection and always yields the same two rows.
        /// </summary>
        public DataTable dtYesNoOut
        {
            get
            {
                FillYesNo();

                return dtYesNo;
            }
            set
            {
                this.dtYesNo = value;
            }
        }
        
        //Private methods
        private void FillTrans()
        {
            // A new csGlobal is created on each call just to read its Conn value. The connection
            // must be assigned to csData before FillDataTableVistaDB runs the query.
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLTransmissions;
            cData.FillDataTableVistaDB();
            // An empty ErrorReturn is taken as success. Any other value leaves dtTransmissions as
            // it was, so the getter returns the previous result or the initial empty table, and
            // the caller gets no sign of the failure from this method.
            if (cData.ErrorReturn == "")
            {
                dtTransmissions = cData.DataOut;
            }
        }

        /// <summary>
        /// Same steps as FillTrans: set the connection, set the SQL, fill, and replace the field
        /// only when no error text comes back.
        /// </summary>
        private void FillColors()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLColors;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtColors = cData.DataOut;
            }
        }

        private void FillTrimColors()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLTrimColors;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtTrimColors = cData.DataOut;
            }
        }

        private void FillFuelTypes()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLFuelTypes;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtFuelTypes = cData.DataOut;
            }
        }

        /// <summary>
        /// On success the locations table has LotLocationDesc first and LotLocationID second,
        /// matching the order in sSQLLocation.
        /// </summary>
        private void FillLocations()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLLocation;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtLocation = cData.DataOut;
            }
        }

        private void FillMakes()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLMakes;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtMakes = cData.DataOut;
            }
        }

        /// <summary>
        /// Runs whatever is in sSQLModels. Called from any path other than the dtModelsOut getter,
        /// it would run the empty initial string or the query built on the last read.
        /// </summary>
        private void FillModels()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            // The make filter was already folded into this string by the getter, so FillModels
            // itself has no dependency on sFilterMakeID.
            cData.SQL = sSQLModels;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtModels = cData.DataOut;
            }
        }

        private void FillBodyStyles()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLBodyStyle;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtBodyStyle = cData.DataOut;
            }
        }

        private void FillCylinders()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLCylinders;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtCylinders = cData.DataOut;
            }
        }

        private void FillInvTypes()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLInvType;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtInvType = cData.DataOut;
            }
        }

        private void FillNewUsed()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLNewUsed;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtNewUsed = cData.DataOut;
            }
        }

        private void FillVehTypes()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLVehTypes;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtVehTypes = cData.DataOut;
            }
        }

        /// <summary>
        /// The states table returns StateDesc as the first column and StateID as the second.
        /// </summary>
        private void FillStates()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLStates;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtStates = cData.DataOut;
            }
        }

        private void FillPaymentTypes()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLPaymentTypes;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtPaymentTypes = cData.DataOut;
            }
        }

        private void FillReconDesc()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLReconDesc;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtReconDesc = cData.DataOut;
            }
        }

        /// <summary>
        /// This list and the vehicle sources list both read company names, but from different
        /// tables: supplier rows carry ReconSupID and dealer rows carry DealerID as the key.
        /// </summary>
        private void FillReconSuppliers()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLReconSuppliers;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtReconSuppliers = cData.DataOut;
            }
        }

        private void FillVehSources()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLVehicleSources;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtVehicleSources = cData.DataOut;
            }
        }

        private void FillCreditLifeTypes()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLCreditLifeTypes;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtCreditLifeTypes = cData.DataOut;
            }
        }

        private void FillInsCompanies()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLInsCompanies;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtInsCompanies = cData.DataOut;
            }
        }

        private void FillAftermarket()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLAftermarket;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtAftermarket = cData.DataOut;
            }
        }

        /// <summary>
        /// The returned counties table includes the tax rate column alongside the name, so a caller
        /// can read the rate from the selected row without another query.
        /// </summary>
        private void FillCounties()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLCounties;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtCounties = cData.DataOut;
            }
        }

        /// <summary>
        /// On failure the lenders table keeps its previous contents, as with every other list.
        /// </summary>
        private void FillLenders()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLLenders;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtLenders = cData.DataOut;
            }
        }

        private void FillCustomerSources()
        {
            csGlobal cGlobal = new csGlobal();
            csData cData = new csData();

            cData.ConnVistaDB = cGlobal.Conn;

            cData.SQL = sSQLCustomerSources;
            cData.FillDataTableVistaDB();
            if (cData.ErrorReturn == "")
            {
                dtCustomerSource = cData.DataOut;
            }
        }

        private void FillYesNo()
        {
            // Rows are cleared first so that repeated reads do not pile up entries. After any
            // number of reads the table holds exactly two rows, not two per read.
            dtYesNo.Rows.Clear();
            // The column is added only when missing, since adding a second column with the same
            // name would throw. This also gives the column to a table assigned through the setter
            // that lacks it.
            if (!dtYesNo.Columns.Contains("Yes / No"))
            {
                dtYesNo.Columns.Add("Yes / No");
            }

            // NewRow creates a row that matches the table's current columns, which is why the
            // column check must come first. Yes is added before No, so the row order is fixed.
            DataRow dr = dtYesNo.NewRow();
            dr["Yes / No"] = "Yes";
            dtYesNo.Rows.Add(dr);

            dr = dtYesNo.NewRow();
            dr["Yes / No"] = "No";
            dtYesNo.Rows.Add(dr);
        }
    }
}
