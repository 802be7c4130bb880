/*
 * Declares the controls of an account-detail window as fields of a partial Windows Forms class,
 * together with a few record identifiers and a shared static form reference, and releases its
 * component container when the form is disposed. The controls include Infragistics tab controls
 * that split the area into pages, NicePanel containers with group boxes of labeled text and masked
 * text boxes, two UltraGrid grids, and a row of command buttons. Nothing in this code creates,
 * reads or writes the controls; Dispose is the only method, and it frees the component container
 * before handing off to the base Form.
 */
using System.ComponentModel;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;
using PureComponents.NicePanel;
using Infragistics.Win.UltraWinTabControl;

namespace TELTETOR
{
	public partial class frmAcctDetail : Form
	{
        /// <summary>
        /// Container for non-visual components owned by the form; Dispose releases it, and it stays
        /// null if nothing was ever added, which is why Dispose tests it first.
        /// </summary>
        private IContainer components;
        /// <summary>
        /// Declared with no access modifier, so it is private by default, as are the five long
        /// identifier fields further down.
        /// </summary>
        PureComponents.NicePanel.NicePanel pnTop;
        private Panel panel1;
        private Panel pnMiddle;
        private Panel pnBottom;
        /// <summary>
        /// Tab control whose shared-controls page and four page controls follow; in Infragistics,
        /// controls on a shared page appear on every tab, while controls on a page control belong
        /// to one tab.
        /// </summary>
        private UltraTabControl utcAccountInfo;
        private UltraTabSharedControlsPage ultraTabSharedControlsPage1;
        private UltraTabPageControl ultraTabPageControl1;
        private UltraTabPageControl ultraTabPageControl2;
        private UltraTabPageControl ultraTabPageControl3;
        private UltraTabPageControl ultraTabPageControl4;
        /// <summary>
        /// Internal fields can be read and set by any class in the same assembly, unlike the
        /// private ones, so renaming or removing one can break code outside this form.
        /// </summary>
        internal UltraTabControl utCustomer;
        private UltraTabSharedControlsPage ultraTabSharedControlsPage2;
        internal UltraTabSharedControlsPage ultraTabSharedControlsPage3;
        internal UltraTabPageControl UltraTabPageControl6;
        internal Panel Panel10;
        /// <summary>
        /// NicePanel containers nest ordinary Panels and GroupBoxes; the declared order here need
        /// not match the visual nesting, which is set when the controls are parented.
        /// </summary>
        internal NicePanel npCustomer;
        internal Panel Panel18;
        internal GroupBox GroupBox6;
        internal Label Label62;
        internal TextBox tblBuySpouseAge;
        internal Label Label63;
        internal Label Label59;
        internal Label Label60;
        internal TextBox tblBuySpouseDLState;
        internal Label Label61;
        internal TextBox tblBuySpouseDLNo;
        internal Label Label54;
        internal TextBox tblBuySpouseSSN;
        internal Label Label55;
        internal TextBox tblBuySpouseJrSr;
        internal Label Label56;
        internal TextBox tblBuySpouseMI;
        internal Label Label57;
        internal Label Label58;
        internal TextBox tblBuySpouseLast;
        internal TextBox tblBuySpouseFirst;
        internal GroupBox GroupBox5;
        /// <summary>
        /// MaskedTextBox limits typed input to a mask; whether its Text includes the mask's literal
        /// characters depends on its TextMaskFormat, so readers should not assume a raw digit
        /// string.
        /// </summary>
        internal MaskedTextBox tblBuyConOffice;
        internal MaskedTextBox tblBuyConPhone;
        internal Label Label21;
        internal Label Label53;
        internal Label Label25;
        internal Label Label26;
        internal Label Label52;
        internal TextBox tblBuyConDLState;
        internal Label Label47;
        internal TextBox tblBuyConAge;
        internal Label Label46;
        internal Label Label45;
        internal TextBox tblBuyConSSN;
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
        internal UltraTabPageControl UltraTabPageControl7;
        internal NicePanel npCoBuyer;
        internal Panel Panel20;
        internal GroupBox GroupBox8;
        /// <summary>
        /// Co-buyer contact fields use the same control types and layout as the buyer contact
        /// fields above, but with a txt prefix instead of tbl, so code that handles both must
        /// address each set by its own names.
        /// </summary>
        internal MaskedTextBox txtCoBuyOffice;
        internal MaskedTextBox txtCoBuyPhone;
        internal Label Label75;
        internal Label Label76;
        internal Label Label77;
        internal Label Label78;
        internal Label Label79;
        internal TextBox txtCoBuyDLState;
        internal Label Label85;
        internal TextBox txtCoBuyAge;
        internal Label Label86;
        internal Label Label87;
        internal TextBox txtCoBuySSN;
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
        internal PureComponents.NicePanel.NicePanel npVehicleInfo;
        internal Panel Panel24;
        internal GroupBox GroupBox9;
        internal Label Label126;
        internal Label Label130;
        internal Label Label131;
        internal TextBox txtVehDriveTrain;
        internal TextBox txtVehEngine;
        internal TextBox txtVehFueldType;
        internal Label Label132;
        internal Label Label133;
        internal Label Label134;
        internal Label Label135;
        internal TextBox txtVehTrans;
        internal TextBox txtVehCylinders;
        internal TextBox txtVehLicense;
        internal TextBox txtVehMileOut;
        internal Label Label127;
        internal Label Label128;
        internal Label Label129;
        internal TextBox txtVehTrimColor;
        internal TextBox txtVehExColor;
        internal TextBox txtVehBodyStyle;
        internal Label Label122;
        internal Label Label123;
        internal Label Label124;
        internal Label Label125;
        internal TextBox txtVehModel;
        internal TextBox txtVehMake;
        internal TextBox txtVehYear;
        internal TextBox txtVehVIN;
        internal Panel Panel23;
        private NicePanel npAcct;
        private Panel panel3;
        private Panel panel2;
        private NicePanel npPayments;
        private Panel panel4;
        private Panel panel5;
        private GroupBox groupBox1;
        internal TextBox txtVehicleYMM;
        internal Label label4;
        internal TextBox txtCoBuyerFullName;
        internal Label label3;
        internal TextBox txtBuyerFullName;
        internal Label label2;
        internal TextBox txtAccountNumber;
        internal Label Label1;
        internal TextBox txtBuyerEmailAddr;
        internal Label label5;
        internal TextBox txtBuyerWorkPh;
        internal Label label7;
        internal TextBox txtBuyerHomePh;
        internal Label label8;
        private GroupBox groupBox2;
        internal Label label13;
        internal Label label14;
        internal Label label15;
        internal Label label16;
        internal Label label12;
        internal Label label11;
        internal Label label10;
        internal Label label9;
        internal Label label17;
        internal TextBox txtPaymentFinalAmt;
        internal TextBox txtPaymentAmt;
        /// <summary>
        /// Button placed beside the status text box; any click handler is wired up elsewhere, not
        /// here.
        /// </summary>
        internal Button cmdAcctStatus;
        internal TextBox txtAcctStatus;
        internal TextBox txtNextDueDate;
        internal TextBox txtFinalDueDate;
        internal TextBox txtPreviousPmtDate;
        internal TextBox txtFirstDueDate;
        internal Label label19;
        private GroupBox groupBox3;
        internal TextBox txtAFAdjTotal;
        internal TextBox txtAFFinChargeTotals;
        internal Label label20;
        internal Label label24;
        internal TextBox txtAFLateFeesTotals;
        internal Label label32;
        internal Label label33;
        internal Label label34;
        internal Label label35;
        private GroupBox groupBox4;
        internal Label label27;
        internal TextBox txtASPayoffAsOf;
        internal TextBox txtASLoanPayoff;
        internal TextBox txtASIntDue;
        internal TextBox txtASPickup;
        internal TextBox txtASUnpaidAdj;
        internal Label label48;
        internal Label label49;
        internal Label label50;
        internal Label label37;
        internal Label label36;
        internal TextBox txtAFAdjRemainder;
        internal TextBox txtAFFinChargeRemainder;
        internal TextBox txtAFLateFeesRemainder;
        internal TextBox txtAFAdjPaidtoDate;
        internal TextBox txtAFFinChargePaidToDate;
        internal TextBox txtAFLateFessPaidtoDate;
        internal TextBox txtAFLoanRemainder;
        internal TextBox txtAFLoanPaidtoDate;
        internal Label label28;
        internal TextBox txtASUnpaidPrincipal;
        internal Label label30;
        internal TextBox txtAFRemainderGrand;
        internal TextBox txtAFPaidtoDateGrand;
        internal Label label31;
        internal TextBox txtAFTotalsGrand;
        internal Label label41;
        internal TextBox txtAmtPastDue;
        /// <summary>
        /// Second tab control, holding the payment-history page and another page; each grid below
        /// sits on one of these pages.
        /// </summary>
        private UltraTabControl utcPayHistory;
        private UltraTabSharedControlsPage ultraTabSharedControlsPage4;
        private UltraTabPageControl utcPaymentHistory;
        private UltraTabPageControl ultraTabPageControl8;
        internal Button cmdPrintAmort;
        /// <summary>
        /// UltraGrid whose rows and columns come from whatever data source is bound at run time;
        /// these declarations fix no schema.
        /// </summary>
        private UltraGrid ugAmortSchedule;
        internal Label label51;
        internal TextBox txtCalcMethod;
        private UltraGrid ugAllPayments;
        internal Button cmdAddPayment;
        internal Button cmdVoidPayment;
        internal Button cmdPrintCouponBook;
        internal Button cmdPrintLedger;
        internal Button cmdMarkNSF;
        internal Button cmdPrintHistory;
        internal Button cmdAddAdjustment2;
        internal Button cmdAddPayment2;
        internal Button cmdCancel;
        internal Button cmdCustomerDetails1;
        internal Button button2;
        internal Button cmdCustomerDetails2;
        internal Button cmdInvDetails;
        internal Button cmdFees1;
        internal Button cmdDeffered2;
        internal Button cmdFees2;
        internal Button cmdDeferred1;
        internal TextBox txtAFLoanTotal;
        /// <summary>
        /// Identifier fields start at 0 because they are instance fields of a value type; a 0 here
        /// means the value was never assigned, not that a record with key 0 was loaded.
        /// </summary>
        long lBuyerID;
        long lCoBuyerID;
        long lVehID;
        long lAcctID;
        long lAcctStatusID;

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			// disposing is true only on an explicit Dispose call; when false the call comes from
			// the finalizer, and other managed objects may already be finalized, so they are left
			// alone.
			if( disposing )
			{
			    // Guards against the form being disposed when no components were ever created,
			    // which would otherwise throw a NullReferenceException.
			    if (components != null) 
			    {
			        components.Dispose();
			    }
			}
			// Runs whether or not disposing is true, so the base Form always gets to release its
			// window handle and child controls; skipping it would leak those resources.
			base.Dispose( disposing );
		}
        /// <summary>
        /// These text boxes are declared after Dispose but are ordinary instance fields like the
        /// ones above; field order in a C# class does not affect behavior.
        /// </summary>
        internal TextBox udLoanDate;
        internal TextBox ucLoanTerm;
        internal TextBox ucLoanFrequincy;
        internal TextBox txtApr;
        /// <summary>
        /// Text boxes for the pickup totals, remainder and paid-to-date, declared here alongside
        /// the other total, remainder and paid-to-date boxes in the upper field list.
        /// </summary>
        internal TextBox txtAFPickupTotal;
        internal TextBox txtAFPickupRemainder;
        internal TextBox txtAFPickPaidtoDate;
        /// <summary>
        /// Date-like values on this form are held in plain TextBox controls, so any date parsing or
        /// formatting has to be done by whatever code fills or reads them.
        /// </summary>
        internal TextBox tblBuyConDLExp;
        internal TextBox tblBuyCurSince;
        internal TextBox tblBuyConBDay;
        internal TextBox tblBuySpouseDLExp;
        internal TextBox tblBuySpouseBDay;
        internal TextBox txtCoBuyBDay;
        internal TextBox txtCoBuyDLExp;
        internal TextBox txtCoBuyCurSince;

        /// <summary>
        /// Static, so one reference is shared by every instance of the form and lasts for the
        /// lifetime of the application domain; it starts as null, and Dispose does not clear it, so
        /// a disposed form can still be reached through it.
        /// </summary>
        static frmAcctDetail m_Childform;

    }
}
