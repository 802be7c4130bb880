/*
 * Loads one account into this detail form and keeps its summary figures in step. The constructor
 * reads LoadAccount, which loads the account record and copies its buyer, co-buyer, vehicle and
 * status ids into the backing fields, then fills the payment, schedule, total, payoff, customer
 * and vehicle areas. Money passes through csDataFormat into display text, and later steps parse
 * that text back out of the text boxes, so the order LoadAccountDetails, LoadPayTotals, then
 * LoadGrandTotals and LoadLoanPayoff must hold. Public Load* properties let callers rerun parts of
 * this sequence and return a fixed status string. Buttons open modal child dialogs that receive
 * this form, and the report buttons fetch a DataTable from csReports and show it in a preview
 * window.
 */
#region Using Directives

using System;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Windows.Forms;

using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;

using DataDynamics.ActiveReports;
using DataDynamics.ActiveReports.Document;

using CalvaLia;

#endregion Using Directives


namespace TELTETOR
{
    public partial class frmAcctDetail : System.Windows.Forms.Form
    {
        #region Fields

        /// <summary>
        /// Setting AcctID only stores the id; nothing is reloaded until a caller reads LoadAccount
        /// or another Load* property.
        /// </summary>
        public long AcctID
        {
            get { return lAcctID; }
            set { lAcctID = value; }
        }

        /// <summary>
        /// Kept for the life of the form: LoadCustomer sets its CustomerID and reloads the same
        /// instance on every call.
        /// </summary>
        csBuyer cBuyer = new csBuyer();

        /// <summary>
        /// A successful LoadAccountDetails overwrites this with the account's CustomerID, so a
        /// value set beforehand lasts only until the account loads.
        /// </summary>
        public long BuyerID
        {
            get { return lBuyerID; }
            set { lBuyerID = value; }
        }

        /// <summary>
        /// Separate instance from cBuyer, so loading the co-buyer never changes the buyer values
        /// that LoadCustomer wrote.
        /// </summary>
        csBuyer cCoBuyer = new csBuyer();

        public long CoBuyerID
        {
            get { return lCoBuyerID; }
            set { lCoBuyerID = value; }
        }

        /// <summary>
        /// Shared account object: LoadAccountDetails sets its AcctID and calls its LoadAccount
        /// before reading any field or ErrorReturn.
        /// </summary>
        csAccount cAcct = new csAccount();
        csVehicle cVeh = new csVehicle();

        public long VehID
        {
            get { return lVehID; }
            set { lVehID = value; }

        }

        /// <summary>
        /// Filled from the account's AcctStatus during LoadAccountDetails; LoadAccount calls
        /// GetStatus only when this is nonzero.
        /// </summary>
        public long AcctStatusID
        {
            get { return lAcctStatusID; }
            set { lAcctStatusID = value; }
        }


        #endregion Fields

        #region Constructors

        public frmAcctDetail(long InAcctID)
        {
            // Must run before the load below, because every load step writes into controls that
            // InitializeComponent creates.
            InitializeComponent();

            this.lAcctID = InAcctID;


            // Reading the property runs the whole load sequence inside the constructor, so any
            // error message boxes appear before the form is shown.
            string LoadAcct = this.LoadAccount;

        }

        #endregion Constructors

        #region Form Controls

        /// <summary>
        /// Tell's other forms about this one
        /// </summary>
        /// <returns></returns>
        public static frmAcctDetail IsOpen()
        {
            // Returns the instance stored by the most recent GetChildInstance call, not any form
            // opened with plain new.
            return m_Childform;
        }

        /// <summary>
        /// Creates a "child" form that can be called from
        /// other forms.
        /// </summary>
        /// <param name="InAcctID">Variable to be passed into
        /// the form being created.
        /// </param>
        public static frmAcctDetail GetChildInstance(long InAcctID)
        {
            // Each call builds a new form, which loads its account in the constructor, and
            // replaces the stored reference; an earlier instance is not closed here.
            m_Childform = new frmAcctDetail(InAcctID);

            return m_Childform;
        }

        #endregion Form Controls

        #region Load Data

        /// <summary>
        /// Loads buyer information.
        /// </summary>
        public string LoadBuyer
        {
            // The message is the same whether the load ran, was skipped for a zero id, or reported
            // an error through a message box.
            get
            {
                if (lBuyerID != 0)
                {
                    LoadCustomer();
                }
                return "Buyer Information Update Complete";
            }
        }

        /// <summary>
        /// Loads co-buyer information.
        /// </summary>
        public string LoadCoBuyer
        {
            get
            {
                if (lCoBuyerID != 0)
                {
                    LoadCoCustomer();
                }
                return "Co-Buyer Information Update Complete";
            }
        }

        /// <summary>
        /// Reloads only the vehicle fields from the current lVehID, for example after the vehicle
        /// dialog changes it.
        /// </summary>
        public string LoadVeh
        {
            get
            {
                if (lVehID != 0)
                {
                    LoadVehicle();
                }
                return "Vehicle Update Complete";
            }
        }

        /// <summary>
        /// Refreshes only the header fields and the ids taken from the account; buyer, vehicle and
        /// payment areas are left as they were even if those ids change.
        /// </summary>
        public string LoadAccountHeaderInfo
        {
            get
            {
                if (lAcctID != 0)
                {
                    LoadAccountDetails();
                }
                return "Yes";
            }
        }


