using System;

namespace TELTETOR
{
	public partial class frmAcctDetail : System.Windows.Forms.Form
	{

		private void InitializeComponent()
		{
			PureComponents.NicePanel.ContainerStyle argHeaderStyle = new PureComponents.NicePanel.ContainerStyle();
			argHeaderStyle.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
			argHeaderStyle.BaseColor = System.Drawing.Color.Transparent;
			argHeaderStyle.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150);
			argHeaderStyle.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid;
			argHeaderStyle.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left;
			argHeaderStyle.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252);
			argHeaderStyle.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient;
			argHeaderStyle.FlashItemBackColor = System.Drawing.Color.Red;
			argHeaderStyle.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128);
			argHeaderStyle.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			argHeaderStyle.ForeColor = System.Drawing.Color.Black;
			argHeaderStyle.Shape = PureComponents.NicePanel.Shape.Rectangle;
			PureComponents.NicePanel.PanelHeaderStyle argHeaderStyle1 = new PureComponents.NicePanel.PanelHeaderStyle();
			argHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(9, 42, 127);
			argHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227);
			argHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215);
			argHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.CenterHorizontalTriangle;
			argHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1);
			argHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159);
			argHeaderStyle1.FlashForeColor = System.Drawing.Color.White;
			argHeaderStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
			argHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237);
			argHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small;
			PureComponents.NicePanel.PanelHeaderStyle argHeaderStyle2 = new PureComponents.NicePanel.PanelHeaderStyle();
			argHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(255, 128, 0);
			argHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227);
			argHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(192, 64, 0);
			argHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient;
			argHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1);
			argHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159);
			argHeaderStyle2.FlashForeColor = System.Drawing.Color.White;
			argHeaderStyle2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold);
			argHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251);
			argHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large;
			PureComponents.NicePanel.PanelStyle argStyle = new PureComponents.NicePanel.PanelStyle();
			argStyle.ContainerStyle = argHeaderStyle;
			argStyle.FooterStyle = argHeaderStyle1;
			argStyle.HeaderStyle = argHeaderStyle2;
			this.UltraTabPageControl6 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
			this.Panel10 = new System.Windows.Forms.Panel();
			this.npCustomer = new PureComponents.NicePanel.NicePanel();
			this.Panel18 = new System.Windows.Forms.Panel();
			this.GroupBox6 = new System.Windows.Forms.GroupBox();
			this.tblBuySpouseDLExp = new System.Windows.Forms.TextBox();
			this.tblBuySpouseBDay = new System.Windows.Forms.TextBox();
			this.Label62 = new System.Windows.Forms.Label();
			this.tblBuySpouseAge = new System.Windows.Forms.TextBox();
			this.Label63 = new System.Windows.Forms.Label();
			this.Label59 = new System.Windows.Forms.Label();
			this.Label60 = new System.Windows.Forms.Label();
			this.tblBuySpouseDLState = new System.Windows.Forms.TextBox();
			this.Label61 = new System.Windows.Forms.Label();
			this.tblBuySpouseDLNo = new System.Windows.Forms.TextBox();
			this.Label54 = new System.Windows.Forms.Label();
			this.tblBuySpouseSSN = new System.Windows.Forms.TextBox();
			this.Label55 = new System.Windows.Forms.Label();
			this.tblBuySpouseJrSr = new System.Windows.Forms.TextBox();
			this.Label56 = new System.Windows.Forms.Label();
			this.tblBuySpouseMI = new System.Windows.Forms.TextBox();
			this.Label57 = new System.Windows.Forms.Label();
			this.Label58 = new System.Windows.Forms.Label();
			this.tblBuySpouseLast = new System.Windows.Forms.TextBox();
			this.tblBuySpouseFirst = new System.Windows.Forms.TextBox();
			this.GroupBox5 = new System.Windows.Forms.GroupBox();
			this.tblBuyConDLExp = new System.Windows.Forms.TextBox();
			this.tblBuyCurSince = new System.Windows.Forms.TextBox();
			this.tblBuyConBDay = new System.Windows.Forms.TextBox();
			this.cmdCustomerDetails1 = new System.Windows.Forms.Button();
			this.tblBuyConOffice = new System.Windows.Forms.MaskedTextBox();
			this.tblBuyConPhone = new System.Windows.Forms.MaskedTextBox();
			this.Label21 = new System.Windows.Forms.Label();
			this.Label53 = new System.Windows.Forms.Label();
			this.Label25 = new System.Windows.Forms.Label();
			this.Label26 = new System.Windows.Forms.Label();
			this.Label52 = new System.Windows.Forms.Label();
			this.tblBuyConDLState = new System.Windows.Forms.TextBox();
			this.Label47 = new System.Windows.Forms.Label();
			this.tblBuyConAge = new System.Windows.Forms.TextBox();
			this.Label46 = new System.Windows.Forms.Label();
			this.Label45 = new System.Windows.Forms.Label();
			this.tblBuyConSSN = new System.Windows.Forms.TextBox();
			this.Label44 = new System.Windows.Forms.Label();
			this.tblBuyConJrSr = new System.Windows.Forms.TextBox();
			this.Label18 = new System.Windows.Forms.Label();
			this.tblBuyConMI = new System.Windows.Forms.TextBox();
			this.Label6 = new System.Windows.Forms.Label();
			this.Label22 = new System.Windows.Forms.Label();
			this.Label23 = new System.Windows.Forms.Label();
			this.Label29 = new System.Windows.Forms.Label();
			this.Label38 = new System.Windows.Forms.Label();
			this.Label39 = new System.Windows.Forms.Label();
			this.Label40 = new System.Windows.Forms.Label();
			this.Label42 = new System.Windows.Forms.Label();
			this.Label43 = new System.Windows.Forms.Label();
			this.tblBuyConDLNo = new System.Windows.Forms.TextBox();
			this.tblBuyConEmail = new System.Windows.Forms.TextBox();
			this.tblBuyCurPostal = new System.Windows.Forms.TextBox();
			this.tblBuyCurState = new System.Windows.Forms.TextBox();
			this.tblBuyCurCity = new System.Windows.Forms.TextBox();
			this.tblBuyCurAddr2 = new System.Windows.Forms.TextBox();
			this.tblBuyCurAddr1 = new System.Windows.Forms.TextBox();
			this.tblBuyConLast = new System.Windows.Forms.TextBox();
			this.tblBuyConFirst = new System.Windows.Forms.TextBox();
			this.Panel17 = new System.Windows.Forms.Panel();
			this.Panel9 = new System.Windows.Forms.Panel();
			this.UltraTabPageControl7 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
			this.npCoBuyer = new PureComponents.NicePanel.NicePanel();
			this.Panel20 = new System.Windows.Forms.Panel();
			this.GroupBox8 = new System.Windows.Forms.GroupBox();
			this.txtCoBuyCurSince = new System.Windows.Forms.TextBox();
			this.txtCoBuyBDay = new System.Windows.Forms.TextBox();
			this.txtCoBuyDLExp = new System.Windows.Forms.TextBox();
			this.cmdCustomerDetails2 = new System.Windows.Forms.Button();
			this.txtCoBuyOffice = new System.Windows.Forms.MaskedTextBox();
			this.txtCoBuyPhone = new System.Windows.Forms.MaskedTextBox();
			this.Label75 = new System.Windows.Forms.Label();
			this.Label76 = new System.Windows.Forms.Label();
			this.Label77 = new System.Windows.Forms.Label();
			this.Label78 = new System.Windows.Forms.Label();
			this.Label79 = new System.Windows.Forms.Label();
			this.txtCoBuyDLState = new System.Windows.Forms.TextBox();
			this.Label85 = new System.Windows.Forms.Label();
			this.txtCoBuyAge = new System.Windows.Forms.TextBox();
			this.Label86 = new System.Windows.Forms.Label();
			this.Label87 = new System.Windows.Forms.Label();
			this.txtCoBuySSN = new System.Windows.Forms.TextBox();
			this.Label88 = new System.Windows.Forms.Label();
			this.txtCoBuyJrSr = new System.Windows.Forms.TextBox();
			this.Label89 = new System.Windows.Forms.Label();
			this.txtCoBuyMI = new System.Windows.Forms.TextBox();
			this.Label90 = new System.Windows.Forms.Label();
			this.Label91 = new System.Windows.Forms.Label();
			this.Label92 = new System.Windows.Forms.Label();
			this.Label93 = new System.Windows.Forms.Label();
			this.Label94 = new System.Windows.Forms.Label();
			this.Label95 = new System.Windows.Forms.Label();
			this.Label96 = new System.Windows.Forms.Label();
			this.Label97 = new System.Windows.Forms.Label();
			this.Label98 = new System.Windows.Forms.Label();
			this.txtCoBuyDLNo = new System.Windows.Forms.TextBox();
			this.txtCoBuyEmail = new System.Windows.Forms.TextBox();
			this.txtCoBuyCurPostal = new System.Windows.Forms.TextBox();
			this.txtCoBuyCurState = new System.Windows.Forms.TextBox();
			this.txtCoBuyCurCity = new System.Windows.Forms.TextBox();
			this.txtCoBuyCurAddr2 = new System.Windows.Forms.TextBox();
			this.txtCoBuyCurAddr1 = new System.Windows.Forms.TextBox();
			this.txtCoBuyLast = new System.Windows.Forms.TextBox();
			this.txtCoBuyFirst = new System.Windows.Forms.TextBox();
			this.Panel19 = new System.Windows.Forms.Panel();
			this.utcPaymentHistory = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
			this.cmdDeferred1 = new System.Windows.Forms.Button();
			this.cmdFees1 = new System.Windows.Forms.Button();
			this.button2 = new System.Windows.Forms.Button();
			this.cmdPrintCouponBook = new System.Windows.Forms.Button();
			this.cmdPrintLedger = new System.Windows.Forms.Button();
			this.cmdMarkNSF = new System.Windows.Forms.Button();
			this.cmdVoidPayment = new System.Windows.Forms.Button();
			this.cmdAddPayment = new System.Windows.Forms.Button();
			this.ugAllPayments = new Infragistics.Win.UltraWinGrid.UltraGrid();
			this.ultraTabPageControl8 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
			this.cmdPrintAmort = new System.Windows.Forms.Button();
			this.ugAmortSchedule = new Infragistics.Win.UltraWinGrid.UltraGrid();
			this.ultraTabPageControl1 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
			this.npAcct = new PureComponents.NicePanel.NicePanel();
			this.panel3 = new System.Windows.Forms.Panel();
			this.groupBox4 = new System.Windows.Forms.GroupBox();
			this.label51 = new System.Windows.Forms.Label();
			this.txtCalcMethod = new System.Windows.Forms.TextBox();
			this.label28 = new System.Windows.Forms.Label();
			this.txtASUnpaidPrincipal = new System.Windows.Forms.TextBox();
			this.label30 = new System.Windows.Forms.Label();
			this.label27 = new System.Windows.Forms.Label();
			this.txtASPayoffAsOf = new System.Windows.Forms.TextBox();
			this.txtASLoanPayoff = new System.Windows.Forms.TextBox();
			this.txtASIntDue = new System.Windows.Forms.TextBox();
			this.txtASPickup = new System.Windows.Forms.TextBox();
			this.txtASUnpaidAdj = new System.Windows.Forms.TextBox();
			this.label48 = new System.Windows.Forms.Label();
			this.label49 = new System.Windows.Forms.Label();
			this.label50 = new System.Windows.Forms.Label();
			this.groupBox3 = new System.Windows.Forms.GroupBox();
			this.txtAFLoanTotal = new System.Windows.Forms.TextBox();
			this.txtAFRemainderGrand = new System.Windows.Forms.TextBox();
			this.txtAFPaidtoDateGrand = new System.Windows.Forms.TextBox();
			this.label31 = new System.Windows.Forms.Label();
			this.txtAFTotalsGrand = new System.Windows.Forms.TextBox();
			this.label37 = new System.Windows.Forms.Label();
			this.label36 = new System.Windows.Forms.Label();
			this.txtAFAdjRemainder = new System.Windows.Forms.TextBox();
			this.txtAFFinChargeRemainder = new System.Windows.Forms.TextBox();
			this.txtAFPickupRemainder = new System.Windows.Forms.TextBox();
			this.txtAFLateFeesRemainder = new System.Windows.Forms.TextBox();
			this.txtAFAdjPaidtoDate = new System.Windows.Forms.TextBox();
			this.txtAFFinChargePaidToDate = new System.Windows.Forms.TextBox();
			this.txtAFPickPaidtoDate = new System.Windows.Forms.TextBox();
			this.txtAFLateFessPaidtoDate = new System.Windows.Forms.TextBox();
			this.txtAFLoanRemainder = new System.Windows.Forms.TextBox();
			this.txtAFLoanPaidtoDate = new System.Windows.Forms.TextBox();
			this.txtAFAdjTotal = new System.Windows.Forms.TextBox();
			this.txtAFFinChargeTotals = new System.Windows.Forms.TextBox();
			this.label20 = new System.Windows.Forms.Label();
			this.label24 = new System.Windows.Forms.Label();
			this.txtAFPickupTotal = new System.Windows.Forms.TextBox();
			this.txtAFLateFeesTotals = new System.Windows.Forms.TextBox();
			this.label32 = new System.Windows.Forms.Label();
			this.label33 = new System.Windows.Forms.Label();
			this.label34 = new System.Windows.Forms.Label();
			this.label35 = new System.Windows.Forms.Label();
			this.groupBox2 = new System.Windows.Forms.GroupBox();
			this.udLoanDate = new System.Windows.Forms.TextBox();
			this.ucLoanTerm = new System.Windows.Forms.TextBox();
			this.ucLoanFrequincy = new System.Windows.Forms.TextBox();
			this.txtApr = new System.Windows.Forms.TextBox();
			this.label41 = new System.Windows.Forms.Label();
			this.txtAmtPastDue = new System.Windows.Forms.TextBox();
			this.label19 = new System.Windows.Forms.Label();
			this.label17 = new System.Windows.Forms.Label();
			this.txtPaymentFinalAmt = new System.Windows.Forms.TextBox();
			this.txtPaymentAmt = new System.Windows.Forms.TextBox();
			this.cmdAcctStatus = new System.Windows.Forms.Button();
			this.txtAcctStatus = new System.Windows.Forms.TextBox();
			this.txtNextDueDate = new System.Windows.Forms.TextBox();
			this.txtFinalDueDate = new System.Windows.Forms.TextBox();
			this.txtPreviousPmtDate = new System.Windows.Forms.TextBox();
			this.txtFirstDueDate = new System.Windows.Forms.TextBox();
			this.label13 = new System.Windows.Forms.Label();
			this.label14 = new System.Windows.Forms.Label();
			this.label15 = new System.Windows.Forms.Label();
			this.label16 = new System.Windows.Forms.Label();
			this.label12 = new System.Windows.Forms.Label();
			this.label11 = new System.Windows.Forms.Label();
			this.label10 = new System.Windows.Forms.Label();
			this.label9 = new System.Windows.Forms.Label();
			this.groupBox1 = new System.Windows.Forms.GroupBox();
			this.txtBuyerEmailAddr = new System.Windows.Forms.TextBox();
			this.label5 = new System.Windows.Forms.Label();
			this.txtBuyerWorkPh = new System.Windows.Forms.TextBox();
			this.label7 = new System.Windows.Forms.Label();
			this.txtBuyerHomePh = new System.Windows.Forms.TextBox();
			this.label8 = new System.Windows.Forms.Label();
			this.txtVehicleYMM = new System.Windows.Forms.TextBox();
			this.label4 = new System.Windows.Forms.Label();
			this.txtCoBuyerFullName = new System.Windows.Forms.TextBox();
			this.label3 = new System.Windows.Forms.Label();
			this.txtBuyerFullName = new System.Windows.Forms.TextBox();
			this.label2 = new System.Windows.Forms.Label();
			this.txtAccountNumber = new System.Windows.Forms.TextBox();
			this.Label1 = new System.Windows.Forms.Label();
			this.panel2 = new System.Windows.Forms.Panel();
			this.ultraTabPageControl2 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
			this.utCustomer = new Infragistics.Win.UltraWinTabControl.UltraTabControl();
			this.ultraTabSharedControlsPage2 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
			this.ultraTabSharedControlsPage3 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
			this.ultraTabPageControl3 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
			this.npVehicleInfo = new PureComponents.NicePanel.NicePanel();
			this.Panel24 = new System.Windows.Forms.Panel();
			this.GroupBox9 = new System.Windows.Forms.GroupBox();
			this.cmdInvDetails = new System.Windows.Forms.Button();
			this.Label126 = new System.Windows.Forms.Label();
			this.Label130 = new System.Windows.Forms.Label();
			this.Label131 = new System.Windows.Forms.Label();
			this.txtVehDriveTrain = new System.Windows.Forms.TextBox();
			this.txtVehEngine = new System.Windows.Forms.TextBox();
			this.txtVehFueldType = new System.Windows.Forms.TextBox();
			this.Label132 = new System.Windows.Forms.Label();
			this.Label133 = new System.Windows.Forms.Label();
			this.Label134 = new System.Windows.Forms.Label();
			this.Label135 = new System.Windows.Forms.Label();
			this.txtVehTrans = new System.Windows.Forms.TextBox();
			this.txtVehCylinders = new System.Windows.Forms.TextBox();
			this.txtVehLicense = new System.Windows.Forms.TextBox();
			this.txtVehMileOut = new System.Windows.Forms.TextBox();
			this.Label127 = new System.Windows.Forms.Label();
			this.Label128 = new System.Windows.Forms.Label();
			this.Label129 = new System.Windows.Forms.Label();
			this.txtVehTrimColor = new System.Windows.Forms.TextBox();
			this.txtVehExColor = new System.Windows.Forms.TextBox();
			this.txtVehBodyStyle = new System.Windows.Forms.TextBox();
			this.Label122 = new System.Windows.Forms.Label();
			this.Label123 = new System.Windows.Forms.Label();
			this.Label124 = new System.Windows.Forms.Label();
			this.Label125 = new System.Windows.Forms.Label();
			this.txtVehModel = new System.Windows.Forms.TextBox();
			this.txtVehMake = new System.Windows.Forms.TextBox();
			this.txtVehYear = new System.Windows.Forms.TextBox();
			this.txtVehVIN = new System.Windows.Forms.TextBox();
			this.Panel23 = new System.Windows.Forms.Panel();
			this.ultraTabPageControl4 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
			this.npPayments = new PureComponents.NicePanel.NicePanel();
			this.panel4 = new System.Windows.Forms.Panel();
			this.utcPayHistory = new Infragistics.Win.UltraWinTabControl.UltraTabControl();
			this.ultraTabSharedControlsPage4 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
			this.panel5 = new System.Windows.Forms.Panel();
			this.pnTop = new PureComponents.NicePanel.NicePanel();
			this.pnMiddle = new System.Windows.Forms.Panel();
			this.utcAccountInfo = new Infragistics.Win.UltraWinTabControl.UltraTabControl();
			this.ultraTabSharedControlsPage1 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
			this.pnBottom = new System.Windows.Forms.Panel();
			this.cmdDeffered2 = new System.Windows.Forms.Button();
			this.cmdFees2 = new System.Windows.Forms.Button();
			this.cmdAddAdjustment2 = new System.Windows.Forms.Button();
			this.cmdAddPayment2 = new System.Windows.Forms.Button();
			this.cmdCancel = new System.Windows.Forms.Button();
			this.cmdPrintHistory = new System.Windows.Forms.Button();
			this.panel1 = new System.Windows.Forms.Panel();
			this.UltraTabPageControl6.SuspendLayout();
			this.Panel10.SuspendLayout();
			this.npCustomer.SuspendLayout();
			this.Panel18.SuspendLayout();
			this.GroupBox6.SuspendLayout();
			this.GroupBox5.SuspendLayout();
			this.UltraTabPageControl7.SuspendLayout();
			this.npCoBuyer.SuspendLayout();
			this.Panel20.SuspendLayout();
			this.GroupBox8.SuspendLayout();
			this.utcPaymentHistory.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.ugAllPayments).BeginInit();
			this.ultraTabPageControl8.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.ugAmortSchedule).BeginInit();
			this.ultraTabPageControl1.SuspendLayout();
			this.npAcct.SuspendLayout();
			this.panel3.SuspendLayout();
			this.groupBox4.SuspendLayout();
			this.groupBox3.SuspendLayout();
			this.groupBox2.SuspendLayout();
			this.groupBox1.SuspendLayout();
			this.ultraTabPageControl2.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.utCustomer).BeginInit();
			this.utCustomer.SuspendLayout();
			this.ultraTabPageControl3.SuspendLayout();
			this.npVehicleInfo.SuspendLayout();
			this.Panel24.SuspendLayout();
			this.GroupBox9.SuspendLayout();
			this.ultraTabPageControl4.SuspendLayout();
			this.npPayments.SuspendLayout();
			this.panel4.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.utcPayHistory).BeginInit();
			this.utcPayHistory.SuspendLayout();
			this.pnTop.SuspendLayout();
			this.pnMiddle.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.utcAccountInfo).BeginInit();
			this.utcAccountInfo.SuspendLayout();
			this.pnBottom.SuspendLayout();
			this.SuspendLayout();
			//
			//UltraTabPageControl6
			//
			this.UltraTabPageControl6.Controls.Add(this.Panel10);
			this.UltraTabPageControl6.Controls.Add(this.Panel9);
			this.UltraTabPageControl6.Location = new System.Drawing.Point(1, 24);
			this.UltraTabPageControl6.Name = "UltraTabPageControl6";
			this.UltraTabPageControl6.Size = new System.Drawing.Size(817, 545);
			//
			//Panel10
			//
			this.Panel10.Controls.Add(this.npCustomer);
			this.Panel10.Dock = System.Windows.Forms.DockStyle.Fill;
			this.Panel10.Location = new System.Drawing.Point(0, 0);
			this.Panel10.Name = "Panel10";
			this.Panel10.Size = new System.Drawing.Size(817, 545);
			this.Panel10.TabIndex = 1;
			//
			//npCustomer
			//
			this.npCustomer.BackColor = System.Drawing.Color.Transparent;
			this.npCustomer.CollapseButton = false;
			this.npCustomer.ContainerImage.Alignment = System.Drawing.ContentAlignment.BottomRight;
			this.npCustomer.ContainerImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
			this.npCustomer.ContainerImage.Image = null;
			this.npCustomer.ContainerImage.Size = PureComponents.NicePanel.ContainerImageSize.Normal;
			this.npCustomer.ContainerImage.Transparency = 50;
			this.npCustomer.ContextMenuButton = false;
			this.npCustomer.Controls.Add(this.Panel18);
			this.npCustomer.Controls.Add(this.Panel17);
			this.npCustomer.Dock = System.Windows.Forms.DockStyle.Fill;
			this.npCustomer.FooterImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
			this.npCustomer.FooterImage.Image = null;
			this.npCustomer.FooterText = "PureComponents NicePanel for .NET WinForms V1.0.";
			this.npCustomer.FooterVisible = false;
			this.npCustomer.ForeColor = System.Drawing.Color.Black;
			this.npCustomer.HeaderImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
			this.npCustomer.HeaderImage.Image = null;
			this.npCustomer.HeaderText = "Buyer and Souse Information";
			this.npCustomer.IsExpanded = true;
			this.npCustomer.Location = new System.Drawing.Point(0, 0);
			this.npCustomer.Name = "npCustomer";
			this.npCustomer.OriginalFooterVisible = false;
			this.npCustomer.OriginalHeight = 0;
			this.npCustomer.Resizable = false;
			this.npCustomer.Size = new System.Drawing.Size(817, 545);
			this.npCustomer.Style = argStyle;
			this.npCustomer.TabIndex = 4;
			//
			//Panel18
			//
			this.Panel18.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
			this.Panel18.Controls.Add(this.GroupBox6);
			this.Panel18.Controls.Add(this.GroupBox5);
			this.Panel18.Dock = System.Windows.Forms.DockStyle.Fill;
			this.Panel18.Location = new System.Drawing.Point(0, 32);
			this.Panel18.Name = "Panel18";
			this.Panel18.Size = new System.Drawing.Size(817, 513);
			this.Panel18.TabIndex = 1;
			//
			//GroupBox6
			//
			this.GroupBox6.Anchor = (System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles)System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left) | System.Windows.Forms.AnchorStyles.Right);
			this.GroupBox6.Controls.Add(this.tblBuySpouseDLExp);
			this.GroupBox6.Controls.Add(this.tblBuySpouseBDay);
			this.GroupBox6.Controls.Add(this.Label62);
			this.GroupBox6.Controls.Add(this.tblBuySpouseAge);
			this.GroupBox6.Controls.Add(this.Label63);
			this.GroupBox6.Controls.Add(this.Label59);
			this.GroupBox6.Controls.Add(this.Label60);
			this.GroupBox6.Controls.Add(this.tblBuySpouseDLState);
			this.GroupBox6.Controls.Add(this.Label61);
			this.GroupBox6.Controls.Add(this.tblBuySpouseDLNo);
			this.GroupBox6.Controls.Add(this.Label54);
			this.GroupBox6.Controls.Add(this.tblBuySpouseSSN);
			this.GroupBox6.Controls.Add(this.Label55);
			this.GroupBox6.Controls.Add(this.tblBuySpouseJrSr);
			this.GroupBox6.Controls.Add(this.Label56);
			this.GroupBox6.Controls.Add(this.tblBuySpouseMI);
			this.GroupBox6.Controls.Add(this.Label57);
			this.GroupBox6.Controls.Add(this.Label58);
			this.GroupBox6.Controls.Add(this.tblBuySpouseLast);
			this.GroupBox6.Controls.Add(this.tblBuySpouseFirst);
			this.GroupBox6.Location = new System.Drawing.Point(5, 385);
			this.GroupBox6.Name = "GroupBox6";
			this.GroupBox6.Size = new System.Drawing.Size(809, 120);
			this.GroupBox6.TabIndex = 36;
			this.GroupBox6.TabStop = false;
			this.GroupBox6.Text = "Spouse Information";
			//
			//tblBuySpouseDLExp
			//
			this.tblBuySpouseDLExp.BackColor = System.Drawing.Color.Blue;
			this.tblBuySpouseDLExp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseDLExp.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.tblBuySpouseDLExp.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuySpouseDLExp.ForeColor = System.Drawing.Color.White;
			this.tblBuySpouseDLExp.Location = new System.Drawing.Point(198, 88);
			this.tblBuySpouseDLExp.Name = "tblBuySpouseDLExp";
			this.tblBuySpouseDLExp.ReadOnly = true;
			this.tblBuySpouseDLExp.Size = new System.Drawing.Size(99, 23);
			this.tblBuySpouseDLExp.TabIndex = 104;
			this.tblBuySpouseDLExp.TabStop = false;
			this.tblBuySpouseDLExp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.tblBuySpouseDLExp.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//tblBuySpouseBDay
			//
			this.tblBuySpouseBDay.BackColor = System.Drawing.Color.Blue;
			this.tblBuySpouseBDay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseBDay.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.tblBuySpouseBDay.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuySpouseBDay.ForeColor = System.Drawing.Color.White;
			this.tblBuySpouseBDay.Location = new System.Drawing.Point(582, 40);
			this.tblBuySpouseBDay.Name = "tblBuySpouseBDay";
			this.tblBuySpouseBDay.ReadOnly = true;
			this.tblBuySpouseBDay.Size = new System.Drawing.Size(99, 23);
			this.tblBuySpouseBDay.TabIndex = 103;
			this.tblBuySpouseBDay.TabStop = false;
			this.tblBuySpouseBDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.tblBuySpouseBDay.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//Label62
			//
			this.Label62.BackColor = System.Drawing.Color.Transparent;
			this.Label62.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label62.ForeColor = System.Drawing.Color.Black;
			this.Label62.Location = new System.Drawing.Point(688, 24);
			this.Label62.Name = "Label62";
			this.Label62.Size = new System.Drawing.Size(40, 16);
			this.Label62.TabIndex = 102;
			this.Label62.Text = "Age";
			//
			//tblBuySpouseAge
			//
			this.tblBuySpouseAge.BackColor = System.Drawing.Color.Blue;
			this.tblBuySpouseAge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseAge.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuySpouseAge.ForeColor = System.Drawing.Color.White;
			this.tblBuySpouseAge.Location = new System.Drawing.Point(688, 40);
			this.tblBuySpouseAge.Name = "tblBuySpouseAge";
			this.tblBuySpouseAge.Size = new System.Drawing.Size(40, 23);
			this.tblBuySpouseAge.TabIndex = 6;
			this.tblBuySpouseAge.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//Label63
			//
			this.Label63.BackColor = System.Drawing.Color.Transparent;
			this.Label63.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label63.ForeColor = System.Drawing.Color.Black;
			this.Label63.Location = new System.Drawing.Point(584, 24);
			this.Label63.Name = "Label63";
			this.Label63.Size = new System.Drawing.Size(96, 16);
			this.Label63.TabIndex = 100;
			this.Label63.Text = "Birth Date";
			//
			//Label59
			//
			this.Label59.BackColor = System.Drawing.Color.Transparent;
			this.Label59.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label59.ForeColor = System.Drawing.Color.Black;
			this.Label59.Location = new System.Drawing.Point(200, 72);
			this.Label59.Name = "Label59";
			this.Label59.Size = new System.Drawing.Size(96, 16);
			this.Label59.TabIndex = 96;
			this.Label59.Text = "Exp Date";
			//
			//Label60
			//
			this.Label60.BackColor = System.Drawing.Color.Transparent;
			this.Label60.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label60.ForeColor = System.Drawing.Color.Black;
			this.Label60.Location = new System.Drawing.Point(136, 72);
			this.Label60.Name = "Label60";
			this.Label60.Size = new System.Drawing.Size(40, 16);
			this.Label60.TabIndex = 94;
			this.Label60.Text = "State";
			//
			//tblBuySpouseDLState
			//
			this.tblBuySpouseDLState.BackColor = System.Drawing.Color.Blue;
			this.tblBuySpouseDLState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseDLState.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuySpouseDLState.ForeColor = System.Drawing.Color.White;
			this.tblBuySpouseDLState.Location = new System.Drawing.Point(136, 88);
			this.tblBuySpouseDLState.Name = "tblBuySpouseDLState";
			this.tblBuySpouseDLState.Size = new System.Drawing.Size(56, 23);
			this.tblBuySpouseDLState.TabIndex = 8;
			this.tblBuySpouseDLState.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//Label61
			//
			this.Label61.BackColor = System.Drawing.Color.Transparent;
			this.Label61.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label61.ForeColor = System.Drawing.Color.Black;
			this.Label61.Location = new System.Drawing.Point(8, 72);
			this.Label61.Name = "Label61";
			this.Label61.Size = new System.Drawing.Size(96, 16);
			this.Label61.TabIndex = 92;
			this.Label61.Text = "Drivers License";
			//
			//tblBuySpouseDLNo
			//
			this.tblBuySpouseDLNo.BackColor = System.Drawing.Color.Blue;
			this.tblBuySpouseDLNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseDLNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuySpouseDLNo.ForeColor = System.Drawing.Color.White;
			this.tblBuySpouseDLNo.Location = new System.Drawing.Point(8, 88);
			this.tblBuySpouseDLNo.Name = "tblBuySpouseDLNo";
			this.tblBuySpouseDLNo.Size = new System.Drawing.Size(120, 23);
			this.tblBuySpouseDLNo.TabIndex = 7;
			this.tblBuySpouseDLNo.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//Label54
			//
			this.Label54.BackColor = System.Drawing.Color.Transparent;
			this.Label54.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label54.ForeColor = System.Drawing.Color.Black;
			this.Label54.Location = new System.Drawing.Point(424, 24);
			this.Label54.Name = "Label54";
			this.Label54.Size = new System.Drawing.Size(136, 16);
			this.Label54.TabIndex = 79;
			this.Label54.Text = "Social Security #";
			//
			//tblBuySpouseSSN
			//
			this.tblBuySpouseSSN.BackColor = System.Drawing.Color.Blue;
			this.tblBuySpouseSSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseSSN.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuySpouseSSN.ForeColor = System.Drawing.Color.White;
			this.tblBuySpouseSSN.Location = new System.Drawing.Point(424, 40);
			this.tblBuySpouseSSN.Name = "tblBuySpouseSSN";
			this.tblBuySpouseSSN.Size = new System.Drawing.Size(152, 23);
			this.tblBuySpouseSSN.TabIndex = 4;
			this.tblBuySpouseSSN.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//Label55
			//
			this.Label55.BackColor = System.Drawing.Color.Transparent;
			this.Label55.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label55.ForeColor = System.Drawing.Color.Black;
			this.Label55.Location = new System.Drawing.Point(376, 24);
			this.Label55.Name = "Label55";
			this.Label55.Size = new System.Drawing.Size(40, 16);
			this.Label55.TabIndex = 77;
			this.Label55.Text = "Jr/Sr";
			//
			//tblBuySpouseJrSr
			//
			this.tblBuySpouseJrSr.BackColor = System.Drawing.Color.Blue;
			this.tblBuySpouseJrSr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseJrSr.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuySpouseJrSr.ForeColor = System.Drawing.Color.White;
			this.tblBuySpouseJrSr.Location = new System.Drawing.Point(376, 40);
			this.tblBuySpouseJrSr.Name = "tblBuySpouseJrSr";
			this.tblBuySpouseJrSr.Size = new System.Drawing.Size(40, 23);
			this.tblBuySpouseJrSr.TabIndex = 3;
			this.tblBuySpouseJrSr.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//Label56
			//
			this.Label56.BackColor = System.Drawing.Color.Transparent;
			this.Label56.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label56.ForeColor = System.Drawing.Color.Black;
			this.Label56.Location = new System.Drawing.Point(168, 24);
			this.Label56.Name = "Label56";
			this.Label56.Size = new System.Drawing.Size(40, 16);
			this.Label56.TabIndex = 75;
			this.Label56.Text = "MI";
			//
			//tblBuySpouseMI
			//
			this.tblBuySpouseMI.BackColor = System.Drawing.Color.Blue;
			this.tblBuySpouseMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseMI.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuySpouseMI.ForeColor = System.Drawing.Color.White;
			this.tblBuySpouseMI.Location = new System.Drawing.Point(168, 40);
			this.tblBuySpouseMI.Name = "tblBuySpouseMI";
			this.tblBuySpouseMI.Size = new System.Drawing.Size(40, 23);
			this.tblBuySpouseMI.TabIndex = 1;
			this.tblBuySpouseMI.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//Label57
			//
			this.Label57.BackColor = System.Drawing.Color.Transparent;
			this.Label57.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label57.ForeColor = System.Drawing.Color.Black;
			this.Label57.Location = new System.Drawing.Point(216, 24);
			this.Label57.Name = "Label57";
			this.Label57.Size = new System.Drawing.Size(144, 16);
			this.Label57.TabIndex = 73;
			this.Label57.Text = "Last Name or Company";
			//
			//Label58
			//
			this.Label58.BackColor = System.Drawing.Color.Transparent;
			this.Label58.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label58.ForeColor = System.Drawing.Color.Black;
			this.Label58.Location = new System.Drawing.Point(8, 24);
			this.Label58.Name = "Label58";
			this.Label58.Size = new System.Drawing.Size(96, 16);
			this.Label58.TabIndex = 72;
			this.Label58.Text = "First Name";
			//
			//tblBuySpouseLast
			//
			this.tblBuySpouseLast.BackColor = System.Drawing.Color.Blue;
			this.tblBuySpouseLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseLast.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuySpouseLast.ForeColor = System.Drawing.Color.White;
			this.tblBuySpouseLast.Location = new System.Drawing.Point(216, 40);
			this.tblBuySpouseLast.Name = "tblBuySpouseLast";
			this.tblBuySpouseLast.Size = new System.Drawing.Size(152, 23);
			this.tblBuySpouseLast.TabIndex = 2;
			this.tblBuySpouseLast.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//tblBuySpouseFirst
			//
			this.tblBuySpouseFirst.BackColor = System.Drawing.Color.Blue;
			this.tblBuySpouseFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseFirst.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuySpouseFirst.ForeColor = System.Drawing.Color.White;
			this.tblBuySpouseFirst.Location = new System.Drawing.Point(8, 40);
			this.tblBuySpouseFirst.Name = "tblBuySpouseFirst";
			this.tblBuySpouseFirst.Size = new System.Drawing.Size(152, 23);
			this.tblBuySpouseFirst.TabIndex = 0;
			this.tblBuySpouseFirst.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//GroupBox5
			//
			this.GroupBox5.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles)System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) | System.Windows.Forms.AnchorStyles.Right;
			this.GroupBox5.BackColor = System.Drawing.Color.Transparent;
			this.GroupBox5.Controls.Add(this.tblBuyConDLExp);
			this.GroupBox5.Controls.Add(this.tblBuyCurSince);
			this.GroupBox5.Controls.Add(this.tblBuyConBDay);
			this.GroupBox5.Controls.Add(this.cmdCustomerDetails1);
			this.GroupBox5.Controls.Add(this.tblBuyConOffice);
			this.GroupBox5.Controls.Add(this.tblBuyConPhone);
			this.GroupBox5.Controls.Add(this.Label21);
			this.GroupBox5.Controls.Add(this.Label53);
			this.GroupBox5.Controls.Add(this.Label25);
			this.GroupBox5.Controls.Add(this.Label26);
			this.GroupBox5.Controls.Add(this.Label52);
			this.GroupBox5.Controls.Add(this.tblBuyConDLState);
			this.GroupBox5.Controls.Add(this.Label47);
			this.GroupBox5.Controls.Add(this.tblBuyConAge);
			this.GroupBox5.Controls.Add(this.Label46);
			this.GroupBox5.Controls.Add(this.Label45);
			this.GroupBox5.Controls.Add(this.tblBuyConSSN);
			this.GroupBox5.Controls.Add(this.Label44);
			this.GroupBox5.Controls.Add(this.tblBuyConJrSr);
			this.GroupBox5.Controls.Add(this.Label18);
			this.GroupBox5.Controls.Add(this.tblBuyConMI);
			this.GroupBox5.Controls.Add(this.Label6);
			this.GroupBox5.Controls.Add(this.Label22);
			this.GroupBox5.Controls.Add(this.Label23);
			this.GroupBox5.Controls.Add(this.Label29);
			this.GroupBox5.Controls.Add(this.Label38);
			this.GroupBox5.Controls.Add(this.Label39);
			this.GroupBox5.Controls.Add(this.Label40);
			this.GroupBox5.Controls.Add(this.Label42);
			this.GroupBox5.Controls.Add(this.Label43);
			this.GroupBox5.Controls.Add(this.tblBuyConDLNo);
			this.GroupBox5.Controls.Add(this.tblBuyConEmail);
			this.GroupBox5.Controls.Add(this.tblBuyCurPostal);
			this.GroupBox5.Controls.Add(this.tblBuyCurState);
			this.GroupBox5.Controls.Add(this.tblBuyCurCity);
			this.GroupBox5.Controls.Add(this.tblBuyCurAddr2);
			this.GroupBox5.Controls.Add(this.tblBuyCurAddr1);
			this.GroupBox5.Controls.Add(this.tblBuyConLast);
			this.GroupBox5.Controls.Add(this.tblBuyConFirst);
			this.GroupBox5.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.GroupBox5.ForeColor = System.Drawing.Color.Black;
			this.GroupBox5.Location = new System.Drawing.Point(8, 8);
			this.GroupBox5.Name = "GroupBox5";
			this.GroupBox5.Size = new System.Drawing.Size(806, 269);
			this.GroupBox5.TabIndex = 35;
			this.GroupBox5.TabStop = false;
			this.GroupBox5.Text = "Buyer Information";
			//
			//tblBuyConDLExp
			//
			this.tblBuyConDLExp.BackColor = System.Drawing.Color.Blue;
			this.tblBuyConDLExp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConDLExp.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.tblBuyConDLExp.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuyConDLExp.ForeColor = System.Drawing.Color.White;
			this.tblBuyConDLExp.Location = new System.Drawing.Point(197, 235);
			this.tblBuyConDLExp.Name = "tblBuyConDLExp";
			this.tblBuyConDLExp.ReadOnly = true;
			this.tblBuyConDLExp.Size = new System.Drawing.Size(97, 23);
			this.tblBuyConDLExp.TabIndex = 103;
			this.tblBuyConDLExp.TabStop = false;
			this.tblBuyConDLExp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.tblBuyConDLExp.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//tblBuyCurSince
			//
			this.tblBuyCurSince.BackColor = System.Drawing.Color.Blue;
			this.tblBuyCurSince.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyCurSince.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.tblBuyCurSince.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuyCurSince.ForeColor = System.Drawing.Color.White;
			this.tblBuyCurSince.Location = new System.Drawing.Point(116, 191);
			this.tblBuyCurSince.Name = "tblBuyCurSince";
			this.tblBuyCurSince.ReadOnly = true;
			this.tblBuyCurSince.Size = new System.Drawing.Size(202, 23);
			this.tblBuyCurSince.TabIndex = 102;
			this.tblBuyCurSince.TabStop = false;
			this.tblBuyCurSince.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.tblBuyCurSince.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//tblBuyConBDay
			//
			this.tblBuyConBDay.BackColor = System.Drawing.Color.Blue;
			this.tblBuyConBDay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConBDay.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.tblBuyConBDay.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuyConBDay.ForeColor = System.Drawing.Color.White;
			this.tblBuyConBDay.Location = new System.Drawing.Point(580, 35);
			this.tblBuyConBDay.Name = "tblBuyConBDay";
			this.tblBuyConBDay.ReadOnly = true;
			this.tblBuyConBDay.Size = new System.Drawing.Size(99, 23);
			this.tblBuyConBDay.TabIndex = 101;
			this.tblBuyConBDay.TabStop = false;
			this.tblBuyConBDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.tblBuyConBDay.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//cmdCustomerDetails1
			//
			this.cmdCustomerDetails1.Cursor = System.Windows.Forms.Cursors.Hand;
			this.cmdCustomerDetails1.FlatAppearance.BorderSize = 0;
			this.cmdCustomerDetails1.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
			this.cmdCustomerDetails1.ForeColor = System.Drawing.Color.Blue;
			this.cmdCustomerDetails1.Image = (System.Drawing.Image)TELTETOR.Properties.Resources.folder_edit;
			this.cmdCustomerDetails1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.cmdCustomerDetails1.Location = new System.Drawing.Point(537, 83);
			this.cmdCustomerDetails1.Margin = new System.Windows.Forms.Padding(0);
			this.cmdCustomerDetails1.Name = "cmdCustomerDetails1";
			this.cmdCustomerDetails1.Size = new System.Drawing.Size(188, 50);
			this.cmdCustomerDetails1.TabIndex = 94;
			this.cmdCustomerDetails1.Text = "View / Update Buyer Details";
			this.cmdCustomerDetails1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.cmdCustomerDetails1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.cmdCustomerDetails1.Click += new System.EventHandler(this.cmdCustomerDetails1_Click);
			//
			//tblBuyConOffice
			//
			this.tblBuyConOffice.BackColor = System.Drawing.Color.Blue;
			this.tblBuyConOffice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConOffice.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuyConOffice.ForeColor = System.Drawing.Color.White;
			this.tblBuyConOffice.Location = new System.Drawing.Point(441, 235);
			this.tblBuyConOffice.Mask = "(999) 000-0000";
			this.tblBuyConOffice.Name = "tblBuyConOffice";
			this.tblBuyConOffice.Size = new System.Drawing.Size(127, 23);
			this.tblBuyConOffice.TabIndex = 24;
			this.tblBuyConOffice.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//tblBuyConPhone
			//
			this.tblBuyConPhone.BackColor = System.Drawing.Color.Blue;
			this.tblBuyConPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConPhone.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuyConPhone.ForeColor = System.Drawing.Color.White;
			this.tblBuyConPhone.Location = new System.Drawing.Point(300, 235);
			this.tblBuyConPhone.Mask = "(999) 000-0000";
			this.tblBuyConPhone.Name = "tblBuyConPhone";
			this.tblBuyConPhone.Size = new System.Drawing.Size(135, 23);
			this.tblBuyConPhone.TabIndex = 23;
			this.tblBuyConPhone.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//Label21
			//
			this.Label21.BackColor = System.Drawing.Color.Transparent;
			this.Label21.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label21.ForeColor = System.Drawing.Color.Black;
			this.Label21.Location = new System.Drawing.Point(6, 195);
			this.Label21.Name = "Label21";
			this.Label21.Size = new System.Drawing.Size(104, 16);
			this.Label21.TabIndex = 92;
			this.Label21.Text = "Date In";
			//
			//Label53
			//
			this.Label53.BackColor = System.Drawing.Color.Transparent;
			this.Label53.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label53.ForeColor = System.Drawing.Color.Black;
			this.Label53.Location = new System.Drawing.Point(198, 219);
			this.Label53.Name = "Label53";
			this.Label53.Size = new System.Drawing.Size(96, 16);
			this.Label53.TabIndex = 90;
			this.Label53.Text = "Exp Date";
			//
			//Label25
			//
			this.Label25.BackColor = System.Drawing.Color.Transparent;
			this.Label25.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label25.ForeColor = System.Drawing.Color.Black;
			this.Label25.Location = new System.Drawing.Point(438, 219);
			this.Label25.Name = "Label25";
			this.Label25.Size = new System.Drawing.Size(96, 16);
			this.Label25.TabIndex = 88;
			this.Label25.Text = "Office Number";
			//
			//Label26
			//
			this.Label26.BackColor = System.Drawing.Color.Transparent;
			this.Label26.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label26.ForeColor = System.Drawing.Color.Black;
			this.Label26.Location = new System.Drawing.Point(302, 219);
			this.Label26.Name = "Label26";
			this.Label26.Size = new System.Drawing.Size(96, 16);
			this.Label26.TabIndex = 87;
			this.Label26.Text = "Phone Number";
			//
			//Label52
			//
			this.Label52.BackColor = System.Drawing.Color.Transparent;
			this.Label52.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label52.ForeColor = System.Drawing.Color.Black;
			this.Label52.Location = new System.Drawing.Point(134, 219);
			this.Label52.Name = "Label52";
			this.Label52.Size = new System.Drawing.Size(40, 16);
			this.Label52.TabIndex = 84;
			this.Label52.Text = "State";
			//
			//tblBuyConDLState
			//
			this.tblBuyConDLState.BackColor = System.Drawing.Color.Blue;
			this.tblBuyConDLState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConDLState.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuyConDLState.ForeColor = System.Drawing.Color.White;
			this.tblBuyConDLState.Location = new System.Drawing.Point(134, 235);
			this.tblBuyConDLState.Name = "tblBuyConDLState";
			this.tblBuyConDLState.Size = new System.Drawing.Size(56, 23);
			this.tblBuyConDLState.TabIndex = 21;
			this.tblBuyConDLState.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//Label47
			//
			this.Label47.BackColor = System.Drawing.Color.Transparent;
			this.Label47.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label47.ForeColor = System.Drawing.Color.Black;
			this.Label47.Location = new System.Drawing.Point(684, 19);
			this.Label47.Name = "Label47";
			this.Label47.Size = new System.Drawing.Size(40, 16);
			this.Label47.TabIndex = 72;
			this.Label47.Text = "Age";
			//
			//tblBuyConAge
			//
			this.tblBuyConAge.BackColor = System.Drawing.Color.Blue;
			this.tblBuyConAge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConAge.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuyConAge.ForeColor = System.Drawing.Color.White;
			this.tblBuyConAge.Location = new System.Drawing.Point(685, 35);
			this.tblBuyConAge.Name = "tblBuyConAge";
			this.tblBuyConAge.Size = new System.Drawing.Size(40, 23);
			this.tblBuyConAge.TabIndex = 6;
			this.tblBuyConAge.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//Label46
			//
			this.Label46.BackColor = System.Drawing.Color.Transparent;
			this.Label46.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label46.ForeColor = System.Drawing.Color.Black;
			this.Label46.Location = new System.Drawing.Point(582, 19);
			this.Label46.Name = "Label46";
			this.Label46.Size = new System.Drawing.Size(96, 16);
			this.Label46.TabIndex = 70;
			this.Label46.Text = "Birth Date";
			//
			//Label45
			//
			this.Label45.BackColor = System.Drawing.Color.Transparent;
			this.Label45.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label45.ForeColor = System.Drawing.Color.Black;
			this.Label45.Location = new System.Drawing.Point(422, 19);
			this.Label45.Name = "Label45";
			this.Label45.Size = new System.Drawing.Size(136, 16);
			this.Label45.TabIndex = 69;
			this.Label45.Text = "Social Security #";
			//
			//tblBuyConSSN
			//
			this.tblBuyConSSN.BackColor = System.Drawing.Color.Blue;
			this.tblBuyConSSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConSSN.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuyConSSN.ForeColor = System.Drawing.Color.White;
			this.tblBuyConSSN.Location = new System.Drawing.Point(422, 35);
			this.tblBuyConSSN.Name = "tblBuyConSSN";
			this.tblBuyConSSN.Size = new System.Drawing.Size(152, 23);
			this.tblBuyConSSN.TabIndex = 4;
			this.tblBuyConSSN.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//Label44
			//
			this.Label44.BackColor = System.Drawing.Color.Transparent;
			this.Label44.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label44.ForeColor = System.Drawing.Color.Black;
			this.Label44.Location = new System.Drawing.Point(374, 19);
			this.Label44.Name = "Label44";
			this.Label44.Size = new System.Drawing.Size(40, 16);
			this.Label44.TabIndex = 66;
			this.Label44.Text = "Jr/Sr";
			//
			//tblBuyConJrSr
			//
			this.tblBuyConJrSr.BackColor = System.Drawing.Color.Blue;
			this.tblBuyConJrSr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConJrSr.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuyConJrSr.ForeColor = System.Drawing.Color.White;
			this.tblBuyConJrSr.Location = new System.Drawing.Point(373, 35);
			this.tblBuyConJrSr.Name = "tblBuyConJrSr";
			this.tblBuyConJrSr.Size = new System.Drawing.Size(40, 23);
			this.tblBuyConJrSr.TabIndex = 3;
			this.tblBuyConJrSr.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//Label18
			//
			this.Label18.BackColor = System.Drawing.Color.Transparent;
			this.Label18.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label18.ForeColor = System.Drawing.Color.Black;
			this.Label18.Location = new System.Drawing.Point(166, 19);
			this.Label18.Name = "Label18";
			this.Label18.Size = new System.Drawing.Size(40, 16);
			this.Label18.TabIndex = 64;
			this.Label18.Text = "MI";
			//
			//tblBuyConMI
			//
			this.tblBuyConMI.BackColor = System.Drawing.Color.Blue;
			this.tblBuyConMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConMI.Font = new System.Drawing.Font("Microsoft Sans Serif", 10f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.tblBuyConMI.ForeColor = System.Drawing.Color.White;
			this.tblBuyConMI.Location = new System.Drawing.Point(166, 35);
			this.tblBuyConMI.Name = "tblBuyConMI";
			this.tblBuyConMI.Size = new System.Drawing.Size(40, 23);
			this.tblBuyConMI.TabIndex = 1;
			this.tblBuyConMI.Enter += new System.EventHandler(this.BounceBuyerDetails);
			//
			//Label6
			//
			this.Label6.BackColor = System.Drawing.Color.Transparent;
			this.Label6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label6.ForeColor = System.Drawing.Color.Black;
			this.Label6.Location = new System.Drawing.Point(6, 107);
			this.Label6.Name = "Label6";
			this.Label6.Size = new System.Drawing.Size(96, 16);
			this.Label6.TabIndex = 62;
			this.Label6.Text = "Address Cont.";
			//
			//Label22
			//
			this.Label22.BackColor = System.Drawing.Color.Transparent;
			this.Label22.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label22.ForeColor = System.Drawing.Color.Black;
			this.Label22.Location = new System.Drawing.Point(6, 219);
			this.Label22.Name = "Label22";
			this.Label22.Size = new System.Drawing.Size(96, 16);
			this.Label22.TabIndex = 59;
			this.Label22.Text = "Drivers License";
			//
			//Label23
			//
			this.Label23.BackColor = System.Drawing.Color.Transparent;
			this.Label23.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label23.ForeColor = System.Drawing.Color.Black;
			this.Label23.Location = new System.Drawing.Point(574, 219);
			this.Label23.Name = "Label23";
			this.Label23.Size = new System.Drawing.Size(96, 16);
			this.Label23.TabIndex = 58;
			this.Label23.Text = "Email Addr";
			//
			//Label29
			//
			this.Label29.BackColor = System.Drawing.Color.Transparent;
			this.Label29.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Convert.ToByte(0));
			this.Label29.ForeColor = System.Drawing.Color.Black;
			InitializeComponentPart2();
			InitializeComponentPart3();
			InitializeComponentPart4();
			InitializeComponentPart5();
		}
	}
}
