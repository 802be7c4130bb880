Imports PureComponents.NicePanel
Imports Infragistics.Win.UltraWinGrid
Partial Public Class frmDealRecap
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDealRecap))
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.npDealRecap = New PureComponents.NicePanel.NicePanel
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.chkFlatReserve = New System.Windows.Forms.CheckBox
        Me.txtAllowAHDisability = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtAllowCreditLife = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtAllowFinChrg = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtDealRecapBankDisc = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtDealRecapDealerPack = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtAllowGapIns = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtAllowSvrContract2 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtAllowSvrContract1 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtAllowVehIns = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtAllowFlatAmt = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtAllowPaidOther = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtACVTradeIn2 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtACVTradeIn1 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtDealRecapStatus = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.txtDealRecapAddOn = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtDealRecapAPR = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.txtRecapDate = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtDealRecapGrossProfit = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtDealRecapTotalGross = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtDealRecapFIGross = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtDealRecapReserve = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtDealRecapSalesGross = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtDealRecapDealerFees = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtDealRecapCommGross = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtDealRecapVehGross = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.cmdAccessories = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtCostRateReconTotal = New System.Windows.Forms.TextBox
        Me.txtCostRateVehicle = New System.Windows.Forms.TextBox
        Me.txtSalesAmtVehicle = New System.Windows.Forms.TextBox
        Me.txtVehProfit = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtDealRecapPaidOther = New System.Windows.Forms.TextBox
        Me.txtDealRecapAccess = New System.Windows.Forms.TextBox
        Me.txtDealRecapTradeIn2 = New System.Windows.Forms.TextBox
        Me.txtDealRecapTradeIn1 = New System.Windows.Forms.TextBox
        Me.txtDealRecapFinChrg = New System.Windows.Forms.TextBox
        Me.txtDealRecapGAPIns = New System.Windows.Forms.TextBox
        Me.txtDealRecapSrvContract2 = New System.Windows.Forms.TextBox
        Me.txtDealRecapSrvContract1 = New System.Windows.Forms.TextBox
        Me.txtDealRecapVehIns = New System.Windows.Forms.TextBox
        Me.txtDealRecapAHDisability = New System.Windows.Forms.TextBox
        Me.txtDealRecapCreditLife = New System.Windows.Forms.TextBox
        Me.txtAllowAcces = New System.Windows.Forms.TextBox
        Me.txtAllowTradeIn2 = New System.Windows.Forms.TextBox
        Me.txtAllowTradeIn1 = New System.Windows.Forms.TextBox
        Me.txtACVFinChrg = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtACVGapIns = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtACVSrvContract2 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtACVSrvContract1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtACVVehIns = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtACVAHDisability = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtACVCreditLife = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtACVPaidOther = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtACVAcces = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.npDealCommission = New PureComponents.NicePanel.NicePanel
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdCalcCloser2 = New System.Windows.Forms.Button
        Me.cmdCalcCloser1 = New System.Windows.Forms.Button
        Me.cmdCalcSales2 = New System.Windows.Forms.Button
        Me.cmdCalcSales1 = New System.Windows.Forms.Button
        Me.txtCommCloser2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtCommCloser1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtCommSalesRep2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtCommSalesRep1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtCommFlatCloser2 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtCommFlatCloser1 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtCommFlatSalesRep2 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtCommFlatSalesRep1 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtCommAmtTotal = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.txtCommAmtSalesRep1 = New System.Windows.Forms.TextBox
        Me.txtCommAmtCloser2 = New System.Windows.Forms.TextBox
        Me.txtCommAmtCloser1 = New System.Windows.Forms.TextBox
        Me.txtCommAmtSalesRep2 = New System.Windows.Forms.TextBox
        Me.cboCloser2 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label50 = New System.Windows.Forms.Label
        Me.cboCloser1 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label49 = New System.Windows.Forms.Label
        Me.cboSalesRep2 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label48 = New System.Windows.Forms.Label
        Me.cboSalesRep1 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label47 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtCommGAPIns = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtCommPaidOther = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtCommServiceContract2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtCommServiceContract1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtCommVehIns = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtCommAHDisability = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtCommCreditLife = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtCommFinChrg = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.cboFIManager = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtCommTotalFIComm = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtBackEndCreditLife = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtBackEndAHDisability = New System.Windows.Forms.TextBox
        Me.txtAmountPaidOther = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtBackEndVehIns = New System.Windows.Forms.TextBox
        Me.txtBackEndPaidOther = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtBackEndServiceContract1 = New System.Windows.Forms.TextBox
        Me.txtAmountFinChrg = New System.Windows.Forms.TextBox
        Me.txtBackEndServiceContract2 = New System.Windows.Forms.TextBox
        Me.txtAmountGAPIns = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtAmountServiceContract2 = New System.Windows.Forms.TextBox
        Me.txtBackEndGapInsurance = New System.Windows.Forms.TextBox
        Me.txtAmountServiceContract1 = New System.Windows.Forms.TextBox
        Me.txtAmountVehIns = New System.Windows.Forms.TextBox
        Me.txtAmountAHDisability = New System.Windows.Forms.TextBox
        Me.txtAmountCreditLife = New System.Windows.Forms.TextBox
        Me.txtBackEndFinChrg = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.npDealClosing = New PureComponents.NicePanel.NicePanel
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.Label70 = New System.Windows.Forms.Label
        Me.txtSummaryNetProfit = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.txtSummaryTotalGross = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.txtSummaryTotalComm = New System.Windows.Forms.TextBox
        Me.txtSummaryBankDiscount = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtSummarySalesComm = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.txtSummarySalesProfit = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.txtSummaryFIGross = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.txtSummaryFIComm = New System.Windows.Forms.TextBox
        Me.txtSummaryFIProfit = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.txtSummarySalesGross = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.utDealRecap = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraTabSharedControlsPage3 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.pnCustomerInfo3 = New System.Windows.Forms.Panel
        Me.cmdSaveSold = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.npDealRecapMain = New PureComponents.NicePanel.NicePanel
        Me.pnCustomerInfo1 = New System.Windows.Forms.Panel
        Me.txtFIManager = New System.Windows.Forms.TextBox
        Me.txtCloser2 = New System.Windows.Forms.TextBox
        Me.txtCloser1 = New System.Windows.Forms.TextBox
        Me.txtSalesMan2 = New System.Windows.Forms.TextBox
        Me.txtSalesMan1 = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl6.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.npDealRecap.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.txtAllowAHDisability, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAllowCreditLife, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAllowFinChrg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDealRecapBankDisc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDealRecapDealerPack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAllowGapIns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAllowSvrContract2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAllowSvrContract1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAllowVehIns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAllowFlatAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAllowPaidOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtACVTradeIn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtACVTradeIn1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl7.SuspendLayout()
        Me.npDealCommission.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtCommCloser2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommCloser1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommSalesRep2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommSalesRep1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommFlatCloser2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommFlatCloser1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommFlatSalesRep2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommFlatSalesRep1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCloser2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCloser1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSalesRep2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSalesRep1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtCommGAPIns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommPaidOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommServiceContract2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommServiceContract1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommVehIns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommAHDisability, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommCreditLife, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommFinChrg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFIManager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl8.SuspendLayout()
        Me.npDealClosing.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.utDealRecap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utDealRecap.SuspendLayout()
        Me.pnCustomerInfo3.SuspendLayout()
        Me.npDealRecapMain.SuspendLayout()
        Me.pnCustomerInfo1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.Panel10)
        Me.UltraTabPageControl6.Controls.Add(Me.Panel9)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(768, 567)
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.npDealRecap)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(768, 567)
        Me.Panel10.TabIndex = 1
        '
        'npDealRecap
        '
        Me.npDealRecap.BackColor = System.Drawing.Color.Transparent
        Me.npDealRecap.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.npDealRecap.ContainerImage = ContainerImage1
        Me.npDealRecap.ContextMenuButton = False
        Me.npDealRecap.Controls.Add(Me.Panel18)
        Me.npDealRecap.Controls.Add(Me.Panel17)
        Me.npDealRecap.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.npDealRecap.FooterImage = HeaderImage1
        Me.npDealRecap.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npDealRecap.FooterVisible = False
        Me.npDealRecap.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.npDealRecap.HeaderImage = HeaderImage2
        Me.npDealRecap.HeaderText = "Deal Recap"
        Me.npDealRecap.IsExpanded = True
        Me.npDealRecap.Location = New System.Drawing.Point(0, 0)
        Me.npDealRecap.Name = "npDealRecap"
        Me.npDealRecap.OriginalFooterVisible = False
        Me.npDealRecap.OriginalHeight = 0
        Me.npDealRecap.Resizable = False
        Me.npDealRecap.Size = New System.Drawing.Size(768, 567)
        ContainerStyle1.BackColor = System.Drawing.SystemColors.ActiveBorder
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.None
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.SystemColors.ActiveBorder
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Flat
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Generic
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle4
        Me.npDealRecap.Style = PanelStyle1
        Me.npDealRecap.TabIndex = 4
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel18.Controls.Add(Me.chkFlatReserve)
        Me.Panel18.Controls.Add(Me.txtAllowAHDisability)
        Me.Panel18.Controls.Add(Me.txtAllowCreditLife)
        Me.Panel18.Controls.Add(Me.txtAllowFinChrg)
        Me.Panel18.Controls.Add(Me.txtDealRecapBankDisc)
        Me.Panel18.Controls.Add(Me.txtDealRecapDealerPack)
        Me.Panel18.Controls.Add(Me.txtAllowGapIns)
        Me.Panel18.Controls.Add(Me.txtAllowSvrContract2)
        Me.Panel18.Controls.Add(Me.txtAllowSvrContract1)
        Me.Panel18.Controls.Add(Me.txtAllowVehIns)
        Me.Panel18.Controls.Add(Me.txtAllowFlatAmt)
        Me.Panel18.Controls.Add(Me.txtAllowPaidOther)
        Me.Panel18.Controls.Add(Me.txtACVTradeIn2)
        Me.Panel18.Controls.Add(Me.txtACVTradeIn1)
        Me.Panel18.Controls.Add(Me.Label60)
        Me.Panel18.Controls.Add(Me.txtDealRecapStatus)
        Me.Panel18.Controls.Add(Me.Label59)
        Me.Panel18.Controls.Add(Me.txtDealRecapAddOn)
        Me.Panel18.Controls.Add(Me.Label58)
        Me.Panel18.Controls.Add(Me.txtDealRecapAPR)
        Me.Panel18.Controls.Add(Me.Label57)
        Me.Panel18.Controls.Add(Me.txtRecapDate)
        Me.Panel18.Controls.Add(Me.Label56)
        Me.Panel18.Controls.Add(Me.txtDealRecapGrossProfit)
        Me.Panel18.Controls.Add(Me.Label39)
        Me.Panel18.Controls.Add(Me.Label36)
        Me.Panel18.Controls.Add(Me.txtDealRecapTotalGross)
        Me.Panel18.Controls.Add(Me.Label37)
        Me.Panel18.Controls.Add(Me.txtDealRecapFIGross)
        Me.Panel18.Controls.Add(Me.Label38)
        Me.Panel18.Controls.Add(Me.Label35)
        Me.Panel18.Controls.Add(Me.Label34)
        Me.Panel18.Controls.Add(Me.txtDealRecapReserve)
        Me.Panel18.Controls.Add(Me.Label32)
        Me.Panel18.Controls.Add(Me.Label33)
        Me.Panel18.Controls.Add(Me.txtDealRecapSalesGross)
        Me.Panel18.Controls.Add(Me.Label31)
        Me.Panel18.Controls.Add(Me.txtDealRecapDealerFees)
        Me.Panel18.Controls.Add(Me.Label30)
        Me.Panel18.Controls.Add(Me.txtDealRecapCommGross)
        Me.Panel18.Controls.Add(Me.Label29)
        Me.Panel18.Controls.Add(Me.Label26)
        Me.Panel18.Controls.Add(Me.Label27)
        Me.Panel18.Controls.Add(Me.txtDealRecapVehGross)
        Me.Panel18.Controls.Add(Me.Label28)
        Me.Panel18.Controls.Add(Me.Label25)
        Me.Panel18.Controls.Add(Me.Label24)
        Me.Panel18.Controls.Add(Me.Label23)
        Me.Panel18.Controls.Add(Me.cmdAccessories)
        Me.Panel18.Controls.Add(Me.Label15)
        Me.Panel18.Controls.Add(Me.txtCostRateReconTotal)
        Me.Panel18.Controls.Add(Me.txtCostRateVehicle)
        Me.Panel18.Controls.Add(Me.txtSalesAmtVehicle)
        Me.Panel18.Controls.Add(Me.txtVehProfit)
        Me.Panel18.Controls.Add(Me.Label12)
        Me.Panel18.Controls.Add(Me.Label11)
        Me.Panel18.Controls.Add(Me.Label10)
        Me.Panel18.Controls.Add(Me.txtDealRecapPaidOther)
        Me.Panel18.Controls.Add(Me.txtDealRecapAccess)
        Me.Panel18.Controls.Add(Me.txtDealRecapTradeIn2)
        Me.Panel18.Controls.Add(Me.txtDealRecapTradeIn1)
        Me.Panel18.Controls.Add(Me.txtDealRecapFinChrg)
        Me.Panel18.Controls.Add(Me.txtDealRecapGAPIns)
        Me.Panel18.Controls.Add(Me.txtDealRecapSrvContract2)
        Me.Panel18.Controls.Add(Me.txtDealRecapSrvContract1)
        Me.Panel18.Controls.Add(Me.txtDealRecapVehIns)
        Me.Panel18.Controls.Add(Me.txtDealRecapAHDisability)
        Me.Panel18.Controls.Add(Me.txtDealRecapCreditLife)
        Me.Panel18.Controls.Add(Me.txtAllowAcces)
        Me.Panel18.Controls.Add(Me.txtAllowTradeIn2)
        Me.Panel18.Controls.Add(Me.txtAllowTradeIn1)
        Me.Panel18.Controls.Add(Me.txtACVFinChrg)
        Me.Panel18.Controls.Add(Me.Label9)
        Me.Panel18.Controls.Add(Me.txtACVGapIns)
        Me.Panel18.Controls.Add(Me.Label7)
        Me.Panel18.Controls.Add(Me.txtACVSrvContract2)
        Me.Panel18.Controls.Add(Me.Label8)
        Me.Panel18.Controls.Add(Me.txtACVSrvContract1)
        Me.Panel18.Controls.Add(Me.Label5)
        Me.Panel18.Controls.Add(Me.txtACVVehIns)
        Me.Panel18.Controls.Add(Me.Label6)
        Me.Panel18.Controls.Add(Me.Label4)
        Me.Panel18.Controls.Add(Me.txtACVAHDisability)
        Me.Panel18.Controls.Add(Me.Label3)
        Me.Panel18.Controls.Add(Me.txtACVCreditLife)
        Me.Panel18.Controls.Add(Me.Label2)
        Me.Panel18.Controls.Add(Me.txtACVPaidOther)
        Me.Panel18.Controls.Add(Me.Label1)
        Me.Panel18.Controls.Add(Me.Label14)
        Me.Panel18.Controls.Add(Me.txtACVAcces)
        Me.Panel18.Controls.Add(Me.Label13)
        Me.Panel18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(0, 26)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(768, 541)
        Me.Panel18.TabIndex = 1
        '
        'chkFlatReserve
        '
        Me.chkFlatReserve.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkFlatReserve.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFlatReserve.Location = New System.Drawing.Point(4, 328)
        Me.chkFlatReserve.Name = "chkFlatReserve"
        Me.chkFlatReserve.Size = New System.Drawing.Size(233, 22)
        Me.chkFlatReserve.TabIndex = 113
        Me.chkFlatReserve.Text = "Use Flat Reserve Amount"
        Me.chkFlatReserve.UseVisualStyleBackColor = True
        '
        'txtAllowAHDisability
        '
        Me.txtAllowAHDisability.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllowAHDisability.FormatString = ""
        Me.txtAllowAHDisability.Location = New System.Drawing.Point(243, 386)
        Me.txtAllowAHDisability.MaskInput = "nnn.nnn%"
        Me.txtAllowAHDisability.Name = "txtAllowAHDisability"
        Me.txtAllowAHDisability.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txtAllowAHDisability.PromptChar = " "c
        Me.txtAllowAHDisability.Size = New System.Drawing.Size(104, 24)
        Me.txtAllowAHDisability.TabIndex = 6
        '
        'txtAllowCreditLife
        '
        Me.txtAllowCreditLife.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllowCreditLife.FormatString = ""
        Me.txtAllowCreditLife.Location = New System.Drawing.Point(243, 356)
        Me.txtAllowCreditLife.MaskInput = "nnn.nnn%"
        Me.txtAllowCreditLife.Name = "txtAllowCreditLife"
        Me.txtAllowCreditLife.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txtAllowCreditLife.PromptChar = " "c
        Me.txtAllowCreditLife.Size = New System.Drawing.Size(104, 24)
        Me.txtAllowCreditLife.TabIndex = 5
        '
        'txtAllowFinChrg
        '
        Me.txtAllowFinChrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllowFinChrg.FormatString = ""
        Me.txtAllowFinChrg.Location = New System.Drawing.Point(243, 298)
        Me.txtAllowFinChrg.MaskInput = "nnn.nnn%"
        Me.txtAllowFinChrg.Name = "txtAllowFinChrg"
        Me.txtAllowFinChrg.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txtAllowFinChrg.PromptChar = " "c
        Me.txtAllowFinChrg.Size = New System.Drawing.Size(104, 24)
        Me.txtAllowFinChrg.TabIndex = 3
        '
        'txtDealRecapBankDisc
        '
        Me.txtDealRecapBankDisc.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Me.txtDealRecapBankDisc.AlwaysInEditMode = True
        Me.txtDealRecapBankDisc.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtDealRecapBankDisc.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtDealRecapBankDisc.FlatMode = True
        Me.txtDealRecapBankDisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapBankDisc.Location = New System.Drawing.Point(645, 129)
        Me.txtDealRecapBankDisc.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDealRecapBankDisc.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtDealRecapBankDisc.Name = "txtDealRecapBankDisc"
        Me.txtDealRecapBankDisc.PromptChar = " "c
        Me.txtDealRecapBankDisc.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDealRecapBankDisc.Size = New System.Drawing.Size(104, 22)
        Me.txtDealRecapBankDisc.TabIndex = 12
        '
        'txtDealRecapDealerPack
        '
        Me.txtDealRecapDealerPack.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Me.txtDealRecapDealerPack.AlwaysInEditMode = True
        Me.txtDealRecapDealerPack.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtDealRecapDealerPack.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtDealRecapDealerPack.FlatMode = True
        Me.txtDealRecapDealerPack.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapDealerPack.Location = New System.Drawing.Point(645, 100)
        Me.txtDealRecapDealerPack.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDealRecapDealerPack.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtDealRecapDealerPack.Name = "txtDealRecapDealerPack"
        Me.txtDealRecapDealerPack.PromptChar = " "c
        Me.txtDealRecapDealerPack.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDealRecapDealerPack.Size = New System.Drawing.Size(104, 22)
        Me.txtDealRecapDealerPack.TabIndex = 11
        '
        'txtAllowGapIns
        '
        Me.txtAllowGapIns.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Me.txtAllowGapIns.AlwaysInEditMode = True
        Me.txtAllowGapIns.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtAllowGapIns.FlatMode = True
        Me.txtAllowGapIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllowGapIns.Location = New System.Drawing.Point(243, 502)
        Me.txtAllowGapIns.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAllowGapIns.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtAllowGapIns.Name = "txtAllowGapIns"
        Me.txtAllowGapIns.PromptChar = " "c
        Me.txtAllowGapIns.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAllowGapIns.Size = New System.Drawing.Size(104, 22)
        Me.txtAllowGapIns.TabIndex = 10
        '
        'txtAllowSvrContract2
        '
        Me.txtAllowSvrContract2.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Me.txtAllowSvrContract2.AlwaysInEditMode = True
        Me.txtAllowSvrContract2.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtAllowSvrContract2.FlatMode = True
        Me.txtAllowSvrContract2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllowSvrContract2.Location = New System.Drawing.Point(243, 473)
        Me.txtAllowSvrContract2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAllowSvrContract2.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtAllowSvrContract2.Name = "txtAllowSvrContract2"
        Me.txtAllowSvrContract2.PromptChar = " "c
        Me.txtAllowSvrContract2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAllowSvrContract2.Size = New System.Drawing.Size(104, 22)
        Me.txtAllowSvrContract2.TabIndex = 9
        '
        'txtAllowSvrContract1
        '
        Me.txtAllowSvrContract1.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Me.txtAllowSvrContract1.AlwaysInEditMode = True
        Me.txtAllowSvrContract1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtAllowSvrContract1.FlatMode = True
        Me.txtAllowSvrContract1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllowSvrContract1.Location = New System.Drawing.Point(243, 444)
        Me.txtAllowSvrContract1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAllowSvrContract1.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtAllowSvrContract1.Name = "txtAllowSvrContract1"
        Me.txtAllowSvrContract1.PromptChar = " "c
        Me.txtAllowSvrContract1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAllowSvrContract1.Size = New System.Drawing.Size(104, 22)
        Me.txtAllowSvrContract1.TabIndex = 8
        '
        'txtAllowVehIns
        '
        Me.txtAllowVehIns.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Me.txtAllowVehIns.AlwaysInEditMode = True
        Me.txtAllowVehIns.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtAllowVehIns.FlatMode = True
        Me.txtAllowVehIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllowVehIns.Location = New System.Drawing.Point(243, 415)
        Me.txtAllowVehIns.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAllowVehIns.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtAllowVehIns.Name = "txtAllowVehIns"
        Me.txtAllowVehIns.PromptChar = " "c
        Me.txtAllowVehIns.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAllowVehIns.Size = New System.Drawing.Size(104, 22)
        Me.txtAllowVehIns.TabIndex = 7
        '
        'txtAllowFlatAmt
        '
        Me.txtAllowFlatAmt.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Me.txtAllowFlatAmt.AlwaysInEditMode = True
        Me.txtAllowFlatAmt.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtAllowFlatAmt.FlatMode = True
        Me.txtAllowFlatAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllowFlatAmt.Location = New System.Drawing.Point(243, 327)
        Me.txtAllowFlatAmt.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAllowFlatAmt.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtAllowFlatAmt.Name = "txtAllowFlatAmt"
        Me.txtAllowFlatAmt.PromptChar = " "c
        Me.txtAllowFlatAmt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAllowFlatAmt.Size = New System.Drawing.Size(104, 22)
        Me.txtAllowFlatAmt.TabIndex = 4
        '
        'txtAllowPaidOther
        '
        Me.txtAllowPaidOther.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtAllowPaidOther.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtAllowPaidOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllowPaidOther.Location = New System.Drawing.Point(243, 243)
        Me.txtAllowPaidOther.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAllowPaidOther.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtAllowPaidOther.Name = "txtAllowPaidOther"
        Me.txtAllowPaidOther.PromptChar = " "c
        Me.txtAllowPaidOther.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAllowPaidOther.Size = New System.Drawing.Size(104, 22)
        Me.txtAllowPaidOther.TabIndex = 2
        '
        'txtACVTradeIn2
        '
        Me.txtACVTradeIn2.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Me.txtACVTradeIn2.AlwaysInEditMode = True
        Me.txtACVTradeIn2.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtACVTradeIn2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtACVTradeIn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACVTradeIn2.Location = New System.Drawing.Point(133, 184)
        Me.txtACVTradeIn2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtACVTradeIn2.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtACVTradeIn2.Name = "txtACVTradeIn2"
        Me.txtACVTradeIn2.PromptChar = " "c
        Me.txtACVTradeIn2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtACVTradeIn2.Size = New System.Drawing.Size(104, 22)
        Me.txtACVTradeIn2.TabIndex = 1
        '
        'txtACVTradeIn1
        '
        Me.txtACVTradeIn1.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Me.txtACVTradeIn1.AlwaysInEditMode = True
        Me.txtACVTradeIn1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtACVTradeIn1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtACVTradeIn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACVTradeIn1.Location = New System.Drawing.Point(133, 156)
        Me.txtACVTradeIn1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtACVTradeIn1.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtACVTradeIn1.Name = "txtACVTradeIn1"
        Me.txtACVTradeIn1.PromptChar = " "c
        Me.txtACVTradeIn1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtACVTradeIn1.ShowInkButton = Infragistics.Win.ShowInkButton.Always
        Me.txtACVTradeIn1.Size = New System.Drawing.Size(104, 22)
        Me.txtACVTradeIn1.TabIndex = 0
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(520, 6)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(90, 24)
        Me.Label60.TabIndex = 112
        Me.Label60.Text = "Status"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDealRecapStatus
        '
        Me.txtDealRecapStatus.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapStatus.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapStatus.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapStatus.Location = New System.Drawing.Point(616, 7)
        Me.txtDealRecapStatus.Name = "txtDealRecapStatus"
        Me.txtDealRecapStatus.ReadOnly = True
        Me.txtDealRecapStatus.Size = New System.Drawing.Size(133, 23)
        Me.txtDealRecapStatus.TabIndex = 111
        Me.txtDealRecapStatus.TabStop = False
        Me.txtDealRecapStatus.Text = "Pending"
        Me.txtDealRecapStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(347, 6)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(90, 24)
        Me.Label59.TabIndex = 110
        Me.Label59.Text = "Add-On %"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDealRecapAddOn
        '
        Me.txtDealRecapAddOn.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapAddOn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapAddOn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapAddOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapAddOn.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapAddOn.Location = New System.Drawing.Point(432, 7)
        Me.txtDealRecapAddOn.Name = "txtDealRecapAddOn"
        Me.txtDealRecapAddOn.ReadOnly = True
        Me.txtDealRecapAddOn.Size = New System.Drawing.Size(78, 23)
        Me.txtDealRecapAddOn.TabIndex = 109
        Me.txtDealRecapAddOn.TabStop = False
        Me.txtDealRecapAddOn.Text = "0.000%"
        Me.txtDealRecapAddOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(190, 7)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(65, 24)
        Me.Label58.TabIndex = 108
        Me.Label58.Text = "APR %"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDealRecapAPR
        '
        Me.txtDealRecapAPR.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapAPR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapAPR.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapAPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapAPR.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapAPR.Location = New System.Drawing.Point(261, 7)
        Me.txtDealRecapAPR.Name = "txtDealRecapAPR"
        Me.txtDealRecapAPR.ReadOnly = True
        Me.txtDealRecapAPR.Size = New System.Drawing.Size(78, 23)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