        /// <summary>
        /// Refreshes paid and remaining amounts, the grand totals and the payoff, without reloading
        /// the account. The account details must already be on the form, because LoadPayTotals
        /// reads the totals back from its text boxes.
        /// </summary>
        public string LoadPaymentTotals
        {
            get
            {
                if (lAcctID != 0)
                {
                    // LoadGrandTotals and LoadLoanPayoff parse the paid and remainder boxes that
                    // this call writes, so it must come first.
                    LoadPayTotals();
                    LoadGrandTotals();
                    LoadLoanPayoff();
                }
             return "Refreshed";
            }
        }


        

        /// <summary>
        /// Each step is guarded separately because LoadAccountDetails changes the ids that the
        /// later checks read; a zero AcctID skips every account step but still loads any nonzero
        /// ids already set.
        /// </summary>
        public string LoadAccount
        {
            get
            {

                if (lAcctID != 0)
                {
                    // Sets lBuyerID, lCoBuyerID, lVehID and lAcctStatusID and the totals boxes
                    // that the next steps read.
                    LoadAccountDetails();
                }

                if (lAcctID != 0)
                {
                    // Parses txtAFPickupTotal, txtAFLoanTotal and txtAFFinChargeTotals, which the
                    // step above just filled.
                    LoadPayTotals();
                }

                if (lAcctID != 0)
                {
                    // Reads the stored schedule for the account and depends on no text box, so its
                    // place in the order is free.
                    FillAmortSchedule();
                }

                if (lAcctID != 0)
                {
                    // Sums the total, paid to date and remainder columns that LoadPayTotals just
                    // wrote.
                    LoadGrandTotals();
                }

                if (lAcctID != 0)
                {
                    // Uses txtASUnpaidPrincipal, txtASIntDue and txtASPickup from LoadPayTotals,
                    // so it must follow it.
                    LoadLoanPayoff();
                }

                if (lAcctStatusID != 0)
                {

                    GetStatus();
                }


                if (lBuyerID != 0)
                {
                    LoadCustomer();
                }

                if (lCoBuyerID != 0)
                {
                    // Runs after LoadCustomer, so when a co-buyer exists it overwrites the
                    // txtCoBuyerFullName text that LoadCustomer built from the buyer's spouse.
                    LoadCoCustomer();
                }

                if (lVehID != 0)
                {
                    LoadVehicle();
                }


                return "Yes";
            }
        }


        /// <summary>
        /// Loads the account row, copies its related ids into the backing fields and writes the
        /// header and total boxes; on error only a message box is shown and every field keeps its
        /// earlier value.
        /// </summary>
        private void LoadAccountDetails()
        {
            CalvaLia.csDataFormat cFormat = new csDataFormat();

            // cAcct must have AcctID set before LoadAccount, since that is the only input passed
            // to it.
            cAcct.AcctID = lAcctID;
            cAcct.LoadAccount();

            if (cAcct.ErrorReturn == "")
            {

                // The ids are copied to the backing fields that LoadAccount and the detail buttons
                // check next.
                if (cAcct.CustomerID.ToString() != "")
                {
                    lBuyerID = Convert.ToInt64(cAcct.CustomerID.ToString());
                }

                if (cAcct.CoCustomerID.ToString() != "")
                {
                     lCoBuyerID = Convert.ToInt64(cAcct.CoCustomerID.ToString());
                }

                if (cAcct.VehicleID.ToString() != "")
                {
                     lVehID = Convert.ToInt64(cAcct.VehicleID.ToString());
                }

                if(cAcct.AcctNumber != "")
                {
                    txtAccountNumber.Text = cAcct.AcctNumber;
                }


                // udLoanDate is parsed again with Convert.ToDateTime by CreateFillAmortSchedule,
                // so this format must produce a parsable date.
                cFormat.DataFormat = "Date";
                if(cAcct.SalesDate.ToString() != "")
                {
                    cFormat.DataIn = cAcct.SalesDate.ToString();
                    udLoanDate.Text = cFormat.DataOut;
                }

                if (cAcct.AcctStatus.ToString() != "")
                {
                    lAcctStatusID = Convert.ToInt64(cAcct.AcctStatus.ToString());
                }

                // Later steps strip only "$", and treat a leading "(" as a negative sign, so they
                // rely on this format writing money in that form.
                cFormat.DataFormat = "Currency";
                if(cAcct.TotalAmtFinanced.ToString() != "")
                {
                    cFormat.DataIn = cAcct.TotalAmtFinanced.ToString();
                    txtAFLoanTotal.Text = cFormat.DataOut;
                }

                if(cAcct.TotalFinanceCharge.ToString() != "")
                {
                    cFormat.DataIn = cAcct.TotalFinanceCharge.ToString();
                    txtAFFinChargeTotals.Text = cFormat.DataOut;
                }
                if(cAcct.TDefeeredDown.ToString() != "")
                {
                    cFormat.DataIn = cAcct.TDefeeredDown.ToString();
                    txtAFPickupTotal.Text = cFormat.DataOut;
                }

                // The rate is written as its raw ToString, not through cFormat;
                // CreateFillAmortSchedule reads it back through the CleanPercent format.
                cFormat.DataFormat = "Percent";
                if(cAcct.LoanIntRate.ToString() != "")
                {
                    txtApr.Text = cAcct.LoanIntRate.ToString();
                }
                // Term and frequency are written without a guard, unlike the fields above.
                ucLoanTerm.Text = cAcct.LoanTerm.ToString();
                ucLoanFrequincy.Text = cAcct.LoanFreq;
            }
            else
            {
                System.Windows.Forms.MessageBox.Show(cAcct.ErrorReturn);
            }


            cFormat = null;

        }

