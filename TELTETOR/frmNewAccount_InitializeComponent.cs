/*
 * Creates the account form's controls with layout suspended, sets their properties, then hands the
 * rest of the setup to five further part methods.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;
using TELTETOR.Properties;

namespace TELTETOR
{
    public partial class frmNewAccount : Form
    {
        private void InitializeComponent()
        {
            PureComponents.NicePanel.ContainerImage d = new PureComponents.NicePanel.ContainerImage();
            PureComponents.NicePanel.HeaderImage e = new PureComponents.NicePanel.HeaderImage();
            PureComponents.NicePanel.HeaderImage f = new PureComponents.NicePanel.HeaderImage();
            PureComponents.NicePanel.PanelStyle g = new PureComponents.NicePanel.PanelStyle();
            PureComponents.NicePanel.ContainerStyle h = new PureComponents.NicePanel.ContainerStyle();
            PureComponents.NicePanel.PanelHeaderStyle i = new PureComponents.NicePanel.PanelHeaderStyle();
            PureComponents.NicePanel.PanelHeaderStyle j = new PureComponents.NicePanel.PanelHeaderStyle();
            this.UltraTabPageControl6 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.Panel10 = new Panel();
            this.npCustomer = new PureComponents.NicePanel.NicePanel();
            this.Panel18 = new Panel();
            this.GroupBox6 = new GroupBox();
            this.tblBuySpouseAge = new Infragistics.Win.UltraWinEditors.UltraNumericEditor();
            this.tblBuySpouseSSN = new MaskedTextBox();
            this.Label62 = new Label();
            this.Label63 = new Label();
            this.tblBuySpouseBDay = new DateTimePicker();
            this.Label59 = new Label();
            this.tblBuySpouseDLExp = new DateTimePicker();
            this.Label60 = new Label();
            this.tblBuySpouseDLState = new TextBox();
            this.Label61 = new Label();
            this.tblBuySpouseDLNo = new TextBox();
            this.Label54 = new Label();
            this.Label55 = new Label();
            this.tblBuySpouseJrSr = new TextBox();
            this.Label56 = new Label();
            this.tblBuySpouseMI = new TextBox();
            this.Label57 = new Label();
            this.Label58 = new Label();
            this.tblBuySpouseLast = new TextBox();
            this.tblBuySpouseFirst = new TextBox();
            this.GroupBox5 = new GroupBox();
            this.tblBuyConAge = new Infragistics.Win.UltraWinEditors.UltraNumericEditor();
            this.tblBuyConSSN = new MaskedTextBox();
            this.cmdBuyerSearch = new Button();
            this.tblBuyConOffice = new MaskedTextBox();
            this.tblBuyConPhone = new MaskedTextBox();
            this.Label21 = new Label();
            this.tblBuyCurSince = new DateTimePicker();
            this.Label53 = new Label();
            this.tblBuyConDLExp = new DateTimePicker();
            this.Label25 = new Label();
            this.Label26 = new Label();
            this.Label52 = new Label();
            this.tblBuyConDLState = new TextBox();
            this.Label47 = new Label();
            this.Label46 = new Label();
            this.Label45 = new Label();
            this.tblBuyConBDay = new DateTimePicker();
            this.Label44 = new Label();
            this.tblBuyConJrSr = new TextBox();
            this.Label18 = new Label();
            this.tblBuyConMI = new TextBox();
            this.Label6 = new Label();
            this.Label22 = new Label();
            this.Label23 = new Label();
            this.Label29 = new Label();
            this.Label38 = new Label();
            this.Label39 = new Label();
            this.Label40 = new Label();
            this.Label42 = new Label();
            this.Label43 = new Label();
            this.tblBuyConDLNo = new TextBox();
            this.tblBuyConEmail = new TextBox();
            this.tblBuyCurPostal = new TextBox();
            this.tblBuyCurState = new TextBox();
            this.tblBuyCurCity = new TextBox();
            this.tblBuyCurAddr2 = new TextBox();
            this.tblBuyCurAddr1 = new TextBox();
            this.tblBuyConLast = new TextBox();
            this.tblBuyConFirst = new TextBox();
            this.Panel17 = new Panel();
            this.Panel9 = new Panel();
            this.UltraTabPageControl7 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.npCoBuyer = new PureComponents.NicePanel.NicePanel();
            this.Panel20 = new Panel();
            this.GroupBox8 = new GroupBox();
            this.txtCoBuySSN = new MaskedTextBox();
            this.txtCoBuyAge = new Infragistics.Win.UltraWinEditors.UltraNumericEditor();
            this.cmdCoBuyerSearch = new Button();
            this.txtCoBuyOffice = new MaskedTextBox();
            this.txtCoBuyPhone = new MaskedTextBox();
            this.Label75 = new Label();
            this.txtCoBuyCurSince = new DateTimePicker();
            this.Label76 = new Label();
            this.txtCoBuyDLExp = new DateTimePicker();
            this.Label77 = new Label();
            this.Label78 = new Label();
            this.Label79 = new Label();
            this.txtCoBuyDLState = new TextBox();
            this.Label85 = new Label();
            this.Label86 = new Label();
            this.Label87 = new Label();
            this.txtCoBuyBDay = new DateTimePicker();
            this.Label88 = new Label();
            this.txtCoBuyJrSr = new TextBox();
            this.Label89 = new Label();
            this.txtCoBuyMI = new TextBox();
            this.Label90 = new Label();
            this.Label91 = new Label();
            this.Label92 = new Label();
            this.Label93 = new Label();
            this.Label94 = new Label();
            this.Label95 = new Label();
            this.Label96 = new Label();
            this.Label97 = new Label();
            this.Label98 = new Label();
            this.txtCoBuyDLNo = new TextBox();
            this.txtCoBuyEmail = new TextBox();
            this.txtCoBuyCurPostal = new TextBox();
            this.txtCoBuyCurState = new TextBox();
            this.txtCoBuyCurCity = new TextBox();
            this.txtCoBuyCurAddr2 = new TextBox();
            this.txtCoBuyCurAddr1 = new TextBox();
            this.txtCoBuyLast = new TextBox();
            this.txtCoBuyFirst = new TextBox();
            this.Panel19 = new Panel();
            this.ultraTabPageControl1 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.npAcct = new PureComponents.NicePanel.NicePanel();
            this.panel3 = new Panel();
            this.groupBox3 = new GroupBox();
            this.txtInDays = new Infragistics.Win.UltraWinEditors.UltraNumericEditor();
            this.txtDefAmount = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
            this.lvDeffered = new Infragistics.Win.UltraWinGrid.UltraGrid();
            this.cmdDeleteDeferred = new Button();
            this.cmdAddDeferred = new Button();
            this.txtDateDue = new DateTimePicker();
            this.Label31 = new Label();
            this.Label33 = new Label();
            this.Label34 = new Label();
            this.groupBox2 = new GroupBox();
            this.ucCalcMethod = new UltraCombo();
            this.label15 = new Label();
            this.cmdCalcLoan = new Button();
            this.udLoanDate = new DateTimePicker();
            this.txtIntRate = new Infragistics.Win.UltraWinEditors.UltraNumericEditor();
            this.txtLoanAmount = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
            this.ucLoanTerm = new UltraCombo();
            this.ucLoanFrequincy = new UltraCombo();
            this.label13 = new Label();
            this.label19 = new Label();
            this.label17 = new Label();
            this.txtPaymentFinalAmt = new TextBox();
            this.txtPaymentAmt = new TextBox();
            this.txtFinalDueDate = new TextBox();
            this.txtFirstDueDate = new TextBox();
            this.label14 = new Label();
            this.label16 = new Label();
            this.label12 = new Label();
            this.label11 = new Label();
            this.label10 = new Label();
            this.label9 = new Label();
            this.groupBox1 = new GroupBox();
            this.txtBuyerEmailAddr = new TextBox();
            this.label5 = new Label();
            this.txtBuyerWorkPh = new TextBox();
            this.label7 = new Label();
            this.txtBuyerHomePh = new TextBox();
            this.label8 = new Label();
            this.txtVehicleYMM = new TextBox();
            this.label4 = new Label();
            this.txtCoBuyerFullName = new TextBox();
            this.label3 = new Label();
            this.txtBuyerFullName = new TextBox();
            this.label2 = new Label();
            this.txtAccountNumber = new TextBox();
            this.Label1 = new Label();
            this.panel2 = new Panel();
            this.ultraTabPageControl2 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.utCustomer = new Infragistics.Win.UltraWinTabControl.UltraTabControl();
            this.ultraTabSharedControlsPage3 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
            this.ultraTabSharedControlsPage4 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
            this.ultraTabSharedControlsPage5 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
            this.ultraTabPageControl3 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.npVehicleInfo = new PureComponents.NicePanel.NicePanel();
            this.Panel24 = new Panel();
            this.GroupBox9 = new GroupBox();
            this.cmdVehicleSearch = new Button();
            this.groupBox13 = new GroupBox();
            this.txtvdWebWholesale = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
            this.txtvdWebRetailPrice = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
            this.txtvdAskingPrice = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
            this.label112 = new Label();
            this.label113 = new Label();
            this.label114 = new Label();
            this.GroupBox16 = new GroupBox();
            this.cboNewUsed = new UltraCombo();
            this.cboInvType = new UltraCombo();
            this.cboVehType = new UltraCombo();
            this.label64 = new Label();
            this.label65 = new Label();
            this.label66 = new Label();
            this.label67 = new Label();
            this.txtvdStockNumber = new TextBox();
            this.groupBox7 = new GroupBox();
            this.txtvdAge = new Infragistics.Win.UltraWinEditors.UltraNumericEditor();
            this.cboState = new UltraCombo();
            this.dtvdExpDate = new DateTimePicker();
            this.dtvdDateIn = new DateTimePicker();
            this.label68 = new Label();
            this.label69 = new Label();
            this.label70 = new Label();
            this.label71 = new Label();
            this.groupBox10 = new GroupBox();
            this.txtvdMSRP = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
            this.txtvbWholeSaleBook = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
            this.txtvdRetailBook = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
            this.label72 = new Label();
            this.label73 = new Label();
            this.label74 = new Label();
            this.groupBox11 = new GroupBox();
            this.txtvdMileageIn = new Infragistics.Win.UltraWinEditors.UltraNumericEditor();
            this.cboFuelType = new UltraCombo();
            this.cboTransMission = new UltraCombo();
            this.cboCylinders = new UltraCombo();
            this.cboTrimColor = new UltraCombo();
            this.cboColor = new UltraCombo();
            this.cboBodyStyle = new UltraCombo();
            this.cboModel = new UltraCombo();
            this.cboMake = new UltraCombo();
            this.label80 = new Label();
            this.label81 = new Label();
            this.label82 = new Label();
            this.label83 = new Label();
            this.label84 = new Label();
            this.label99 = new Label();
            this.label100 = new Label();
            this.label101 = new Label();
            this.label102 = new Label();
            this.label103 = new Label();
            this.label104 = new Label();
            this.txtvdDriveTrain = new TextBox();
            this.txtvdEngine = new TextBox();
            this.label105 = new Label();
            this.label106 = new Label();
            this.txtvdLicPlateNo = new TextBox();
            this.label107 = new Label();
            this.txtvdYear = new TextBox();
            this.txtvdVIN = new TextBox();
            this.groupBox12 = new GroupBox();
            this.txtvdPurchaseAmount = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
            this.cboVehSource = new UltraCombo();
            this.dtvdDatePaid = new DateTimePicker();
            this.dtvdDateDue = new DateTimePicker();
            this.label108 = new Label();
            this.label109 = new Label();
            this.label110 = new Label();
            this.label111 = new Label();
            this.Panel23 = new Panel();
            this.ultraTabPageControl4 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.npPayments = new PureComponents.NicePanel.NicePanel();
            this.panel4 = new Panel();
            this.ugAmortSchedule = new UltraGrid();
            this.panel5 = new Panel();
            this.pnTop = new PureComponents.NicePanel.NicePanel();
            this.pnMiddle = new Panel();
            this.utcAccountInfo = new Infragistics.Win.UltraWinTabControl.UltraTabControl();
            this.ultraTabSharedControlsPage1 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
            this.ultraTabSharedControlsPage2 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
            this.pnBottom = new Panel();
            this.cmdSaveAccount = new Button();
            this.cmdCancel = new Button();
            this.panel1 = new Panel();
            this.UltraTabPageControl6.SuspendLayout();
            this.Panel10.SuspendLayout();
            this.npCustomer.SuspendLayout();
            this.Panel18.SuspendLayout();
            this.GroupBox6.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.tblBuySpouseAge)).BeginInit();
            this.GroupBox5.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.tblBuyConAge)).BeginInit();
            this.UltraTabPageControl7.SuspendLayout();
            this.npCoBuyer.SuspendLayout();
            this.Panel20.SuspendLayout();
            this.GroupBox8.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.txtCoBuyAge)).BeginInit();
            this.ultraTabPageControl1.SuspendLayout();
            this.npAcct.SuspendLayout();
            this.panel3.SuspendLayout();
            this.groupBox3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.txtInDays)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.txtDefAmount)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lvDeffered)).BeginInit();
            this.groupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ucCalcMethod)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.txtIntRate)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.txtLoanAmount)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ucLoanTerm)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ucLoanFrequincy)).BeginInit();
            this.groupBox1.SuspendLayout();
            this.ultraTabPageControl2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.utCustomer)).BeginInit();
            this.utCustomer.SuspendLayout();
            this.ultraTabPageControl3.SuspendLayout();
            this.npVehicleInfo.SuspendLayout();
            this.Panel24.SuspendLayout();
            this.GroupBox9.SuspendLayout();
            this.groupBox13.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.txtvdWebWholesale)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.txtvdWebRetailPrice)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.txtvdAskingPrice)).BeginInit();
            this.GroupBox16.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboNewUsed)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboInvType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboVehType)).BeginInit();
            this.groupBox7.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.txtvdAge)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboState)).BeginInit();
            this.groupBox10.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.txtvdMSRP)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.txtvbWholeSaleBook)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.txtvdRetailBook)).BeginInit();
            this.groupBox11.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.txtvdMileageIn)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboFuelType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboTransMission)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboCylinders)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboTrimColor)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboColor)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboBodyStyle)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboModel)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboMake)).BeginInit();
            this.groupBox12.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.txtvdPurchaseAmount)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboVehSource)).BeginInit();
            this.ultraTabPageControl4.SuspendLayout();
            this.npPayments.SuspendLayout();
            this.panel4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugAmortSchedule)).BeginInit();
            this.pnTop.SuspendLayout();
            this.pnMiddle.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.utcAccountInfo)).BeginInit();
            this.utcAccountInfo.SuspendLayout();
            this.pnBottom.SuspendLayout();
            this.SuspendLayout();
            // 
            // UltraTabPageControl6
            // 
            this.UltraTabPageControl6.Controls.Add(this.Panel10);
            this.UltraTabPageControl6.Controls.Add(this.Panel9);
            this.UltraTabPageControl6.Location = new System.Drawing.Point(1, 24);
            this.UltraTabPageControl6.Name = "UltraTabPageControl6";
            this.UltraTabPageControl6.Size = new System.Drawing.Size(833, 476);
            // 
            // Panel10
            // 
            this.Panel10.Controls.Add(this.npCustomer);
            this.Panel10.Dock = DockStyle.Fill;
            this.Panel10.Location = new System.Drawing.Point(0, 0);
            this.Panel10.Name = "Panel10";
            this.Panel10.Size = new System.Drawing.Size(833, 476);
            this.Panel10.TabIndex = 1;
            // 
            // npCustomer
            // 
            this.npCustomer.BackColor = Color.Transparent;
            this.npCustomer.CollapseButton = false;
            d.Alignment = ContentAlignment.BottomRight;
            d.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
            d.Image = null;
            d.Size = PureComponents.NicePanel.ContainerImageSize.Normal;
            d.Transparency = 50;
            this.npCustomer.ContainerImage = d;
            this.npCustomer.ContextMenuButton = false;
            this.npCustomer.Controls.Add(this.Panel18);
            this.npCustomer.Controls.Add(this.Panel17);
            this.npCustomer.Dock = DockStyle.Fill;
            e.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
            e.Image = null;
            this.npCustomer.FooterImage = e;
            this.npCustomer.FooterText = "PureComponents NicePanel for .NET WinForms V1.0.";
            this.npCustomer.FooterVisible = false;
            this.npCustomer.ForeColor = Color.Black;
            f.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
            f.Image = null;
            this.npCustomer.HeaderImage = f;
            this.npCustomer.HeaderText = "Buyer and Souse Information";
            this.npCustomer.IsExpanded = true;
            this.npCustomer.Location = new System.Drawing.Point(0, 0);
            this.npCustomer.Name = "npCustomer";
            this.npCustomer.OriginalFooterVisible = false;
            this.npCustomer.OriginalHeight = 0;
            this.npCustomer.Resizable = false;
            this.npCustomer.Size = new System.Drawing.Size(833, 476);
            h.BackColor = Color.FromArgb(224, 224, 224);
            h.BaseColor = Color.Transparent;
            h.BorderColor = Color.FromArgb(1, 45, 150);
            h.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid;
            h.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left;
            h.FadeColor = Color.FromArgb(217, 232, 252);
            h.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward;
            h.FlashItemBackColor = Color.Red;
            h.FocusItemBackColor = Color.FromArgb(255, 255, 128);
            h.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Bold, GraphicsUnit.Point, 0);
            h.ForeColor = Color.Black;
            h.Shape = PureComponents.NicePanel.Shape.Rectangle;
            g.ContainerStyle = h;
            i.BackColor = Color.FromArgb(9, 42, 127);
            i.ButtonColor = Color.FromArgb(172, 191, 227);
            i.FadeColor = Color.FromArgb(102, 145, 215);
            i.FillStyle = PureComponents.NicePanel.FillStyle.Solid;
            i.FlashBackColor = Color.FromArgb(243, 122, 1);
            i.FlashFadeColor = Color.FromArgb(255, 215, 159);
            i.FlashForeColor = Color.White;
            i.Font = new Font("Microsoft Sans Serif", 8.25F);
            i.ForeColor = Color.FromArgb(169, 198, 237);
            i.Size = PureComponents.NicePanel.PanelHeaderSize.Small;
            g.FooterStyle = i;
            j.BackColor = Color.FromArgb(255, 128, 0);
            j.ButtonColor = Color.FromArgb(172, 191, 227);
            j.FadeColor = Color.FromArgb(192, 64, 0);
            j.FillStyle = PureComponents.NicePanel.FillStyle.Gradient;
            j.FlashBackColor = Color.FromArgb(243, 122, 1);
            j.FlashFadeColor = Color.FromArgb(255, 215, 159);
            j.FlashForeColor = Color.White;
            j.Font = new Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold);
            j.ForeColor = Color.FromArgb(215, 230, 251);
            j.Size = PureComponents.NicePanel.PanelHeaderSize.Medium;
            g.HeaderStyle = j;
            this.npCustomer.Style = g;
            this.npCustomer.TabIndex = 4;
            // 
            // Panel18
            // 
            this.Panel18.BackColor = Color.FromArgb(224, 224, 224);
            this.Panel18.Controls.Add(this.GroupBox6);
            this.Panel18.Controls.Add(this.GroupBox5);
            this.Panel18.Dock = DockStyle.Fill;
            this.Panel18.Location = new System.Drawing.Point(0, 32);
            this.Panel18.Name = "Panel18";
            this.Panel18.Size = new System.Drawing.Size(833, 444);
            this.Panel18.TabIndex = 1;
            // 
            // GroupBox6
            // 
            this.GroupBox6.Anchor = AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            this.GroupBox6.Controls.Add(this.tblBuySpouseAge);
            this.GroupBox6.Controls.Add(this.tblBuySpouseSSN);
            this.GroupBox6.Controls.Add(this.Label62);
            this.GroupBox6.Controls.Add(this.Label63);
            this.GroupBox6.Controls.Add(this.tblBuySpouseBDay);
            this.GroupBox6.Controls.Add(this.Label59);
            this.GroupBox6.Controls.Add(this.tblBuySpouseDLExp);
            this.GroupBox6.Controls.Add(this.Label60);
            this.GroupBox6.Controls.Add(this.tblBuySpouseDLState);
            this.GroupBox6.Controls.Add(this.Label61);
            this.GroupBox6.Controls.Add(this.tblBuySpouseDLNo);
            this.GroupBox6.Controls.Add(this.Label54);
            this.GroupBox6.Controls.Add(this.Label55);
            this.GroupBox6.Controls.Add(this.tblBuySpouseJrSr);
            this.GroupBox6.Controls.Add(this.Label56);
            this.GroupBox6.Controls.Add(this.tblBuySpouseMI);
            this.GroupBox6.Controls.Add(this.Label57);
            this.GroupBox6.Controls.Add(this.Label58);
            this.GroupBox6.Controls.Add(this.tblBuySpouseLast);
            this.GroupBox6.Controls.Add(this.tblBuySpouseFirst);
            this.GroupBox6.Location = new System.Drawing.Point(7, 283);
            this.GroupBox6.Name = "GroupBox6";
            this.GroupBox6.Size = new System.Drawing.Size(825, 120);
            this.GroupBox6.TabIndex = 36;
            this.GroupBox6.TabStop = false;
            this.GroupBox6.Text = "Spouse Information";
            // 
            // tblBuySpouseAge
            // 
            this.tblBuySpouseAge.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP;
            this.tblBuySpouseAge.Location = new System.Drawing.Point(686, 39);
            this.tblBuySpouseAge.Name = "tblBuySpouseAge";
            this.tblBuySpouseAge.NullText = "0";
            this.tblBuySpouseAge.PromptChar = ' ';
            this.tblBuySpouseAge.RightToLeft = RightToLeft.Yes;
            this.tblBuySpouseAge.Size = new System.Drawing.Size(58, 24);
            this.tblBuySpouseAge.TabIndex = 6;
            // 
            // tblBuySpouseSSN
            // 
            this.tblBuySpouseSSN.BorderStyle = BorderStyle.FixedSingle;
            this.tblBuySpouseSSN.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuySpouseSSN.Location = new System.Drawing.Point(422, 40);
            this.tblBuySpouseSSN.Mask = "000-00-0000";
            this.tblBuySpouseSSN.Name = "tblBuySpouseSSN";
            this.tblBuySpouseSSN.Size = new System.Drawing.Size(147, 23);
            this.tblBuySpouseSSN.TabIndex = 4;
            // 
            // Label62
            // 
            this.Label62.BackColor = Color.Transparent;
            this.Label62.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label62.ForeColor = Color.Black;
            this.Label62.Location = new System.Drawing.Point(688, 24);
            this.Label62.Name = "Label62";
            this.Label62.Size = new System.Drawing.Size(40, 16);
            this.Label62.TabIndex = 102;
            this.Label62.Text = "Age";
            // 
            // Label63
            // 
            this.Label63.BackColor = Color.Transparent;
            this.Label63.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label63.ForeColor = Color.Black;
            this.Label63.Location = new System.Drawing.Point(584, 24);
            this.Label63.Name = "Label63";
            this.Label63.Size = new System.Drawing.Size(96, 16);
            this.Label63.TabIndex = 100;
            this.Label63.Text = "Birth Date";
            // 
            // tblBuySpouseBDay
            // 
            this.tblBuySpouseBDay.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuySpouseBDay.Format = DateTimePickerFormat.Short;
            this.tblBuySpouseBDay.Location = new System.Drawing.Point(584, 40);
            this.tblBuySpouseBDay.Name = "tblBuySpouseBDay";
            this.tblBuySpouseBDay.RightToLeft = RightToLeft.No;
            this.tblBuySpouseBDay.Size = new System.Drawing.Size(96, 23);
            this.tblBuySpouseBDay.TabIndex = 5;
            this.tblBuySpouseBDay.Value = new System.DateTime(2005, 8, 22, 3, 50, 7, 125);
            this.tblBuySpouseBDay.ValueChanged += new EventHandler(tblBuySpouseBDay_ValueChanged);
            // 
            // Label59
            // 
            this.Label59.BackColor = Color.Transparent;
            this.Label59.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label59.ForeColor = Color.Black;
            this.Label59.Location = new System.Drawing.Point(200, 72);
            this.Label59.Name = "Label59";
            this.Label59.Size = new System.Drawing.Size(96, 16);
            this.Label59.TabIndex = 96;
            this.Label59.Text = "Exp Date";
            // 
            // tblBuySpouseDLExp
            // 
            this.tblBuySpouseDLExp.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuySpouseDLExp.Format = DateTimePickerFormat.Short;
            this.tblBuySpouseDLExp.Location = new System.Drawing.Point(200, 88);
            this.tblBuySpouseDLExp.Name = "tblBuySpouseDLExp";
            this.tblBuySpouseDLExp.RightToLeft = RightToLeft.No;
            this.tblBuySpouseDLExp.Size = new System.Drawing.Size(96, 23);
            this.tblBuySpouseDLExp.TabIndex = 9;
            this.tblBuySpouseDLExp.Value = new System.DateTime(2005, 8, 22, 3, 50, 7, 125);
            // 
            // Label60
            // 
            this.Label60.BackColor = Color.Transparent;
            this.Label60.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label60.ForeColor = Color.Black;
            this.Label60.Location = new System.Drawing.Point(136, 72);
            this.Label60.Name = "Label60";
            this.Label60.Size = new System.Drawing.Size(40, 16);
            this.Label60.TabIndex = 94;
            this.Label60.Text = "State";
            // 
            // tblBuySpouseDLState
            // 
            this.tblBuySpouseDLState.BorderStyle = BorderStyle.FixedSingle;
            this.tblBuySpouseDLState.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuySpouseDLState.Location = new System.Drawing.Point(136, 88);
            this.tblBuySpouseDLState.Name = "tblBuySpouseDLState";
            this.tblBuySpouseDLState.Size = new System.Drawing.Size(56, 23);
            this.tblBuySpouseDLState.TabIndex = 8;
            // 
            // Label61
            // 
            this.Label61.BackColor = Color.Transparent;
            this.Label61.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label61.ForeColor = Color.Black;
            this.Label61.Location = new System.Drawing.Point(8, 72);
            this.Label61.Name = "Label61";
            this.Label61.Size = new System.Drawing.Size(96, 16);
            this.Label61.TabIndex = 92;
            this.Label61.Text = "Drivers License";
            // 
            // tblBuySpouseDLNo
            // 
            this.tblBuySpouseDLNo.BorderStyle = BorderStyle.FixedSingle;
            this.tblBuySpouseDLNo.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuySpouseDLNo.Location = new System.Drawing.Point(8, 88);
            this.tblBuySpouseDLNo.Name = "tblBuySpouseDLNo";
            this.tblBuySpouseDLNo.Size = new System.Drawing.Size(120, 23);
            this.tblBuySpouseDLNo.TabIndex = 7;
            // 
            // Label54
            // 
            this.Label54.BackColor = Color.Transparent;
            this.Label54.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label54.ForeColor = Color.Black;
            this.Label54.Location = new System.Drawing.Point(424, 24);
            this.Label54.Name = "Label54";
            this.Label54.Size = new System.Drawing.Size(136, 16);
            this.Label54.TabIndex = 79;
            this.Label54.Text = "Social Security #";
            // 
            // Label55
            // 
            this.Label55.BackColor = Color.Transparent;
            this.Label55.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label55.ForeColor = Color.Black;
            this.Label55.Location = new System.Drawing.Point(376, 24);
            this.Label55.Name = "Label55";
            this.Label55.Size = new System.Drawing.Size(40, 16);
            this.Label55.TabIndex = 77;
            this.Label55.Text = "Jr/Sr";
            // 
            // tblBuySpouseJrSr
            // 
            this.tblBuySpouseJrSr.BorderStyle = BorderStyle.FixedSingle;
            this.tblBuySpouseJrSr.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuySpouseJrSr.Location = new System.Drawing.Point(376, 40);
            this.tblBuySpouseJrSr.Name = "tblBuySpouseJrSr";
            this.tblBuySpouseJrSr.Size = new System.Drawing.Size(40, 23);
            this.tblBuySpouseJrSr.TabIndex = 3;
            // 
            // Label56
            // 
            this.Label56.BackColor = Color.Transparent;
            this.Label56.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label56.ForeColor = Color.Black;
            this.Label56.Location = new System.Drawing.Point(168, 24);
            this.Label56.Name = "Label56";
            this.Label56.Size = new System.Drawing.Size(40, 16);
            this.Label56.TabIndex = 75;
            this.Label56.Text = "MI";
            // 
            // tblBuySpouseMI
            // 
            this.tblBuySpouseMI.BorderStyle = BorderStyle.FixedSingle;
            this.tblBuySpouseMI.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuySpouseMI.Location = new System.Drawing.Point(168, 40);
            this.tblBuySpouseMI.Name = "tblBuySpouseMI";
            this.tblBuySpouseMI.Size = new System.Drawing.Size(40, 23);
            this.tblBuySpouseMI.TabIndex = 1;
            // 
            // Label57
            // 
            this.Label57.BackColor = Color.Transparent;
            this.Label57.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label57.ForeColor = Color.Black;
            this.Label57.Location = new System.Drawing.Point(216, 24);
            this.Label57.Name = "Label57";
            this.Label57.Size = new System.Drawing.Size(144, 16);
            this.Label57.TabIndex = 73;
            this.Label57.Text = "Last Name or Company";
            // 
            // Label58
            // 
            this.Label58.BackColor = Color.Transparent;
            this.Label58.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label58.ForeColor = Color.Black;
            this.Label58.Location = new System.Drawing.Point(8, 24);
            this.Label58.Name = "Label58";
            this.Label58.Size = new System.Drawing.Size(96, 16);
            this.Label58.TabIndex = 72;
            this.Label58.Text = "First Name";
            // 
            // tblBuySpouseLast
            // 
            this.tblBuySpouseLast.BorderStyle = BorderStyle.FixedSingle;
            this.tblBuySpouseLast.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuySpouseLast.Location = new System.Drawing.Point(216, 40);
            this.tblBuySpouseLast.Name = "tblBuySpouseLast";
            this.tblBuySpouseLast.Size = new System.Drawing.Size(152, 23);
            this.tblBuySpouseLast.TabIndex = 2;
            // 
            // tblBuySpouseFirst
            // 
            this.tblBuySpouseFirst.BorderStyle = BorderStyle.FixedSingle;
            this.tblBuySpouseFirst.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuySpouseFirst.Location = new System.Drawing.Point(8, 40);
            this.tblBuySpouseFirst.Name = "tblBuySpouseFirst";
            this.tblBuySpouseFirst.Size = new System.Drawing.Size(152, 23);
            this.tblBuySpouseFirst.TabIndex = 0;
            // 
            // GroupBox5
            // 
            this.GroupBox5.Anchor = AnchorStyles.Top | AnchorStyles.Left | AnchorStyles.Right;
            this.GroupBox5.BackColor = Color.Transparent;
            this.GroupBox5.Controls.Add(this.tblBuyConAge);
            this.GroupBox5.Controls.Add(this.tblBuyConSSN);
            this.GroupBox5.Controls.Add(this.cmdBuyerSearch);
            this.GroupBox5.Controls.Add(this.tblBuyConOffice);
            this.GroupBox5.Controls.Add(this.tblBuyConPhone);
            this.GroupBox5.Controls.Add(this.Label21);
            this.GroupBox5.Controls.Add(this.tblBuyCurSince);
            this.GroupBox5.Controls.Add(this.Label53);
            this.GroupBox5.Controls.Add(this.tblBuyConDLExp);
            this.GroupBox5.Controls.Add(this.Label25);
            this.GroupBox5.Controls.Add(this.Label26);
            this.GroupBox5.Controls.Add(this.Label52);
            this.GroupBox5.Controls.Add(this.tblBuyConDLState);
            this.GroupBox5.Controls.Add(this.Label47);
            this.GroupBox5.Controls.Add(this.Label46);
            this.GroupBox5.Controls.Add(this.Label45);
            this.GroupBox5.Controls.Add(this.tblBuyConBDay);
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
            this.GroupBox5.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.GroupBox5.ForeColor = Color.Black;
            this.GroupBox5.Location = new System.Drawing.Point(8, 8);
            this.GroupBox5.Name = "GroupBox5";
            this.GroupBox5.Size = new System.Drawing.Size(822, 269);
            this.GroupBox5.TabIndex = 0;
            this.GroupBox5.TabStop = false;
            this.GroupBox5.Text = "Buyer Information";
            // 
            // tblBuyConAge
            // 
            this.tblBuyConAge.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP;
            this.tblBuyConAge.Location = new System.Drawing.Point(684, 34);
            this.tblBuyConAge.Name = "tblBuyConAge";
            this.tblBuyConAge.NullText = "0";
            this.tblBuyConAge.PromptChar = ' ';
            this.tblBuyConAge.RightToLeft = RightToLeft.Yes;
            this.tblBuyConAge.Size = new System.Drawing.Size(59, 24);
            this.tblBuyConAge.TabIndex = 6;
            // 
            // tblBuyConSSN
            // 
            this.tblBuyConSSN.BorderStyle = BorderStyle.FixedSingle;
            this.tblBuyConSSN.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuyConSSN.Location = new System.Drawing.Point(420, 35);
            this.tblBuyConSSN.Mask = "000-00-0000";
            this.tblBuyConSSN.Name = "tblBuyConSSN";
            this.tblBuyConSSN.Size = new System.Drawing.Size(156, 23);
            this.tblBuyConSSN.TabIndex = 4;
            // 
            // cmdBuyerSearch
            // 
            this.cmdBuyerSearch.Cursor = Cursors.Hand;
            this.cmdBuyerSearch.FlatAppearance.BorderSize = 0;
            this.cmdBuyerSearch.FlatStyle = FlatStyle.Popup;
            this.cmdBuyerSearch.ForeColor = Color.Blue;
            this.cmdBuyerSearch.Image = Resources.find;
            this.cmdBuyerSearch.ImageAlign = ContentAlignment.TopCenter;
            this.cmdBuyerSearch.Location = new System.Drawing.Point(582, 83);
            this.cmdBuyerSearch.Margin = new Padding(0);
            this.cmdBuyerSearch.Name = "cmdBuyerSearch";
            this.cmdBuyerSearch.Size = new System.Drawing.Size(161, 91);
            this.cmdBuyerSearch.TabIndex = 19;
            this.cmdBuyerSearch.Text = "Search Buyer Database";
            this.cmdBuyerSearch.TextAlign = ContentAlignment.BottomCenter;
            this.cmdBuyerSearch.Click += new EventHandler(this.cmdBuyerSearch_Click);
            // 
            // tblBuyConOffice
            // 
            this.tblBuyConOffice.BorderStyle = BorderStyle.FixedSingle;
            this.tblBuyConOffice.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuyConOffice.Location = new System.Drawing.Point(441, 235);
            this.tblBuyConOffice.Mask = "(999) 000-0000";
            this.tblBuyConOffice.Name = "tblBuyConOffice";
            this.tblBuyConOffice.Size = new System.Drawing.Size(127, 23);
            this.tblBuyConOffice.TabIndex = 17;
            this.tblBuyConOffice.LostFocus += new EventHandler(this.FillBlueFields);
            // 
            // tblBuyConPhone
            // 
            this.tblBuyConPhone.BorderStyle = BorderStyle.FixedSingle;
            this.tblBuyConPhone.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuyConPhone.Location = new System.Drawing.Point(300, 235);
            this.tblBuyConPhone.Mask = "(999) 000-0000";
            this.tblBuyConPhone.Name = "tblBuyConPhone";
            this.tblBuyConPhone.Size = new System.Drawing.Size(135, 23);
            this.tblBuyConPhone.TabIndex = 16;
            this.tblBuyConPhone.LostFocus += new EventHandler(this.FillBlueFields);
            // 
            // Label21
            // 
            this.Label21.BackColor = Color.Transparent;
            this.Label21.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label21.ForeColor = Color.Black;
            this.Label21.Location = new System.Drawing.Point(6, 195);
            this.Label21.Name = "Label21";
            this.Label21.Size = new System.Drawing.Size(104, 16);
            this.Label21.TabIndex = 92;
            this.Label21.Text = "Date In";
            // 
            // tblBuyCurSince
            // 
            this.tblBuyCurSince.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuyCurSince.Format = DateTimePickerFormat.Short;
            this.tblBuyCurSince.Location = new System.Drawing.Point(118, 193);
            this.tblBuyCurSince.Name = "tblBuyCurSince";
            this.tblBuyCurSince.RightToLeft = RightToLeft.No;
            this.tblBuyCurSince.Size = new System.Drawing.Size(200, 23);
            this.tblBuyCurSince.TabIndex = 12;
            this.tblBuyCurSince.Value = new System.DateTime(2005, 8, 22, 3, 50, 7, 125);
            // 
            // Label53
            // 
            this.Label53.BackColor = Color.Transparent;
            this.Label53.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label53.ForeColor = Color.Black;
            this.Label53.Location = new System.Drawing.Point(198, 219);
            this.Label53.Name = "Label53";
            this.Label53.Size = new System.Drawing.Size(96, 16);
            this.Label53.TabIndex = 90;
            this.Label53.Text = "Exp Date";
            // 
            // tblBuyConDLExp
            // 
            this.tblBuyConDLExp.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuyConDLExp.Format = DateTimePickerFormat.Short;
            this.tblBuyConDLExp.Location = new System.Drawing.Point(198, 235);
            this.tblBuyConDLExp.Name = "tblBuyConDLExp";
            this.tblBuyConDLExp.RightToLeft = RightToLeft.No;
            this.tblBuyConDLExp.Size = new System.Drawing.Size(96, 23);
            this.tblBuyConDLExp.TabIndex = 15;
            this.tblBuyConDLExp.Value = new System.DateTime(2005, 8, 22, 3, 50, 7, 125);
            // 
            // Label25
            // 
            this.Label25.BackColor = Color.Transparent;
            this.Label25.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label25.ForeColor = Color.Black;
            this.Label25.Location = new System.Drawing.Point(438, 219);
            this.Label25.Name = "Label25";
            this.Label25.Size = new System.Drawing.Size(96, 16);
            this.Label25.TabIndex = 88;
            this.Label25.Text = "Office Number";
            // 
            // Label26
            // 
            this.Label26.BackColor = Color.Transparent;
            this.Label26.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label26.ForeColor = Color.Black;
            this.Label26.Location = new System.Drawing.Point(302, 219);
            this.Label26.Name = "Label26";
            this.Label26.Size = new System.Drawing.Size(96, 16);
            this.Label26.TabIndex = 87;
            this.Label26.Text = "Phone Number";
            // 
            // Label52
            // 
            this.Label52.BackColor = Color.Transparent;
            this.Label52.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label52.ForeColor = Color.Black;
            this.Label52.Location = new System.Drawing.Point(134, 219);
            this.Label52.Name = "Label52";
            this.Label52.Size = new System.Drawing.Size(40, 16);
            this.Label52.TabIndex = 84;
            this.Label52.Text = "State";
            // 
            // tblBuyConDLState
            // 
            this.tblBuyConDLState.BorderStyle = BorderStyle.FixedSingle;
            this.tblBuyConDLState.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuyConDLState.Location = new System.Drawing.Point(134, 235);
            this.tblBuyConDLState.Name = "tblBuyConDLState";
            this.tblBuyConDLState.Size = new System.Drawing.Size(56, 23);
            this.tblBuyConDLState.TabIndex = 14;
            // 
            // Label47
            // 
            this.Label47.BackColor = Color.Transparent;
            this.Label47.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label47.ForeColor = Color.Black;
            this.Label47.Location = new System.Drawing.Point(684, 19);
            this.Label47.Name = "Label47";
            this.Label47.Size = new System.Drawing.Size(40, 16);
            this.Label47.TabIndex = 72;
            this.Label47.Text = "Age";
            // 
            // Label46
            // 
            this.Label46.BackColor = Color.Transparent;
            this.Label46.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label46.ForeColor = Color.Black;
            this.Label46.Location = new System.Drawing.Point(582, 19);
            this.Label46.Name = "Label46";
            this.Label46.Size = new System.Drawing.Size(96, 16);
            this.Label46.TabIndex = 70;
            this.Label46.Text = "Birth Date";
            // 
            // Label45
            // 
            this.Label45.BackColor = Color.Transparent;
            this.Label45.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label45.ForeColor = Color.Black;
            this.Label45.Location = new System.Drawing.Point(422, 19);
            this.Label45.Name = "Label45";
            this.Label45.Size = new System.Drawing.Size(136, 16);
            this.Label45.TabIndex = 69;
            this.Label45.Text = "Social Security #";
            // 
            // tblBuyConBDay
            // 
            this.tblBuyConBDay.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuyConBDay.Format = DateTimePickerFormat.Short;
            this.tblBuyConBDay.Location = new System.Drawing.Point(582, 35);
            this.tblBuyConBDay.Name = "tblBuyConBDay";
            this.tblBuyConBDay.RightToLeft = RightToLeft.No;
            this.tblBuyConBDay.Size = new System.Drawing.Size(96, 23);
            this.tblBuyConBDay.TabIndex = 5;
            this.tblBuyConBDay.Value = new System.DateTime(2005, 8, 22, 3, 50, 7, 125);
            this.tblBuyConBDay.ValueChanged += new EventHandler(this.tblBuyConBDay_ValueChanged);
            // 
            // Label44
            // 
            this.Label44.BackColor = Color.Transparent;
            this.Label44.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label44.ForeColor = Color.Black;
            this.Label44.Location = new System.Drawing.Point(374, 19);
            this.Label44.Name = "Label44";
            this.Label44.Size = new System.Drawing.Size(40, 16);
            this.Label44.TabIndex = 66;
            this.Label44.Text = "Jr/Sr";
            // 
            // tblBuyConJrSr
            // 
            this.tblBuyConJrSr.BorderStyle = BorderStyle.FixedSingle;
            this.tblBuyConJrSr.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuyConJrSr.Location = new System.Drawing.Point(374, 35);
            this.tblBuyConJrSr.Name = "tblBuyConJrSr";
            this.tblBuyConJrSr.Size = new System.Drawing.Size(40, 23);
            this.tblBuyConJrSr.TabIndex = 3;
            // 
            // Label18
            // 
            this.Label18.BackColor = Color.Transparent;
            this.Label18.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label18.ForeColor = Color.Black;
            this.Label18.Location = new System.Drawing.Point(166, 19);
            this.Label18.Name = "Label18";
            this.Label18.Size = new System.Drawing.Size(40, 16);
            this.Label18.TabIndex = 64;
            this.Label18.Text = "MI";
            // 
            // tblBuyConMI
            // 
            this.tblBuyConMI.BorderStyle = BorderStyle.FixedSingle;
            this.tblBuyConMI.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.tblBuyConMI.Location = new System.Drawing.Point(166, 35);
            this.tblBuyConMI.Name = "tblBuyConMI";
            this.tblBuyConMI.Size = new System.Drawing.Size(40, 23);
            this.tblBuyConMI.TabIndex = 1;
            // 
            // Label6
            // 
            this.Label6.BackColor = Color.Transparent;
            this.Label6.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label6.ForeColor = Color.Black;
            this.Label6.Location = new System.Drawing.Point(6, 107);
            this.Label6.Name = "Label6";
            this.Label6.Size = new System.Drawing.Size(96, 16);
            this.Label6.TabIndex = 62;
            this.Label6.Text = "Address Cont.";
            // 
            // Label22
            // 
            this.Label22.BackColor = Color.Transparent;
            this.Label22.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label22.ForeColor = Color.Black;
            this.Label22.Location = new System.Drawing.Point(6, 219);
            this.Label22.Name = "Label22";
            this.Label22.Size = new System.Drawing.Size(96, 16);
            this.Label22.TabIndex = 59;
            this.Label22.Text = "Drivers License";
            // 
            // Label23
            // 
            this.Label23.BackColor = Color.Transparent;
            this.Label23.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label23.ForeColor = Color.Black;
            this.Label23.Location = new System.Drawing.Point(574, 219);
            this.Label23.Name = "Label23";
            this.Label23.Size = new System.Drawing.Size(96, 16);
            this.Label23.TabIndex = 58;
            this.Label23.Text = "Email Addr";
            // 
            // Label29
            // 
            this.Label29.BackColor = Color.Transparent;
            this.Label29.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            this.Label29.ForeColor = Color.Black;
            this.Label29.Location = new System.Drawing.Point(230, 147);
            this.Label29.Name = "Label29";
            this.Label29.Size = new System.Drawing.Size(96, 16);
            this.Label29.TabIndex = 54;
            this.Label29.Text = "Postal";
            // 
            // Label38
            // 
            this.Label38.BackColor = Color.Transparent;
            this.InitializeComponentPart2();
            this.InitializeComponentPart3();
            this.InitializeComponentPart4();
            this.InitializeComponentPart5();
            this.InitializeComponentPart6();
        }
    }
}
