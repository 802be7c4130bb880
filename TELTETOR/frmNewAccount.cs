/*
 * Gathers a buyer, an optional co-buyer, a vehicle and loan terms into one new account, works out
 * its payment schedule and saves it. Setting the BuyerID, CoBuyerID or VehID property stores the
 * ID and loads that record at once. An ID still at zero when saving makes the save insert a new
 * record before the account itself is written. Loan inputs pass through csFinance into the
 * read-only result boxes and the amortization grid, while deferred payments collect in a bound
 * table with a running total kept beside it. After saving, the form reads the account text from
 * the frmFindAccount that opened it, shows it in a message box and closes.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Data.OleDb;
using System.Windows.Forms;
using Infragistics.Win.UltraWinSchedule;
using TELTETOR;

namespace TELTETOR
{
    public partial class frmNewAccount : Form
    {

        /// <summary>
        /// The form that opened this one. cmdSaveAccount_Click casts it to frmFindAccount, so the
        /// constructor must be given a frmFindAccount or the save fails with an
        /// InvalidCastException after the data is already written.
        /// </summary>
        private Form AcctSearch;

        /// <summary>
        /// IDs of the chosen buyer, co-buyer, vehicle and account. Zero means nothing has been
        /// chosen, and on save that is what makes the form insert a new buyer, co-buyer or vehicle.
        /// </summary>
        private long lBuyerID;
        private long lCoBuyerID;
        private long lVehID;
        private long lAcctID;

        /// <summary>
        /// The first two hold the totals from the latest loan calculation and are overwritten on
        /// each run. dTotalDeferred is a running sum that the add and delete handlers keep in step
        /// with the rows of dtDeffered.
        /// </summary>
        private double dTotalInterest = 0.0d;
        private double dTotalPayments = 0.0d;
        private double dTotalDeferred = 0.0d;

        private IContainer components;
        private PureComponents.NicePanel.NicePanel pnTop;
        private Panel pnMiddle;
        private Infragistics.Win.UltraWinTabControl.UltraTabControl utcAccountInfo;
        private Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage1;
        private Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage2;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl1;
        private PureComponents.NicePanel.NicePanel npAcct;
        private Panel panel3;
        private GroupBox groupBox2;
        internal Label label19;
        internal Label label17;
        internal TextBox txtPaymentFinalAmt;
        internal TextBox txtPaymentAmt;
        internal TextBox txtFinalDueDate;
        internal TextBox txtFirstDueDate;
        internal Label label14;
        internal Label label16;
        internal Label label12;
        internal Label label11;
        internal Label label10;
        internal Label label9;
        private GroupBox groupBox1;
        internal TextBox txtBuyerEmailAddr;
        internal Label label5;
        internal TextBox txtBuyerWorkPh;
        internal Label label7;
        internal TextBox txtBuyerHomePh;
        internal Label label8;
        internal TextBox txtVehicleYMM;
        internal Label label4;
        internal TextBox txtCoBuyerFullName;
        internal Label label3;
        internal TextBox txtBuyerFullName;
        internal Label label2;
        internal TextBox txtAccountNumber;
        internal Label Label1;
        private Panel panel2;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl2;
        internal Infragistics.Win.UltraWinTabControl.UltraTabControl utCustomer;
        private Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage3;
        private Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage4;
        internal Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage5;
        internal Infragistics.Win.UltraWinTabControl.UltraTabPageControl UltraTabPageControl6;
        internal Panel Panel10;
        internal PureComponents.NicePanel.NicePanel npCustomer;
        internal Panel Panel18;
        internal GroupBox GroupBox6;
        internal Label Label62;
        internal Label Label63;
        internal DateTimePicker tblBuySpouseBDay;
        internal Label Label59;
        internal DateTimePicker tblBuySpouseDLExp;
        internal Label Label60;
        internal TextBox tblBuySpouseDLState;
        internal Label Label61;
        internal TextBox tblBuySpouseDLNo;
        internal Label Label54;
        internal Label Label55;
        internal TextBox tblBuySpouseJrSr;
        internal Label Label56;
        internal TextBox tblBuySpouseMI;
        internal Label Label57;
        internal Label Label58;
        internal TextBox tblBuySpouseLast;
        internal TextBox tblBuySpouseFirst;
        internal GroupBox GroupBox5;
        internal MaskedTextBox tblBuyConOffice;
        internal MaskedTextBox tblBuyConPhone;
        internal Label Label21;
        internal DateTimePicker tblBuyCurSince;
        internal Label Label53;
        internal DateTimePicker tblBuyConDLExp;
        internal Label Label25;
        internal Label Label26;
        internal Label Label52;
        internal TextBox tblBuyConDLState;
        internal Label Label47;
        internal Label Label46;
        internal Label Label45;
        internal DateTimePicker tblBuyConBDay;
        internal Label Label44;
        internal TextBox tblBuyConJrSr;
        internal Label Label18;
        internal TextBox tblBuyConMI;
        internal Label Label6;
        internal Label Label22;
        internal Label Label23;
        internal Label Label29;
        internal Label Label38;
        internal Label Label39;
        internal Label Label40;
        internal Label Label42;
        internal Label Label43;
        internal TextBox tblBuyConDLNo;
        internal TextBox tblBuyConEmail;
        internal TextBox tblBuyCurPostal;
        internal TextBox tblBuyCurState;
        internal TextBox tblBuyCurCity;
        internal TextBox tblBuyCurAddr2;
        internal TextBox tblBuyCurAddr1;
        internal TextBox tblBuyConLast;
        internal TextBox tblBuyConFirst;
        internal Panel Panel17;
        internal Panel Panel9;
        internal Infragistics.Win.UltraWinTabControl.UltraTabPageControl UltraTabPageControl7;
        internal PureComponents.NicePanel.NicePanel npCoBuyer;
        internal Panel Panel20;
        internal GroupBox GroupBox8;
        internal MaskedTextBox txtCoBuyOffice;
        internal MaskedTextBox txtCoBuyPhone;
        internal Label Label75;
        internal DateTimePicker txtCoBuyCurSince;
        internal Label Label76;
        internal DateTimePicker txtCoBuyDLExp;
        internal Label Label77;
        internal Label Label78;
        internal Label Label79;
        internal TextBox txtCoBuyDLState;
        internal Label Label85;
        internal Label Label86;
        internal Label Label87;
        internal DateTimePicker txtCoBuyBDay;
        internal Label Label88;
        internal TextBox txtCoBuyJrSr;
        internal Label Label89;
        internal TextBox txtCoBuyMI;
        internal Label Label90;
        internal Label Label91;
        internal Label Label92;
        internal Label Label93;
        internal Label Label94;
        internal Label Label95;
        internal Label Label96;
        internal Label Label97;
        internal Label Label98;
        internal TextBox txtCoBuyDLNo;
        internal TextBox txtCoBuyEmail;
        internal TextBox txtCoBuyCurPostal;
        internal TextBox txtCoBuyCurState;
        internal TextBox txtCoBuyCurCity;
        internal TextBox txtCoBuyCurAddr2;
        internal TextBox txtCoBuyCurAddr1;
        internal TextBox txtCoBuyLast;
        internal TextBox txtCoBuyFirst;
        internal Panel Panel19;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl3;
        internal PureComponents.NicePanel.NicePanel npVehicleInfo;
        internal Panel Panel24;
        internal GroupBox GroupBox9;
        internal Panel Panel23;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl4;
        private PureComponents.NicePanel.NicePanel npPayments;
        private Panel panel4;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugAmortSchedule;
        private Panel panel5;
        private Panel pnBottom;
        internal Button cmdCancel;
        private Panel panel1;
        internal GroupBox GroupBox16;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboNewUsed;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboInvType;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboVehType;
        internal Label label64;
        internal Label label65;
        internal Label label66;
        internal Label label67;
        internal TextBox txtvdStockNumber;
        internal GroupBox groupBox7;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboState;
        internal DateTimePicker dtvdExpDate;
        internal DateTimePicker dtvdDateIn;
        internal Label label68;
        internal Label label69;
        internal Label label70;
        internal Label label71;
        internal GroupBox groupBox10;
        private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtvdMSRP;
        private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtvbWholeSaleBook;
        private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtvdRetailBook;
        internal Label label72;
        internal Label label73;
        internal Label label74;
        internal GroupBox groupBox11;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboFuelType;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboTransMission;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboCylinders;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboTrimColor;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboColor;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboBodyStyle;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboModel;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboMake;
        internal Label label80;
        internal Label label81;
        internal Label label82;
        internal Label label83;
        internal Label label84;
        internal Label label99;
        internal Label label100;
        internal Label label101;
        internal Label label102;
        internal Label label103;
        internal Label label104;
        internal TextBox txtvdDriveTrain;
        internal TextBox txtvdEngine;
        internal Label label105;
        internal Label label106;
        internal TextBox txtvdLicPlateNo;
        internal Label label107;
        internal TextBox txtvdYear;
        internal TextBox txtvdVIN;
        internal GroupBox groupBox12;
        private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtvdPurchaseAmount;
        private Infragistics.Win.UltraWinGrid.UltraCombo cboVehSource;
        internal DateTimePicker dtvdDatePaid;
        internal DateTimePicker dtvdDateDue;
        internal Label label108;
        internal Label label109;
        internal Label label110;
        internal Label label111;
        internal GroupBox groupBox13;
        private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtvdWebWholesale;
        private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtvdWebRetailPrice;
        private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtvdAskingPrice;
        internal Label label112;
        internal Label label113;
        internal Label label114;
        private Infragistics.Win.UltraWinGrid.UltraCombo ucLoanTerm;
        private Infragistics.Win.UltraWinGrid.UltraCombo ucLoanFrequincy;
        internal Label label13;
        private GroupBox groupBox3;
        internal DateTimePicker udLoanDate;
        private Infragistics.Win.UltraWinEditors.UltraNumericEditor txtIntRate;
        private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtLoanAmount;
        internal Button cmdBuyerSearch;
        internal Button cmdCoBuyerSearch;
        internal Button cmdVehicleSearch;
        internal Button cmdCalcLoan;
        internal Infragistics.Win.UltraWinGrid.UltraGrid lvDeffered;
        internal Button cmdDeleteDeferred;
        internal Button cmdAddDeferred;
        internal DateTimePicker txtDateDue;
        internal Label Label31;
        internal Label Label33;
        internal Label Label34;
        private Infragistics.Win.UltraWinGrid.UltraCombo ucCalcMethod;
        internal Label label15;
        internal Button cmdSaveAccount;
        private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtDefAmount;
        private Infragistics.Win.UltraWinEditors.UltraNumericEditor txtInDays;
        internal MaskedTextBox tblBuySpouseSSN;
        internal MaskedTextBox tblBuyConSSN;
        private Infragistics.Win.UltraWinEditors.UltraNumericEditor tblBuySpouseAge;
        private Infragistics.Win.UltraWinEditors.UltraNumericEditor tblBuyConAge;
        internal MaskedTextBox txtCoBuySSN;
        private Infragistics.Win.UltraWinEditors.UltraNumericEditor txtCoBuyAge;
        private Infragistics.Win.UltraWinEditors.UltraNumericEditor txtvdAge;
        private Infragistics.Win.UltraWinEditors.UltraNumericEditor txtvdMileageIn;

        /// <summary>
        /// A plain accessor with no side effect, unlike the three ID properties that follow it.
        /// </summary>
        public long AcctID 
        {
            get { return lAcctID; }
            set { lAcctID = value; }
        }
        /// <summary>
        /// Setting this property, unlike writing lBuyerID directly, also runs LoadBuyer. The ID is
        /// stored first, so LoadBuyer already sees the new value.
        /// </summary>
        public long BuyerID 
        { 
            get { return lBuyerID; }
            set { lBuyerID = value;
                LoadBuyer();    
            }
        }
        /// <summary>
        /// Same pattern as BuyerID: the co-buyer is loaded right after the ID is stored.
        /// </summary>
        public long CoBuyerID { 
            get { return lCoBuyerID; }
            set { lCoBuyerID = value;
                  LoadCoBuyer();}
        }
        /// <summary>
        /// Same pattern again: the vehicle is loaded right after its ID is stored.
        /// </summary>
        public long VehID { 
            get { return lVehID; }
            set { lVehID = value;
                LoadVehicle();  
            }
        }
        
        /// <summary>
        /// dtDeffered holds the deferred payments typed in and is bound to lvDeffered for the
        /// form's whole life. dtAmort is replaced by each loan calculation and then rebound to
        /// ugAmortSchedule.
        /// </summary>
        DataTable dtDeffered = new DataTable();
        DataTable dtAmort = new DataTable();
        CalvaLia.csVehicle cVeh = new CalvaLia.csVehicle();
        CalvaLia.csBuyer cBuyer = new CalvaLia.csBuyer();
        CalvaLia.csBuyer cCoBuyer = new CalvaLia.csBuyer();

        public frmNewAccount(Form f)
        {
            AppDomain CurrentDomain = AppDomain.CurrentDomain;

            // Add the event handler for handling unhandled exceptions in the application domain.
            CurrentDomain.UnhandledException += new UnhandledExceptionEventHandler(UnhandledExceptionHandler);

            AcctSearch = f;

            // The controls must exist before the drop-downs are filled or the grid is bound. The
            // deferred table gets its columns before it is bound, so the grid starts with those
            // columns already in place.
            InitializeComponent();
            LoadDropDowns();
            CreateDeferredTableColumns();
            lvDeffered.DataSource = dtDeffered;     

            // The date in starts at today, so a new vehicle begins with an age of 0 days.
            dtvdDateIn.Value = DateTime.Today;

        }

        /// <summary>
        /// This only reports the exception in a message box. An AppDomain unhandled-exception event
        /// cannot keep the process running once the handler returns.
        /// </summary>
        static void UnhandledExceptionHandler(object sender, UnhandledExceptionEventArgs ue)
        {
            Exception just_caught = (Exception)ue.ExceptionObject;
            MessageBox.Show("unhandled exception " + ue.ExceptionObject.ToString());
        }

        #region Properities

        /// <summary>
        /// Method to check required fields for creation
        /// of Account.
        /// </summary>
        private Boolean InputValid
        {
            // Only four fields are checked: the buyer's last name, make, model and account number.
            // Every test runs with no early exit, and any one empty field makes the result false.
            get
            {
                Boolean _ret = true;

                if (tblBuyConLast.Text == "")
                    _ret = false;

                if (cboMake.Text == "")
                    _ret = false;
 
                if (cboModel.Text == "")
                    _ret = false;

                
                if (txtAccountNumber.Text == "")
                    _ret = false;

                return _ret;
            }
        }
        #endregion


        #region Event Procedures

        private void cmdCancel_Click(object sender, EventArgs e)
        {
            this.Close();

        }


        private void cmdVehicleSearch_Click(object sender, EventArgs e)
        {
            Form Search = new frmVehicleSearch(this);
            Search.ShowDialog();
        }

        private void cmdBuyerSearch_Click(object sender, EventArgs e)
        {
            Form Search = new frmBuyerSearch("Buyer", this);
            Search.ShowDialog();
        }

        private void cmdCoBuyerSearch_Click(object sender, EventArgs e)
        {
            Form Search = new frmBuyerSearch("CoBuyer", this);
            Search.ShowDialog();
        }

        /// <summary>
        /// New buyer, co-buyer and vehicle records are inserted before SaveAccountInfo runs. If
        /// validation fails, nothing is written and the form stays open.
        /// </summary>
        private void cmdSaveAccount_Click(object sender, EventArgs e)
        {
            if (InputValid)
            {
                string _results = "";
                if (lBuyerID == 0){InsertNewBuyer();}

                // The co-buyer is optional. With ID zero and a blank last name nothing is
                // inserted, and a co-buyer that was loaded (nonzero ID) is never inserted again.
                if (lCoBuyerID == 0 & txtCoBuyLast.Text != "")
                {
                    InsertNewCoBuyer();
                }
                if (lVehID == 0){InsertNewVehicle();}
            
                SaveAccountInfo();
                // This cast holds only when the opener passed to the constructor is a
                // frmFindAccount.
                frmFindAccount frm = (frmFindAccount)AcctSearch;
                _results= frm.GetAccounts;
                MessageBox.Show(_results);
                this.Close();
            }
            else
                MessageBox.Show("Before saving this account you must first enter the Buyers First and Last Name an Account Number and the Vehicle Year, Make and Model");
        }

        /// <summary>
        /// Copies the entered names, phones, email and vehicle into the blue summary fields.
        /// </summary>
        private void FillBlueFields(object sender, EventArgs e)
        {
            // Trim removes the joining space when one part is blank, so an empty first name with
            // last name "Lee" gives "Lee" rather than " Lee". The same goes for a vehicle with no
            // year.
            txtBuyerFullName.Text = (tblBuyConFirst.Text + " " + tblBuyConLast.Text).Trim();
            txtCoBuyerFullName.Text = (txtCoBuyFirst.Text + " " + txtCoBuyLast.Text).Trim();
            txtBuyerHomePh.Text = tblBuyConPhone.Text;
            txtBuyerWorkPh.Text = tblBuyConOffice.Text;
            txtBuyerEmailAddr.Text = tblBuyConEmail.Text;
            txtVehicleYMM.Text = (txtvdYear.Text + " " + cboMake.Text + " " + cboModel.Text).Trim();
        }

        /// <summary>
        /// The blue fields are read-only summaries, so focus moves on to the account number.
        /// </summary>
        private void BounceFieldAccountDetails(object sender, EventArgs e)
        {
            txtAccountNumber.Select();
        }

        /// <summary>
        /// The blue loan results are read-only, so focus moves on to the calculate button.
        /// </summary>
        private void BounceFieldAccountStructure(object sender, EventArgs e)
        {
            cmdCalcLoan.Select();
        }

        /// <summary>
        /// Replaces cboModel's list with the models of the make picked in cboMake.
        /// </summary>
        private void LoadSelectModels(object sender, Infragistics.Win.UltraWinGrid.RowSelectedEventArgs e)
        {
            // When no make row is selected, the model list is left as it was.
            if (this.cboMake.SelectedRow != null)
            {
                CalvaLia.csDropDowns objDDs = new CalvaLia.csDropDowns();
                // Cell 1 of the chosen make row supplies the filter. FilterMakeID must be set
                // before dtModelsOut is read, so that the models returned belong to that make.
                objDDs.FilterMakeID = this.cboMake.SelectedRow.Cells[1].Text;
                this.cboModel.DataSource = objDDs.dtModelsOut;
                objDDs = null;
            }
        }

        /// <summary>
        /// Builds the payment and the schedule from amount, APR, term and loan date; the first
        /// payment falls due one month after the loan date.
        /// </summary>
        private void cmdCalcLoan_Click(object sender, EventArgs e)
        {
            // One csDataFormat set to "Currency" formats both the regular and the final payment.
            CalvaLia.csFinance cFinance = new CalvaLia.csFinance();
            CalvaLia.csDataFormat cdf = new CalvaLia.csDataFormat();
            cdf.DataFormat = "Currency";

            // The term combo's text must be a whole number, or Convert.ToInt32 throws a
            // FormatException and nothing below runs.
            cFinance.Principal = Convert.ToDouble(txtLoanAmount.Value);
            cFinance.IntRate = Convert.ToDouble(txtIntRate.Value);
            cFinance.Payments = Convert.ToInt32(ucLoanTerm.Text);
            // AddMonths keeps the day of the month where it can and otherwise clamps it: a loan
            // dated January 31 starts on February 28, or on February 29 in a leap year.
            cFinance.StartDate = udLoanDate.Value.Date.AddMonths(1);
            // The payment has to be computed before Payment is read and before either schedule is
            // built.
            cFinance.ReturnPaymentAmt();
            cdf.DataIn = cFinance.Payment.ToString();
            txtPaymentAmt.Text = cdf.DataOut;

            // This needs an exact text match. Any other choice, blank included, builds the
            // simple-interest schedule.
            if (ucCalcMethod.Text == "Rule of 78")
                cFinance.Return78AmortSchedule();
            else
                cFinance.ReturnSimpleAmortSchedule();

            // The previous schedule is dropped and the grid is rebound to the new table. The
            // totals and the due dates all come from this same run.
            dtAmort = cFinance.AmortSch;
            ugAmortSchedule.DataSource = dtAmort;
            dTotalInterest = cFinance.TotalInterest;
            dTotalPayments = cFinance.TotalPayments;
            cdf.DataIn = cFinance.PaymentFinal.ToString();
            txtPaymentFinalAmt.Text = cdf.DataOut;
            txtFirstDueDate.Text = cFinance.FirstDue.ToShortDateString();
            txtFinalDueDate.Text = cFinance.FinalDue.ToShortDateString();
        }

        /// <summary>
        /// Each click adds one row and adds its amount to dTotalDeferred. Duplicate rows are
        /// accepted. Days and amount go back to zero ready for the next entry.
        /// </summary>
        private void cmdAddDeferred_Click(object sender, EventArgs e)
        {
            DataRow dr = dtDeffered.NewRow();
            // The due date is taken from txtDateDue as shown at the time of the click, with its
            // time part dropped.
            dr["Due In Days"] = Convert.ToInt32(txtInDays.Value);
            dr["Date Due"] = txtDateDue.Value.Date;
            dr["Deferred Amount"] = Convert.ToDouble(txtDefAmount.Value);
            dtDeffered.Rows.Add(dr);
            dTotalDeferred = dTotalDeferred + Convert.ToDouble(txtDefAmount.Value);
            txtInDays.Value = 0;
            txtDefAmount.Value = 0;
        }

        private void cmdDeleteDeferred_Click(object sender, EventArgs e)
        {
            if (lvDeffered.Selected.Rows.Count != 0)
            {
                // The row is found in dtDeffered by the selected grid row's Index. Only the first
                // selected row is removed, and its stored amount comes off the running total
                // before the row is deleted.
                DataRow dr = dtDeffered.Rows[lvDeffered.Selected.Rows[0].Index];
                dTotalDeferred = dTotalDeferred - Convert.ToDouble(dr["Deferred Amount"]);
                dtDeffered.Rows.Remove(dr);
            }
        }

        /// <summary>
        /// The deferred payment falls due the given number of days after the loan date.
        /// </summary>
        private void txtInDays_ValueChanged(object sender, EventArgs e)
        {
            // The time of day is dropped. For example, a loan dated March 1 with 30 days gives
            // March 31, and 0 days gives the loan date itself.
            txtDateDue.Value = udLoanDate.Value.Date.AddDays(Convert.ToInt32(txtInDays.Value));
        }

        /// <summary>
        /// The vehicle's age is the number of days since its date in.
        /// </summary>
        private void dtvdDateIn_ValueChanged(object sender, EventArgs e)
        {
            // A date in later than today gives a negative span, which DateDiff clamps to 0.
            txtvdAge.Value = DateDiff("d", dtvdDateIn.Value.Date, DateTime.Today);
        }

        private void tblBuyConBDay_ValueChanged(object sender, EventArgs e)
        {
            // The full picker value is used, time included. DateDiff counts years in 365-day
            // blocks, with a minimum of 0.
            tblBuyConAge.Value = DateDiff("yyyy", tblBuyConBDay.Value, DateTime.Today);
        }

        private void tblBuySpouseBDay_ValueChanged(object sender, EventArgs e)
        {
            tblBuySpouseAge.Value = DateDiff("yyyy", tblBuySpouseBDay.Value, DateTime.Today);
        }

        private void txtCoBuyBDay_ValueChanged(object sender, EventArgs e)
        {
            txtCoBuyAge.Value = DateDiff("yyyy", txtCoBuyBDay.Value, DateTime.Today);
        }

        /// <summary>
        /// Typing the buyer's last name keeps the summary fields at the top current.
        /// </summary>
        private void tblBuyConLast_TextChanged(object sender, EventArgs e)
        {
            FillBlueFields(sender, e);
        }

        /// <summary>
        /// Whole years count 365-day blocks and "d" whole days, the way frmBuyer counts ages; a
        /// start after the end gives 0.
        /// </summary>
        private int DateDiff(string howtocompare, DateTime startDate, DateTime endDate)
        {
            // For example, 1,096 days divided by 365 is 3.003, which floors to 3 years. Under any
            // mode other than "yyyy", 36 hours floors to 1 day. Negative spans return 0.
            TimeSpan tsTimeSpan = new TimeSpan(endDate.Ticks - startDate.Ticks);
            int dayDiff = howtocompare == "yyyy"
                ? Convert.ToInt32(Math.Floor(tsTimeSpan.TotalDays / 365))
                : Convert.ToInt32(Math.Floor(tsTimeSpan.TotalDays));
            return dayDiff < 0 ? 0 : dayDiff;
        }
        #endregion

        #region Initialize Layouts
        /// <summary>
        /// The term combo shows one list with no column headers, and a click on any cell selects
        /// the whole row.
        /// </summary>
        private void ucLoanTerm_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.AutoFitColumns = true;
            e.Layout.Bands[0].ColHeadersVisible = false;
        }

        /// <summary>
        /// The same single-row, headerless layout is used for the frequency combo.
        /// </summary>
        private void ucLoanFrequincy_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.AutoFitColumns = true;
            e.Layout.Bands[0].ColHeadersVisible = false;
        }

        /// <summary>
        /// Columns are addressed by position, so the schedule table must have at least five columns
        /// with the money values in positions 2 to 4.
        /// </summary>
        private void ugAmortSchedule_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            // With this format, 1234.5 shows as $1,234.50 and 0 shows as $0.00.
            e.Layout.Bands[0].Columns[2].Format = "$#,##0.00";
            e.Layout.Bands[0].Columns[3].Format = "$#,##0.00";
            e.Layout.Bands[0].Columns[4].Format = "$#,##0.00";
            e.Layout.AutoFitColumns = true;
        }
        #endregion

    }
}