        /// <summary>
        /// A new csVehicle each call, so no value from an earlier vehicle can remain on the object.
        /// </summary>
        private void LoadVehicle()
        {
            cVeh = new csVehicle();

            cVeh.VehicleID = lVehID;
            cVeh.LoadVehicle();


            

            if (cVeh.ErrorReturn == "")
            {

                txtVehVIN.Text = cVeh.VinNumber;
                txtVehYear.Text = cVeh.VehicleYear;
                txtVehMake.Text = cVeh.Make;
                txtVehModel.Text = cVeh.Model;
                txtVehBodyStyle.Text = cVeh.BodyStyle;
                txtVehExColor.Text = cVeh.Color;
                txtVehTrimColor.Text = cVeh.TrimColor;
                txtVehMileOut.Text = cVeh.MileageOut.ToString();

                txtVehLicense.Text = cVeh.License;
                txtVehCylinders.Text = cVeh.Cylinders.ToString();
                txtVehTrans.Text = cVeh.Trans;
                txtVehFueldType.Text = cVeh.FuelType;
                txtVehEngine.Text = cVeh.Engine;
                txtVehDriveTrain.Text = cVeh.DriveTrain;



                // One-line summary joining year, make and model with single spaces.
                txtVehicleYMM.Text = cVeh.VehicleYear + " " + cVeh.Make + " " + cVeh.Model;
            }
            else
            {
                System.Windows.Forms.MessageBox.Show(cVeh.ErrorReturn);
            }



        }

        /// <summary>
        /// Fills the buyer tab and the buyer summary boxes from cBuyer, including the spouse
        /// fields.
        /// </summary>
        private void LoadCustomer()
        {

            cBuyer.CustomerID = lBuyerID;
            cBuyer.LoadCustomer();


            if (cBuyer.ErrorReturn == "")
            {

                tblBuyConFirst.Text = cBuyer.ContactFirstName;
                tblBuyConLast.Text = cBuyer.ContactLastName;
                tblBuyConMI.Text = cBuyer.CustomerMI;
                tblBuyCurAddr1.Text = cBuyer.Address1;
                tblBuyCurAddr2.Text = cBuyer.Address2;
                tblBuyCurCity.Text = cBuyer.City;
                tblBuyCurState.Text = cBuyer.State;
                tblBuyCurPostal.Text = cBuyer.PostalCode;
                tblBuyConSSN.Text = cBuyer.ContactSSN;
                // Only the date part is shown, in the current culture's short date form.
                tblBuyConBDay.Text = cBuyer.ContactBDay.Date.ToShortDateString();
                tblBuyConAge.Text = cBuyer.ContactAge.ToString();
                tblBuyCurSince.Text = cBuyer.AddrSince.Date.ToShortDateString();
                tblBuyConDLNo.Text = cBuyer.ContactDLNo;
                tblBuyConDLState.Text = cBuyer.ContactDLNoSt;
                tblBuyConDLExp.Text = cBuyer.ContactDLExp.Date.ToShortDateString();
                tblBuyConPhone.Text = cBuyer.PhoneNumber;
                tblBuyConOffice.Text = cBuyer.WorkPhone;
                tblBuyConEmail.Text = cBuyer.EmailAddr;
                txtBuyerFullName.Text = cBuyer.ContactLastName + ", " + cBuyer.ContactFirstName;
                txtBuyerHomePh.Text = cBuyer.PhoneNumber;
                txtBuyerWorkPh.Text = cBuyer.WorkPhone;
                txtBuyerEmailAddr.Text = cBuyer.EmailAddr;
    

                tblBuySpouseFirst.Text = cBuyer.SpouseFirstName;
                tblBuySpouseMI.Text = cBuyer.SpouseMI;
                tblBuySpouseLast.Text = cBuyer.SpouseLastName;
                tblBuySpouseJrSr.Text = cBuyer.SpouseJrSr;
                tblBuySpouseSSN.Text = cBuyer.SpouseSSN;
                tblBuySpouseBDay.Text = cBuyer.SpouseBDay.Date.ToShortDateString();
                tblBuySpouseAge.Text = cBuyer.SpouseAge.ToString();
                tblBuySpouseDLNo.Text = cBuyer.SpouseDLNo;
                tblBuySpouseDLState.Text = cBuyer.SpouseDLNoSt;
                tblBuySpouseDLExp.Text = cBuyer.SpouseDLExp.Date.ToShortDateString();
                // The co-buyer summary name starts as the buyer's spouse, as "Last, First";
                // LoadCoCustomer replaces it when the account has a co-buyer.
                txtCoBuyerFullName.Text = cBuyer.SpouseLastName + ", " + cBuyer.SpouseFirstName;
            }
            else
            {
                System.Windows.Forms.MessageBox.Show(cBuyer.ErrorReturn);
            }

        }


        /// <summary>
        /// Same pattern as LoadCustomer but writes the co-buyer tab from cCoBuyer and sets the
        /// co-buyer summary name.
        /// </summary>
        private void LoadCoCustomer()
        {

            cCoBuyer.CustomerID = lCoBuyerID;
            cCoBuyer.LoadCustomer();


            if (cCoBuyer.ErrorReturn == "")
            {

                txtCoBuyFirst.Text = cCoBuyer.ContactFirstName;
                txtCoBuyLast.Text = cCoBuyer.ContactLastName;
                txtCoBuyMI.Text = cCoBuyer.CustomerMI;
                txtCoBuyCurAddr1.Text = cCoBuyer.Address1;
                txtCoBuyCurAddr2.Text = cCoBuyer.Address2;
                txtCoBuyCurCity.Text = cCoBuyer.City;
                txtCoBuyCurState.Text = cCoBuyer.State;
                txtCoBuyCurPostal.Text = cCoBuyer.PostalCode;
                txtCoBuySSN.Text = cCoBuyer.ContactSSN;
                txtCoBuyBDay.Text = cCoBuyer.ContactBDay.Date.ToShortDateString();
                txtCoBuyAge.Text = cCoBuyer.ContactAge.ToString();
                txtCoBuyCurSince.Text = cCoBuyer.AddrSince.Date.ToShortDateString();
                txtCoBuyDLNo.Text = cCoBuyer.ContactDLNo;
                txtCoBuyDLState.Text = cCoBuyer.ContactDLNoSt;
                txtCoBuyDLExp.Text = cCoBuyer.ContactDLExp.Date.ToShortDateString();
                txtCoBuyPhone.Text = cCoBuyer.PhoneNumber;
                txtCoBuyOffice.Text = cCoBuyer.WorkPhone;
                txtCoBuyEmail.Text = cCoBuyer.EmailAddr;
                txtCoBuyerFullName.Text = cCoBuyer.ContactLastName + ", " + cCoBuyer.ContactFirstName;

            }
            else
            {
                System.Windows.Forms.MessageBox.Show(cCoBuyer.ErrorReturn);
            }

        }


        /// <summary>
        /// Works out paid to date and remainder for principal, finance charge, adjustments, late
        /// fees and deferred down, plus past due, interest due and the payment dates. Totals come
        /// from the boxes LoadAccountDetails filled; paid amounts come from cPayment and cDefPay;
        /// remainder is total minus paid. With a loan total box of $10,000.00 and 2500 principal
        /// paid, 7500 is passed to the formatter for the remainder.
        /// </summary>
        private void LoadPayTotals()
        {

            double curLoanTotal = 0;
            double curPrincipalPaid = 0;
            double curFinChrgTotal = 0;
            double curInterestPaid = 0;
            double curAdjTotal = 0;
            double curAdjPaid = 0;
            double curLateFeeTotal = 0;
            double curLateFeePaid = 0;
            double curPickupTotal = 0;
            double curPickupPaid = 0;



            CalvaLia.csDataFormat cFormat = new csDataFormat();

            CalvaLia.csPayments cPayment = new csPayments();
            CalvaLia.csDeferredPayments cDefPay = new csDeferredPayments();
            CalvaLia.csFees cFees = new csFees();
            CalvaLia.csAdjustments cAdj = new csAdjustments();


            cPayment.AcctID = lAcctID;
            // These calls fill the properties read below: paid totals, last payment, the payment
            // list, next due date, and interest and past due amounts.
            cPayment.LoadPaymentTotals();
            cPayment.LoadLastPaymentInfo();
            cPayment.LoadAllPayments();
            cPayment.LoadNextPayment();
            cPayment.LoadIntAndPastDueOwed();


            // The grid shows every payment for the account as returned by LoadAllPayments.
            ugAllPayments.DataSource = cPayment.AllPayments;

            cFormat.DataFormat = "Currency";



            //PICKUP/DEFERRED DOWN//
            cDefPay.AcctId = lAcctID;

            curPickupTotal = Convert.ToDouble(txtAFPickupTotal.Text.Replace("$", ""));

            curPickupPaid = cDefPay.GetDefPayTotal;

            cFormat.DataIn = curPickupPaid.ToString();
            txtAFPickPaidtoDate.Text = cFormat.DataOut;

            // Pickup remainder is total minus deferred payments made; for 500 total and 200 paid,
            // 300 is formatted.
            cFormat.DataIn = Convert.ToString(curPickupTotal - curPickupPaid);
            txtAFPickupRemainder.Text = cFormat.DataOut;

            // The same formatted remainder goes to the summary, where LoadLoanPayoff reads it as
            // the pickup part of the payoff.
            txtASPickup.Text = cFormat.DataOut;

            //LATE FEES//
            cFees.AcctId = lAcctID;
            // The fees total is written first and parsed back from the box a few lines below.
            cFormat.DataIn = cFees.GetFeesTotal.ToString();
            txtAFLateFeesTotals.Text = cFormat.DataOut;

            //ADJUSTMENT FEES//
            cAdj.AcctId = lAcctID;
            cFormat.DataIn = cAdj.GetTotalAdj.ToString();
            txtAFAdjTotal.Text = cFormat.DataOut;

            //PRINCIPLE//
            curLoanTotal = Convert.ToDouble(txtAFLoanTotal.Text.Replace("$", ""));

            curPrincipalPaid = Convert.ToDouble(cPayment.TPrincipalPaid);



            curFinChrgTotal = Convert.ToDouble(txtAFFinChargeTotals.Text.Replace("$", ""));

            curInterestPaid = Convert.ToDouble(cPayment.TInterestPaid);


            // Adjustments can be negative and then show in parentheses; "($25.00)" loses "$", "("
            // and ")" to give 25, then times -1 gives -25.
            curAdjTotal = txtAFAdjTotal.Text.StartsWith("(") ? (Convert.ToDouble(txtAFAdjTotal.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1) : Convert.ToDouble(txtAFAdjTotal.Text.Replace("$", ""));

            curAdjPaid = Convert.ToDouble(cPayment.TAdjFeePaid);

            curLateFeeTotal = Convert.ToDouble(txtAFLateFeesTotals.Text.Replace("$", ""));

            curLateFeePaid = Convert.ToDouble(cPayment.TLateFeePaid);

            // Each paid and remainder pair is written only when the paid value's text is not
            // empty.
            if (cPayment.TPrincipalPaid.ToString() != "")
            {
                cFormat.DataIn = Convert.ToString(curLoanTotal - curPrincipalPaid);
                txtAFLoanRemainder.Text = cFormat.DataOut;

                // Unpaid principal is also copied to the summary, where LoadLoanPayoff reads it.
                txtASUnpaidPrincipal.Text = cFormat.DataOut;




                cFormat.DataIn = cPayment.TPrincipalPaid.ToString();
                txtAFLoanPaidtoDate.Text = cFormat.DataOut;
            }
            if (cPayment.TInterestPaid.ToString() != "")
            {
                cFormat.DataIn = Convert.ToString(curFinChrgTotal - curInterestPaid);
                txtAFFinChargeRemainder.Text = cFormat.DataOut;

                cFormat.DataIn = cPayment.TInterestPaid.ToString();
                txtAFFinChargePaidToDate.Text = cFormat.DataOut;
            }

            if (cPayment.TAdjFeePaid.ToString() != "")
            {

                cFormat.DataIn = Convert.ToString(curAdjTotal - curAdjPaid);
                txtAFAdjRemainder.Text = cFormat.DataOut;

                cFormat.DataIn = cPayment.TAdjFeePaid.ToString();
                txtAFAdjPaidtoDate.Text = cFormat.DataOut;

            }

            if (cPayment.TLateFeePaid.ToString() != "")
            {

                cFormat.DataIn = Convert.ToString(curLateFeeTotal - curLateFeePaid);
                txtAFLateFeesRemainder.Text = cFormat.DataOut;

                cFormat.DataIn = cPayment.TLateFeePaid.ToString();
                txtAFLateFessPaidtoDate.Text = cFormat.DataOut;

            }



            if (cPayment.AmtPastDue.ToString() != "")
            {
                cFormat.DataIn = cPayment.AmtPastDue.ToString();
                txtAmtPastDue.Text = cFormat.DataOut;
            }

            if (cPayment.InterestDue.ToString() != "")
            {
                cFormat.DataIn = cPayment.InterestDue.ToString();
                txtASIntDue.Text = cFormat.DataOut;
            }

            // The shared formatter must be switched to Date before these DataIn values, or the
            // dates would pass through the Currency format.
            cFormat.DataFormat = "Date";
            if (cPayment.LastPaymentDate.ToString() != "")
            {
                cFormat.DataIn = cPayment.LastPaymentDate.ToString();
                txtPreviousPmtDate.Text = cFormat.DataOut;
            }
            if (cPayment.NextPayment.ToString() != "")
            {
                cFormat.DataIn = cPayment.NextPayment.ToString();
                txtNextDueDate.Text = cFormat.DataOut;
            }


            cPayment = null;
            cFormat = null;
        }


        /// <summary>
        /// Builds the three grand totals, each the sum of five boxes: loan, finance charge,
        /// adjustments, late fees and pickup. Every box is parsed with the same rule, where a
        /// leading "(" means a negative amount. Each box must be non-empty, since Substring(0, 1)
        /// throws on an empty string.
        /// </summary>
        private void LoadGrandTotals()
        {
            CalvaLia.csDataFormat cFormat = new csDataFormat();

            double dLoanTotal = 0;
            double dFinChrgTotal = 0;
            double dAdjTotal = 0;
            double dLateFeeTotal = 0;
            double dPickTotal = 0;

            cFormat.DataFormat = "Currency";


            #region  C: LOAD TOTAL

            if (txtAFLoanTotal.Text.Substring(0, 1) != "(")
            {
                dLoanTotal = Convert.ToDouble(txtAFLoanTotal.Text.Replace("$", ""));
            }
            else
            {
                dLoanTotal = (Convert.ToDouble(txtAFLoanTotal.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }


            if (txtAFFinChargeTotals.Text.Substring(0, 1) != "(")
            {
                dFinChrgTotal = Convert.ToDouble(txtAFFinChargeTotals.Text.Replace("$", ""));
            }
            else
            {
                dFinChrgTotal = (Convert.ToDouble(txtAFFinChargeTotals.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            if (txtAFAdjTotal.Text.Substring(0, 1) != "(")
            {
                dAdjTotal = Convert.ToDouble(txtAFAdjTotal.Text.Replace("$", ""));
            }
            else
            {
                dAdjTotal = (Convert.ToDouble(txtAFAdjTotal.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            if (txtAFLateFeesTotals.Text.Substring(0, 1) != "(")
            {
                dLateFeeTotal = Convert.ToDouble(txtAFLateFeesTotals.Text.Replace("$", ""));
            }
            else
            {
                dLateFeeTotal = (Convert.ToDouble(txtAFLateFeesTotals.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            if (txtAFPickupTotal.Text.Substring(0, 1) != "(")
            {
                dPickTotal = Convert.ToDouble(txtAFPickupTotal.Text.Replace("$", ""));
            }
            else
            {
                dPickTotal = (Convert.ToDouble(txtAFPickupTotal.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }
            #endregion



            // Example: 10000 + 3000 + (-25) + 50 + 500 gives 13525 as the grand total.
            cFormat.DataIn = Convert.ToString(dLoanTotal + dFinChrgTotal + dAdjTotal + dLateFeeTotal + dPickTotal);

            txtAFTotalsGrand.Text = cFormat.DataOut;


            #region  D: PAID TO DATE

            // The five variables are reused; each section assigns all five before summing, so no
            // value carries over from the section above.
            if (txtAFLoanPaidtoDate.Text.Substring(0, 1) != "(")
            {
                dLoanTotal = Convert.ToDouble(txtAFLoanPaidtoDate.Text.Replace("$", ""));
            }
            else
            {
                dLoanTotal = (Convert.ToDouble(txtAFLoanPaidtoDate.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            if (txtAFFinChargePaidToDate.Text.Substring(0, 1) != "(")
            {
                dFinChrgTotal = Convert.ToDouble(txtAFFinChargePaidToDate.Text.Replace("$", ""));
            }
            else
            {
                dFinChrgTotal = (Convert.ToDouble(txtAFFinChargePaidToDate.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            if (txtAFAdjPaidtoDate.Text.Substring(0, 1) != "(")
            {
                dAdjTotal = Convert.ToDouble(txtAFAdjPaidtoDate.Text.Replace("$", ""));
            }
            else
            {
                dAdjTotal = (Convert.ToDouble(txtAFAdjPaidtoDate.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            if (txtAFLateFessPaidtoDate.Text.Substring(0, 1) != "(")
            {
                dLateFeeTotal = Convert.ToDouble(txtAFLateFessPaidtoDate.Text.Replace("$", ""));
            }
            else
            {
                dLateFeeTotal = (Convert.ToDouble(txtAFLateFessPaidtoDate.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            if (txtAFPickPaidtoDate.Text.Substring(0, 1) != "(")
            {
                dPickTotal = Convert.ToDouble(txtAFPickPaidtoDate.Text.Replace("$", ""));
            }
            else
            {
                dPickTotal = (Convert.ToDouble(txtAFPickPaidtoDate.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }
            #endregion



            cFormat.DataIn = Convert.ToString(dLoanTotal + dFinChrgTotal + dAdjTotal + dLateFeeTotal + dPickTotal);

            txtAFPaidtoDateGrand.Text = cFormat.DataOut;


            #region  E: REMAINDER
            if (txtAFLoanRemainder.Text.Substring(0, 1) != "(")
            {
                dLoanTotal = Convert.ToDouble(txtAFLoanRemainder.Text.Replace("$", ""));
            }
            else
            {
                dLoanTotal = (Convert.ToDouble(txtAFLoanRemainder.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            if (txtAFFinChargeRemainder.Text.Substring(0, 1) != "(")
            {
                dFinChrgTotal = Convert.ToDouble(txtAFFinChargeRemainder.Text.Replace("$", ""));
            }
            else
            {
                dFinChrgTotal = (Convert.ToDouble(txtAFFinChargeRemainder.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            if (txtAFAdjRemainder.Text.Substring(0, 1) != "(")
            {
                dAdjTotal = Convert.ToDouble(txtAFAdjRemainder.Text.Replace("$", ""));
            }
            else
            {
                dAdjTotal = (Convert.ToDouble(txtAFAdjRemainder.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            if (txtAFLateFeesRemainder.Text.Substring(0, 1) != "(")
            {
                dLateFeeTotal = Convert.ToDouble(txtAFLateFeesRemainder.Text.Replace("$", ""));
            }
            else
            {
                dLateFeeTotal = (Convert.ToDouble(txtAFLateFeesRemainder.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            if (txtAFPickupRemainder.Text.Substring(0, 1) != "(")
            {
                dPickTotal = Convert.ToDouble(txtAFPickupRemainder.Text.Replace("$", ""));
            }
            else
            {
                dPickTotal = (Convert.ToDouble(txtAFPickupRemainder.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }
            #endregion


            cFormat.DataIn = Convert.ToString(dLoanTotal + dFinChrgTotal + dAdjTotal + dLateFeeTotal + dPickTotal);
            txtAFRemainderGrand.Text = cFormat.DataOut;

            cFormat = null;

        }

        /// <summary>
        /// Works out the payoff shown in the summary. It first adds the adjustment and late fee
        /// remainders into txtASUnpaidAdj, then sums unpaid principal, interest due, that combined
        /// figure and the pickup remainder.
        /// </summary>
        private void LoadLoanPayoff()
        {
            CalvaLia.csDataFormat cFormat = new csDataFormat();

            double dPayOffUnpaidPrinc = 0;
            double dPayOffInterest = 0;
            double dPayOffAdj = 0;
            double dPayOffLateFees = 0;
            double dPayOffPickup = 0;

            cFormat.DataFormat = "Currency";

            if (txtAFAdjRemainder.Text.Substring(0, 1) != "(")
            {
                dPayOffAdj = Convert.ToDouble(txtAFAdjRemainder.Text.Replace("$", ""));
            }
            else
            {
                dPayOffAdj = (Convert.ToDouble(txtAFAdjRemainder.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            if (txtAFLateFeesRemainder.Text.Substring(0, 1) != "(")
            {
                dPayOffLateFees = Convert.ToDouble(txtAFLateFeesRemainder.Text.Replace("$", ""));
            }
            else
            {
                dPayOffLateFees = (Convert.ToDouble(txtAFLateFeesRemainder.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            // Example: -25 adjustment remainder and 50 late fee remainder give 25 in
            // txtASUnpaidAdj.
            cFormat.DataIn = Convert.ToString(dPayOffAdj + dPayOffLateFees);
            txtASUnpaidAdj.Text = cFormat.DataOut;

            // Cleared because dPayOffAdj is assigned again below from the combined box.
            dPayOffAdj = 0;
            dPayOffLateFees = 0;

            if (txtASUnpaidPrincipal.Text.Substring(0, 1) != "(")
            {
                dPayOffUnpaidPrinc = Convert.ToDouble(txtASUnpaidPrincipal.Text.Replace("$", ""));
            }
            else
            {
                dPayOffUnpaidPrinc = (Convert.ToDouble(txtASUnpaidPrincipal.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            if (txtASIntDue.Text.Substring(0, 1) != "(")
            {
                dPayOffInterest = Convert.ToDouble(txtASIntDue.Text.Replace("$", ""));
            }
            else
            {
                dPayOffInterest = (Convert.ToDouble(txtASIntDue.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            // Read back from the box just written, so the payoff uses the formatted value.
            if (txtASUnpaidAdj.Text.Substring(0, 1) != "(")
            {
                dPayOffAdj = Convert.ToDouble(txtASUnpaidAdj.Text.Replace("$", ""));
            }
            else
            {
                dPayOffAdj = (Convert.ToDouble(txtASUnpaidAdj.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            if (txtASPickup.Text.Substring(0, 1) != "(")
            {
                dPayOffPickup = Convert.ToDouble(txtASPickup.Text.Replace("$", ""));
            }
            else
            {
                dPayOffPickup = (Convert.ToDouble(txtASPickup.Text.Replace("$", "").Replace("(", "").Replace(")", "")) * -1);
            }

            // Example: 7500 principal + 40 interest due + 25 unpaid adjustments and fees + 300
            // pickup gives a payoff of 7865.
            cFormat.DataIn = Convert.ToString(dPayOffUnpaidPrinc + dPayOffInterest + dPayOffAdj + dPayOffPickup);

            txtASLoanPayoff.Text = cFormat.DataOut;

            // The payoff is stamped with today's date, since interest due and the remainders
            // reflect the data at load time.
            txtASPayoffAsOf.Text = System.DateTime.Today.ToShortDateString();

            cFormat = null;


        }

        private void LoadDeferredPayments()
        {

        }
        #endregion Load Data



        private void frmAcctDetail_Load(object sender, System.EventArgs e)
        {

        }

        private void cmdCustomerDetails1_Click(object sender, EventArgs e)
        {
            // The child is modal and receives this form; this handler refreshes nothing after the
            // dialog closes.
            System.Windows.Forms.Form frmChild = new frmBuyer(lBuyerID, this);
            frmChild.ShowDialog();
        }


        private void cmdInvDetails_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.Form frmChild = new frmVehicle(lVehID, this);
            frmChild.ShowDialog();
        }

        private void cmdCancel_Click(object sender, EventArgs e)
        {
            this.Close();
        }

        private void cmdCustomerDetails2_Click(object sender, EventArgs e)
        {
            // Without a co-buyer the dialog is not opened; the user gets a message instead.
            if (lCoBuyerID != 0)
            {
                System.Windows.Forms.Form frmChild = new frmBuyer(lCoBuyerID, this);
                frmChild.ShowDialog();
            }
            else
            {
                MessageBox.Show("There is currently no Co-Buyer associated to this account.", "No Co-Buyer", System.Windows.Forms.MessageBoxButtons.OK);
            }

        }




        /// <summary>
        /// Binds the table to the report, opens the preview and runs the report, with a wait cursor
        /// meanwhile. Only ReportException is caught and shown; any other exception propagates, but
        /// the finally block still restores the saved cursor.
        /// </summary>
        private void ShowReport(DataDynamics.ActiveReports.ActiveReport rpt, System.Data.DataTable dtReport)
        {
            Cursor currentCursor = this.Cursor;
            this.Cursor = Cursors.WaitCursor;

            try
            {


                rpt.DataSource = dtReport;

                // Create a new viewer from active reports.
                frmReportPreview frmPreview = new frmReportPreview(rpt.Document, System.Windows.Forms.Form.ActiveForm);
                // The preview is opened on rpt.Document before Run is called, and the owner passed
                // to it is whichever form is active, which need not be this one.
                frmPreview.Show();

                rpt.Run(true);
            }
            catch (ReportException reportException)
            {

                MessageBox.Show(reportException.ToString());
            }
            finally
            {
                this.Cursor = currentCursor;
            }
        }


        private void cmdPrintCouponBook_Click(object sender, EventArgs e)
        {
            // The account id is the only input; CouponBook fills either DataReturned or
            // ErrorReturn, and only an empty ErrorReturn leads to the report.
            CalvaLia.csReports cReports = new csReports();
            cReports.AcctID = lAcctID;
            cReports.CouponBook();


            if (cReports.ErrorReturn == "")
            {
                ShowReport(new rptCouponBook(), cReports.DataReturned);
            }
            else
            {
                System.Windows.Forms.MessageBox.Show(cReports.ErrorReturn);
            }

            cReports = null;
        }

        private void cmdPrintAmort_Click(object sender, EventArgs e)
        {
            // Same flow as the coupon book, with AmortSchedule data and the amortization report.
            CalvaLia.csReports cReports = new csReports();
            cReports.AcctID = lAcctID;
            cReports.AmortSchedule();


            if (cReports.ErrorReturn == "")
            {
                ShowReport(new rptAmortSchedule(), cReports.DataReturned);
            }
            else
            {
                System.Windows.Forms.MessageBox.Show(cReports.ErrorReturn);
            }

            cReports = null;


        }

        /// <summary>
        /// Shows the stored schedule for the account in the grid and fills the first and final
        /// payment amounts and dates. The account id is passed as a string.
        /// </summary>
        private void FillAmortSchedule()
        {
            CalvaLia.csDataFormat cFormat = new csDataFormat();

            CalvaLia.csAmort cAmortSchedule = new csAmort();





            cAmortSchedule.AcctID = lAcctID.ToString();


            ugAmortSchedule.DataSource = cAmortSchedule.AmortSchedule;


            // The formatter is set to Currency for the two amounts, then switched to Date for the
            // two dates.
            cFormat.DataFormat = "Currency";
            cFormat.DataIn = cAmortSchedule.FirstPaymentAmt;
            txtPaymentAmt.Text = cFormat.DataOut;

            cFormat.DataIn = cAmortSchedule.LastPaymentAmt;
            txtPaymentFinalAmt.Text = cFormat.DataOut;


            cFormat.DataFormat = "Date";
            cFormat.DataIn = cAmortSchedule.FirstPaymentDate;
            txtFirstDueDate.Text = cFormat.DataOut;


            cFormat.DataIn = cAmortSchedule.LastPaymentDate;
            txtFinalDueDate.Text = cFormat.DataOut;


            cFormat = null;
            cAmortSchedule = null;
        }

        /// <summary>
        /// Builds a schedule from the values on the form rather than the stored one: term, APR,
        /// loan total and loan date go into csFinance. ReturnPaymentAmt runs before
        /// Return78AmortSchedule, and Payment is read between them. Unlike FillAmortSchedule, the
        /// first and final due dates are not written.
        /// </summary>
        private void CreateFillAmortSchedule()
        {
            CalvaLia.csDataFormat cFormat = new csDataFormat();

            CalvaLia.csFinance cFinance = new csFinance();



            int intTerm = 0;
            double dblIntRate = 0;
            double dblLoanAmt = 0;
            DateTime dtLoanDate = DateTime.Today;


            // An empty term leaves 0 payments; the rate and amount below are also left at 0 when
            // their boxes are empty.
            if (ucLoanTerm.Text != "")
            {
                intTerm = Convert.ToInt32(ucLoanTerm.Text);
            }


            // There is no empty check here, so udLoanDate must hold a date that Convert.ToDateTime
            // can parse.
            dtLoanDate = Convert.ToDateTime(udLoanDate.Text);



            if (txtApr.Text != "")
            {
                cFormat.DataFormat = "CleanPercent";
                cFormat.DataIn = txtApr.Text;
                dblIntRate = Convert.ToDouble(cFormat.DataOut);
            }


            if (txtAFLoanTotal.Text != "")
            {
                cFormat.DataFormat = "CleanCurrency";
                cFormat.DataIn = txtAFLoanTotal.Text;
                dblLoanAmt = Convert.ToDouble(cFormat.DataOut);
            }



            cFinance.Payments = intTerm;
            cFinance.IntRate = dblIntRate;
            cFinance.Principal = dblLoanAmt;
            cFinance.StartDate = dtLoanDate;


            cFinance.ReturnPaymentAmt();



            cFormat.DataFormat = "Currency";
            cFormat.DataIn = cFinance.Payment.ToString();
            txtPaymentAmt.Text = cFormat.DataOut;

            cFinance.Return78AmortSchedule();


            ugAmortSchedule.DataSource = cFinance.AmortSch;


            cFormat.DataIn = cFinance.PaymentFinal.ToString();
            txtPaymentFinalAmt.Text = cFormat.DataOut;

            cFinance = null;
            cFormat = null;


        }


        private void button1_Click_1(object sender, EventArgs e)
        {
            // Reloads the buyer fields using whatever lBuyerID holds now.
            LoadCustomer();
        }

        private void cmdAddPayment_Click(object sender, EventArgs e)
        {
            // Both payment buttons call the same method, so they open the same dialog.
            this.AddPayment();
        }

        private void cmdAddPayment2_Click(object sender, EventArgs e)
        {
            this.AddPayment();
        }


        private void AddAdjustment()
        {

            // Each of these helpers opens a modal dialog that receives this form.
            System.Windows.Forms.Form frmChild = new frmAdjustment(this);
            frmChild.ShowDialog();
        }

        private void AddPayment()
        {
            System.Windows.Forms.Form frmChild = new frmPayment(this);
            frmChild.ShowDialog();
        }


        private void LateFees()
        {
            System.Windows.Forms.Form frmChild = new frmLateFees(this);
            frmChild.ShowDialog();
        }

        private void DeferredDown()
        {
            System.Windows.Forms.Form frmChild = new frmDeferred(this);
            frmChild.ShowDialog();
        }

        private void cmdAddAdjustment2_Click(object sender, EventArgs e)
        {
            // Both adjustment buttons call AddAdjustment and open the same dialog.
            this.AddAdjustment();
        }

        private void button2_Click(object sender, EventArgs e)
        {
            this.AddAdjustment();
        }

        private void cmdFees2_Click(object sender, EventArgs e)
        {
            this.LateFees();
        }






    }
}
