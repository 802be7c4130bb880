Partial Public Class frmSystemDefaults
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        ContainerStyle4 = New PureComponents.NicePanel.ContainerStyle
        PanelHeaderStyle1 = New PureComponents.NicePanel.PanelHeaderStyle
        PanelHeaderStyle2 = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab(True)
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.gbSellerFees = New System.Windows.Forms.GroupBox
        Me.txtFilingFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtTitleFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtSmogCert = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtDealerSmog = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtDocFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.gbDMVFees = New System.Windows.Forms.GroupBox
        Me.txtDocStampFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtSmogExemption = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtTireWasteFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtWeightFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtRegFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtLicenseFee = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtLocalTaxCeilingAmt = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtLuxuryTaxFloorAmt = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.cboTradeTaxable = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboPaidOthersTaxable = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboMiscTaxable = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboWarrantyTaxable = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtLocalTaxRate = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtLuxuryTaxRate = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtTaxRebateRate = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtDefOtherTaxRate = New System.Windows.Forms.TextBox
        Me.txtDefStateTaxRate = New System.Windows.Forms.TextBox
        Me.txtDefTaxRate = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtDealerPackAmt = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.cboAutoStockNumber = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboNewUsed = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboInventoryType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboVehicleType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtStartStockNumber = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtLoanTerm = New System.Windows.Forms.TextBox
        Me.cboCrgIntOnPrePaid = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboAllowPrePaidFinance = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboCalculateOddDays = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboInterestType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboPaymentRoundingType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboDefaultLender = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboDefaultDealType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboPayPeriod = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtDefInterestRate = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtFirstDueIn = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.npSystemDefaults = New PureComponents.NicePanel.NicePanel
        Me.pnSystemDefaults3 = New System.Windows.Forms.Panel
        Me.utcSystemDefaults = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.pnSystemDefaults2 = New System.Windows.Forms.Panel
        Me.pnSystemDefaults1 = New System.Windows.Forms.Panel
        Me.pnSystemDefaults = New System.Windows.Forms.Panel
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.UltraTabPageControl1.SuspendLayout()
        Me.gbSellerFees.SuspendLayout()
        CType(Me.txtFilingFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitleFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSmogCert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDealerSmog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDocFee, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbDMVFees.SuspendLayout()
        CType(Me.txtDocStampFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSmogExemption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTireWasteFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeightFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegFee, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.txtLocalTaxCeilingAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLuxuryTaxFloorAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTradeTaxable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPaidOthersTaxable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMiscTaxable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboWarrantyTaxable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.txtDealerPackAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAutoStockNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNewUsed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInventoryType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVehicleType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.cboCrgIntOnPrePaid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAllowPrePaidFinance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCalculateOddDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInterestType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPaymentRoundingType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDefaultLender, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDefaultDealType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPayPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npSystemDefaults.SuspendLayout()
        Me.pnSystemDefaults3.SuspendLayout()
        CType(Me.utcSystemDefaults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcSystemDefaults.SuspendLayout()
        Me.UltraTabSharedControlsPage1.SuspendLayout()
        Me.pnSystemDefaults.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.gbSellerFees)
        Me.UltraTabPageControl1.Controls.Add(Me.gbDMVFees)
        Me.UltraTabPageControl1.Controls.Add(Me.pnSystemDefaults)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(714, 341)
        '
        'gbSellerFees
        '
        Me.gbSellerFees.BackColor = System.Drawing.Color.Transparent
        Me.gbSellerFees.Controls.Add(Me.txtFilingFee)
        Me.gbSellerFees.Controls.Add(Me.txtTitleFee)
        Me.gbSellerFees.Controls.Add(Me.txtSmogCert)
        Me.gbSellerFees.Controls.Add(Me.txtDealerSmog)
        Me.gbSellerFees.Controls.Add(Me.txtDocFee)
        Me.gbSellerFees.Controls.Add(Me.Label1)
        Me.gbSellerFees.Controls.Add(Me.Label2)
        Me.gbSellerFees.Controls.Add(Me.Label3)
        Me.gbSellerFees.Controls.Add(Me.Label5)
        Me.gbSellerFees.Controls.Add(Me.Label8)
        Me.gbSellerFees.Location = New System.Drawing.Point(402, 8)
        Me.gbSellerFees.Name = "gbSellerFees"
        Me.gbSellerFees.Size = New System.Drawing.Size(308, 263)
        Me.gbSellerFees.TabIndex = 1
        Me.gbSellerFees.TabStop = False
        Me.gbSellerFees.Text = "Seller Fees"
        '
        'txtFilingFee
        '
        Me.txtFilingFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtFilingFee.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtFilingFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFilingFee.Location = New System.Drawing.Point(159, 135)
        Me.txtFilingFee.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFilingFee.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtFilingFee.Name = "txtFilingFee"
        Me.txtFilingFee.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtFilingFee.Size = New System.Drawing.Size(136, 22)
        Me.txtFilingFee.TabIndex = 4
        '
        'txtTitleFee
        '
        Me.txtTitleFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTitleFee.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtTitleFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitleFee.Location = New System.Drawing.Point(159, 106)
        Me.txtTitleFee.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTitleFee.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtTitleFee.Name = "txtTitleFee"
        Me.txtTitleFee.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTitleFee.Size = New System.Drawing.Size(136, 22)
        Me.txtTitleFee.TabIndex = 3
        '
        'txtSmogCert
        '
        Me.txtSmogCert.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtSmogCert.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtSmogCert.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmogCert.Location = New System.Drawing.Point(159, 77)
        Me.txtSmogCert.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSmogCert.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtSmogCert.Name = "txtSmogCert"
        Me.txtSmogCert.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtSmogCert.Size = New System.Drawing.Size(136, 22)
        Me.txtSmogCert.TabIndex = 2
        '
        'txtDealerSmog
        '
        Me.txtDealerSmog.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtDealerSmog.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtDealerSmog.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealerSmog.Location = New System.Drawing.Point(159, 48)
        Me.txtDealerSmog.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDealerSmog.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtDealerSmog.Name = "txtDealerSmog"
        Me.txtDealerSmog.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtDealerSmog.Size = New System.Drawing.Size(136, 22)
        Me.txtDealerSmog.TabIndex = 1
        '
        'txtDocFee
        '
        Me.txtDocFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtDocFee.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtDocFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocFee.Location = New System.Drawing.Point(159, 19)
        Me.txtDocFee.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDocFee.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtDocFee.Name = "txtDocFee"
        Me.txtDocFee.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtDocFee.Size = New System.Drawing.Size(136, 22)
        Me.txtDocFee.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Document Fee"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 24)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Dealer Smog"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 24)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Smog Cert."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 24)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Filing Fee"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 24)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "Title Fee"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbDMVFees
        '
        Me.gbDMVFees.BackColor = System.Drawing.Color.Transparent
        Me.gbDMVFees.Controls.Add(Me.txtDocStampFee)
        Me.gbDMVFees.Controls.Add(Me.txtSmogExemption)
        Me.gbDMVFees.Controls.Add(Me.txtTireWasteFee)
        Me.gbDMVFees.Controls.Add(Me.txtWeightFee)
        Me.gbDMVFees.Controls.Add(Me.txtRegFee)
        Me.gbDMVFees.Controls.Add(Me.Label36)
        Me.gbDMVFees.Controls.Add(Me.Label11)
        Me.gbDMVFees.Controls.Add(Me.Label10)
        Me.gbDMVFees.Controls.Add(Me.Label9)
        Me.gbDMVFees.Controls.Add(Me.Label6)
        Me.gbDMVFees.Controls.Add(Me.Label7)
        Me.gbDMVFees.Controls.Add(Me.txtLicenseFee)
        Me.gbDMVFees.Location = New System.Drawing.Point(6, 8)
        Me.gbDMVFees.Name = "gbDMVFees"
        Me.gbDMVFees.Size = New System.Drawing.Size(317, 263)
        Me.gbDMVFees.TabIndex = 0
        Me.gbDMVFees.TabStop = False
        Me.gbDMVFees.Text = "DMV Fees"
        '
        'txtDocStampFee
        '
        Me.txtDocStampFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtDocStampFee.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtDocStampFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocStampFee.Location = New System.Drawing.Point(166, 166)
        Me.txtDocStampFee.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDocStampFee.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtDocStampFee.Name = "txtDocStampFee"
        Me.txtDocStampFee.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtDocStampFee.Size = New System.Drawing.Size(136, 22)
        Me.txtDocStampFee.TabIndex = 5
        '
        'txtSmogExemption
        '
        Me.txtSmogExemption.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtSmogExemption.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtSmogExemption.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmogExemption.Location = New System.Drawing.Point(166, 137)
        Me.txtSmogExemption.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSmogExemption.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtSmogExemption.Name = "txtSmogExemption"
        Me.txtSmogExemption.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtSmogExemption.Size = New System.Drawing.Size(136, 22)
        Me.txtSmogExemption.TabIndex = 4
        '
        'txtTireWasteFee
        '
        Me.txtTireWasteFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTireWasteFee.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtTireWasteFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTireWasteFee.Location = New System.Drawing.Point(166, 108)
        Me.txtTireWasteFee.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTireWasteFee.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtTireWasteFee.Name = "txtTireWasteFee"
        Me.txtTireWasteFee.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTireWasteFee.Size = New System.Drawing.Size(136, 22)
        Me.txtTireWasteFee.TabIndex = 3
        '
        'txtWeightFee
        '
        Me.txtWeightFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtWeightFee.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtWeightFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWeightFee.Location = New System.Drawing.Point(166, 79)
        Me.txtWeightFee.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWeightFee.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtWeightFee.Name = "txtWeightFee"
        Me.txtWeightFee.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtWeightFee.Size = New System.Drawing.Size(136, 22)
        Me.txtWeightFee.TabIndex = 2
        '
        'txtRegFee
        '
        Me.txtRegFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtRegFee.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtRegFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegFee.Location = New System.Drawing.Point(166, 50)
        Me.txtRegFee.Margin = New System.Windows.Forms.Padding(0)
        Me.txtRegFee.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtRegFee.Name = "txtRegFee"
        Me.txtRegFee.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtRegFee.Size = New System.Drawing.Size(136, 22)
        Me.txtRegFee.TabIndex = 1
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(6, 164)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(128, 23)
        Me.Label36.TabIndex = 38
        Me.Label36.Text = "Doc Stamp"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 22)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "License Fee %"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(157, 22)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Registration"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 78)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(157, 23)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Weight Fee"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 22)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Tire Waste Fee"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 23)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Smog Exemption"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLicenseFee
        '
        Me.txtLicenseFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLicenseFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLicenseFee.Location = New System.Drawing.Point(166, 20)
        Me.txtLicenseFee.Name = "txtLicenseFee"
        Me.txtLicenseFee.Size = New System.Drawing.Size(136, 23)
        Me.txtLicenseFee.TabIndex = 0
        Me.txtLicenseFee.Text = "0.000%"
        Me.txtLicenseFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.txtLocalTaxCeilingAmt)
        Me.UltraTabPageControl2.Controls.Add(Me.txtLuxuryTaxFloorAmt)
        Me.UltraTabPageControl2.Controls.Add(Me.cboTradeTaxable)
        Me.UltraTabPageControl2.Controls.Add(Me.cboPaidOthersTaxable)
        Me.UltraTabPageControl2.Controls.Add(Me.cboMiscTaxable)
        Me.UltraTabPageControl2.Controls.Add(Me.cboWarrantyTaxable)
        Me.UltraTabPageControl2.Controls.Add(Me.txtLocalTaxRate)
        Me.UltraTabPageControl2.Controls.Add(Me.Label20)
        Me.UltraTabPageControl2.Controls.Add(Me.Label21)
        Me.UltraTabPageControl2.Controls.Add(Me.txtLuxuryTaxRate)
        Me.UltraTabPageControl2.Controls.Add(Me.Label18)
        Me.UltraTabPageControl2.Controls.Add(Me.Label19)
        Me.UltraTabPageControl2.Controls.Add(Me.Label16)
        Me.UltraTabPageControl2.Controls.Add(Me.txtTaxRebateRate)
        Me.UltraTabPageControl2.Controls.Add(Me.Label17)
        Me.UltraTabPageControl2.Controls.Add(Me.Label15)
        Me.UltraTabPageControl2.Controls.Add(Me.Label14)
        Me.UltraTabPageControl2.Controls.Add(Me.Label45)
        Me.UltraTabPageControl2.Controls.Add(Me.txtDefOtherTaxRate)
        Me.UltraTabPageControl2.Controls.Add(Me.txtDefStateTaxRate)
        Me.UltraTabPageControl2.Controls.Add(Me.txtDefTaxRate)
        Me.UltraTabPageControl2.Controls.Add(Me.Label4)
        Me.UltraTabPageControl2.Controls.Add(Me.Label12)
        Me.UltraTabPageControl2.Controls.Add(Me.Label13)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(714, 341)
        '
        'txtLocalTaxCeilingAmt
        '
        Me.txtLocalTaxCeilingAmt.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtLocalTaxCeilingAmt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtLocalTaxCeilingAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocalTaxCeilingAmt.Location = New System.Drawing.Point(535, 96)
        Me.txtLocalTaxCeilingAmt.Margin = New System.Windows.Forms.Padding(0)
        Me.txtLocalTaxCeilingAmt.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtLocalTaxCeilingAmt.Name = "txtLocalTaxCeilingAmt"
        Me.txtLocalTaxCeilingAmt.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtLocalTaxCeilingAmt.Size = New System.Drawing.Size(136, 22)
        Me.txtLocalTaxCeilingAmt.TabIndex = 11
        '
        'txtLuxuryTaxFloorAmt
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Me.txtLuxuryTaxFloorAmt.Appearance = Appearance1
        Me.txtLuxuryTaxFloorAmt.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtLuxuryTaxFloorAmt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtLuxuryTaxFloorAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLuxuryTaxFloorAmt.Location = New System.Drawing.Point(535, 38)
        Me.txtLuxuryTaxFloorAmt.Margin = New System.Windows.Forms.Padding(0)
        Me.txtLuxuryTaxFloorAmt.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtLuxuryTaxFloorAmt.Name = "txtLuxuryTaxFloorAmt"
        Me.txtLuxuryTaxFloorAmt.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtLuxuryTaxFloorAmt.Size = New System.Drawing.Size(136, 22)
        Me.txtLuxuryTaxFloorAmt.TabIndex = 9
        '
        'cboTradeTaxable
        '
        Me.cboTradeTaxable.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance2.BackColor = System.Drawing.Color.White
        Me.cboTradeTaxable.DisplayLayout.Appearance = Appearance2
        Me.cboTradeTaxable.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboTradeTaxable.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboTradeTaxable.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Me.cboTradeTaxable.DisplayLayout.Override.CardAreaAppearance = Appearance3
        Me.cboTradeTaxable.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboTradeTaxable.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 10.0!
        Appearance4.ForeColor = System.Drawing.Color.White
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboTradeTaxable.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.cboTradeTaxable.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboTradeTaxable.DisplayLayout.Override.RowSelectorAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboTradeTaxable.DisplayLayout.Override.SelectedRowAppearance = Appearance6
        Me.cboTradeTaxable.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboTradeTaxable.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboTradeTaxable.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboTradeTaxable.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboTradeTaxable.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboTradeTaxable.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboTradeTaxable.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboTradeTaxable.DisplayMember = ""
        Me.cboTradeTaxable.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboTradeTaxable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTradeTaxable.Location = New System.Drawing.Point(168, 213)
        Me.cboTradeTaxable.Name = "cboTradeTaxable"
        Me.cboTradeTaxable.Size = New System.Drawing.Size(136, 24)
        Me.cboTradeTaxable.TabIndex = 6
        Me.cboTradeTaxable.ValueMember = ""
        '
        'cboPaidOthersTaxable
        '
        Me.cboPaidOthersTaxable.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance7.BackColor = System.Drawing.Color.White
        Me.cboPaidOthersTaxable.DisplayLayout.Appearance = Appearance7
        Me.cboPaidOthersTaxable.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboPaidOthersTaxable.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboPaidOthersTaxable.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Me.cboPaidOthersTaxable.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Me.cboPaidOthersTaxable.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboPaidOthersTaxable.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 10.0!
        Appearance9.ForeColor = System.Drawing.Color.White
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboPaidOthersTaxable.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.cboPaidOthersTaxable.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboPaidOthersTaxable.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboPaidOthersTaxable.DisplayLayout.Override.SelectedRowAppearance = Appearance11
        Me.cboPaidOthersTaxable.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboPaidOthersTaxable.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboPaidOthersTaxable.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboPaidOthersTaxable.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboPaidOthersTaxable.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboPaidOthersTaxable.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboPaidOthersTaxable.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboPaidOthersTaxable.DisplayMember = ""
        Me.cboPaidOthersTaxable.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboPaidOthersTaxable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaidOthersTaxable.Location = New System.Drawing.Point(168, 183)
        Me.cboPaidOthersTaxable.Name = "cboPaidOthersTaxable"
        Me.cboPaidOthersTaxable.Size = New System.Drawing.Size(136, 24)
        Me.cboPaidOthersTaxable.TabIndex = 5
        Me.cboPaidOthersTaxable.ValueMember = ""
        '
        'cboMiscTaxable
        '
        Me.cboMiscTaxable.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance12.BackColor = System.Drawing.Color.White
        Me.cboMiscTaxable.DisplayLayout.Appearance = Appearance12
        Me.cboMiscTaxable.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboMiscTaxable.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboMiscTaxable.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.Color.Transparent
        Me.cboMiscTaxable.DisplayLayout.Override.CardAreaAppearance = Appearance13
        Me.cboMiscTaxable.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboMiscTaxable.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 10.0!
        Appearance14.ForeColor = System.Drawing.Color.White
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboMiscTaxable.DisplayLayout.Override.HeaderAppearance = Appearance14
        Me.cboMiscTaxable.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboMiscTaxable.DisplayLayout.Override.RowSelectorAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance16.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboMiscTaxable.DisplayLayout.Override.SelectedRowAppearance = Appearance16
        Me.cboMiscTaxable.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboMiscTaxable.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboMiscTaxable.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboMiscTaxable.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboMiscTaxable.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboMiscTaxable.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboMiscTaxable.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboMiscTaxable.DisplayMember = ""
        Me.cboMiscTaxable.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboMiscTaxable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMiscTaxable.Location = New System.Drawing.Point(168, 153)
        Me.cboMiscTaxable.Name = "cboMiscTaxable"
        Me.cboMiscTaxable.Size = New System.Drawing.Size(136, 24)
        Me.cboMiscTaxable.TabIndex = 4
        Me.cboMiscTaxable.ValueMember = ""
        '
        'cboWarrantyTaxable
        '
        Me.cboWarrantyTaxable.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance17.BackColor = System.Drawing.Color.White
        Me.cboWarrantyTaxable.DisplayLayout.Appearance = Appearance17
        Me.cboWarrantyTaxable.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboWarrantyTaxable.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboWarrantyTaxable.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance18.BackColor = System.Drawing.Color.Transparent
        Me.cboWarrantyTaxable.DisplayLayout.Override.CardAreaAppearance = Appearance18
        Me.cboWarrantyTaxable.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboWarrantyTaxable.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance19.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance19.FontData.BoldAsString = "True"
        Appearance19.FontData.Name = "Arial"
        Appearance19.FontData.SizeInPoints = 10.0!
        Appearance19.ForeColor = System.Drawing.Color.White
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboWarrantyTaxable.DisplayLayout.Override.HeaderAppearance = Appearance19
        Me.cboWarrantyTaxable.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboWarrantyTaxable.DisplayLayout.Override.RowSelectorAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance21.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboWarrantyTaxable.DisplayLayout.Override.SelectedRowAppearance = Appearance21
        Me.cboWarrantyTaxable.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboWarrantyTaxable.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboWarrantyTaxable.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboWarrantyTaxable.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboWarrantyTaxable.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboWarrantyTaxable.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboWarrantyTaxable.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboWarrantyTaxable.DisplayMember = ""
        Me.cboWarrantyTaxable.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboWarrantyTaxable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboWarrantyTaxable.Location = New System.Drawing.Point(168, 123)
        Me.cboWarrantyTaxable.Name = "cboWarrantyTaxable"
        Me.cboWarrantyTaxable.Size = New System.Drawing.Size(136, 24)
        Me.cboWarrantyTaxable.TabIndex = 3
        Me.cboWarrantyTaxable.ValueMember = ""
        '
        'txtLocalTaxRate
        '
        Me.txtLocalTaxRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalTaxRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocalTaxRate.Location = New System.Drawing.Point(535, 67)
        Me.txtLocalTaxRate.Name = "txtLocalTaxRate"
        Me.txtLocalTaxRate.Size = New System.Drawing.Size(136, 23)
        Me.txtLocalTaxRate.TabIndex = 10
        Me.txtLocalTaxRate.Text = "0.000%"
        Me.txtLocalTaxRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(375, 94)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(152, 24)
        Me.Label20.TabIndex = 89
        Me.Label20.Text = "Local Tax Ceiling"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(375, 65)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(152, 24)
        Me.Label21.TabIndex = 88
        Me.Label21.Text = "Local Tax Rate"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLuxuryTaxRate
        '
        Me.txtLuxuryTaxRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLuxuryTaxRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLuxuryTaxRate.Location = New System.Drawing.Point(535, 8)
        Me.txtLuxuryTaxRate.Name = "txtLuxuryTaxRate"
        Me.txtLuxuryTaxRate.Size = New System.Drawing.Size(136, 23)
        Me.txtLuxuryTaxRate.TabIndex = 8
        Me.txtLuxuryTaxRate.Text = "0.000%"
        Me.txtLuxuryTaxRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(375, 38)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(152, 24)
        Me.Label18.TabIndex = 85
        Me.Label18.Text = "Luxury Tax Floor"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(375, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(152, 24)
        Me.Label19.TabIndex = 84
        Me.Label19.Text = "Luxury Tax Rate"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(8, 217)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(152, 24)
        Me.Label16.TabIndex = 80
        Me.Label16.Text = "Trade In Tax Rebate"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTaxRebateRate
        '
        Me.txtTaxRebateRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxRebateRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxRebateRate.Location = New System.Drawing.Point(168, 243)
        Me.txtTaxRebateRate.Name = "txtTaxRebateRate"
        Me.txtTaxRebateRate.Size = New System.Drawing.Size(136, 23)
        Me.txtTaxRebateRate.TabIndex = 7
        Me.txtTaxRebateRate.Text = "0.000%"
        Me.txtTaxRebateRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 243)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(152, 24)
        Me.Label17.TabIndex = 79
        Me.Label17.Text = "Tax Rebate Rate"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(8, 183)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(152, 24)
        Me.Label15.TabIndex = 76
        Me.Label15.Text = "Paid Other Taxable"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(8, 155)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(152, 24)
        Me.Label14.TabIndex = 74
        Me.Label14.Text = "Miscellaneous Taxable"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(8, 123)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(152, 24)
        Me.Label45.TabIndex = 72
        Me.Label45.Text = "Warranty Taxable"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDefOtherTaxRate
        '
        Me.txtDefOtherTaxRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDefOtherTaxRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDefOtherTaxRate.Location = New System.Drawing.Point(168, 66)
        Me.txtDefOtherTaxRate.Name = "txtDefOtherTaxRate"
        Me.txtDefOtherTaxRate.Size = New System.Drawing.Size(136, 23)
        Me.txtDefOtherTaxRate.TabIndex = 2
        Me.txtDefOtherTaxRate.Text = "0.000%"
        Me.txtDefOtherTaxRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDefStateTaxRate
        '
        Me.txtDefStateTaxRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDefStateTaxRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDefStateTaxRate.Location = New System.Drawing.Point(168, 37)
        Me.txtDefStateTaxRate.Name = "txtDefStateTaxRate"
        Me.txtDefStateTaxRate.Size = New System.Drawing.Size(136, 23)
        Me.txtDefStateTaxRate.TabIndex = 1
        Me.txtDefStateTaxRate.Text = "0.000%"
        Me.txtDefStateTaxRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDefTaxRate
        '
        Me.txtDefTaxRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDefTaxRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDefTaxRate.Location = New System.Drawing.Point(168, 8)
        Me.txtDefTaxRate.Name = "txtDefTaxRate"
        Me.txtDefTaxRate.Size = New System.Drawing.Size(136, 23)
        Me.txtDefTaxRate.TabIndex = 0
        Me.txtDefTaxRate.Text = "0.000%"
        Me.txtDefTaxRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 23)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "Default other Tax Rate"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 37)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(152, 23)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "Default State Tax Rate"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(152, 23)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "Default Tax Rate"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(714, 341)
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(714, 341)
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.txtDealerPackAmt)
        Me.UltraTabPageControl5.Controls.Add(Me.cboAutoStockNumber)
        Me.UltraTabPageControl5.Controls.Add(Me.cboNewUsed)
        Me.UltraTabPageControl5.Controls.Add(Me.cboInventoryType)
        Me.UltraTabPageControl5.Controls.Add(Me.cboVehicleType)
        Me.UltraTabPageControl5.Controls.Add(Me.Label23)
        Me.UltraTabPageControl5.Controls.Add(Me.txtStartStockNumber)
        Me.UltraTabPageControl5.Controls.Add(Me.Label24)
        Me.UltraTabPageControl5.Controls.Add(Me.Label22)
        Me.UltraTabPageControl5.Controls.Add(Me.Label63)
        Me.UltraTabPageControl5.Controls.Add(Me.Label59)
        Me.UltraTabPageControl5.Controls.Add(Me.Label60)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(714, 341)
        '
        'txtDealerPackAmt
        '
        Me.txtDealerPackAmt.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtDealerPackAmt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtDealerPackAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealerPackAmt.Location = New System.Drawing.Point(168, 98)
        Me.txtDealerPackAmt.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDealerPackAmt.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtDealerPackAmt.Name = "txtDealerPackAmt"
        Me.txtDealerPackAmt.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtDealerPackAmt.Size = New System.Drawing.Size(136, 22)
        Me.txtDealerPackAmt.TabIndex = 3
        '
        'cboAutoStockNumber
        '
        Me.cboAutoStockNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance22.BackColor = System.Drawing.Color.White
        Me.cboAutoStockNumber.DisplayLayout.Appearance = Appearance22
        Me.cboAutoStockNumber.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboAutoStockNumber.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboAutoStockNumber.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance23.BackColor = System.Drawing.Color.Transparent
        Me.cboAutoStockNumber.DisplayLayout.Override.CardAreaAppearance = Appearance23
        Me.cboAutoStockNumber.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboAutoStockNumber.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance24.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance24.FontData.BoldAsString = "True"
        Appearance24.FontData.Name = "Arial"
        Appearance24.FontData.SizeInPoints = 10.0!
        Appearance24.ForeColor = System.Drawing.Color.White
        Appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboAutoStockNumber.DisplayLayout.Override.HeaderAppearance = Appearance24
        Me.cboAutoStockNumber.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance25.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboAutoStockNumber.DisplayLayout.Override.RowSelectorAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance26.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboAutoStockNumber.DisplayLayout.Override.SelectedRowAppearance = Appearance26
        Me.cboAutoStockNumber.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboAutoStockNumber.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboAutoStockNumber.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboAutoStockNumber.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboAutoStockNumber.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboAutoStockNumber.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboAutoStockNumber.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboAutoStockNumber.DisplayMember = ""
        Me.cboAutoStockNumber.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboAutoStockNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAutoStockNumber.Location = New System.Drawing.Point(168, 127)
        Me.cboAutoStockNumber.Name = "cboAutoStockNumber"
        Me.cboAutoStockNumber.Size = New System.Drawing.Size(136, 24)
        Me.cboAutoStockNumber.TabIndex = 4
        Me.cboAutoStockNumber.ValueMember = ""
        '
        'cboNewUsed
        '
        Me.cboNewUsed.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance27.BackColor = System.Drawing.Color.White
        Me.cboNewUsed.DisplayLayout.Appearance = Appearance27
        Me.cboNewUsed.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboNewUsed.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboNewUsed.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance28.BackColor = System.Drawing.Color.Transparent
        Me.cboNewUsed.DisplayLayout.Override.CardAreaAppearance = Appearance28
        Me.cboNewUsed.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboNewUsed.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance29.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance29.FontData.BoldAsString = "True"
        Appearance29.FontData.Name = "Arial"
        Appearance29.FontData.SizeInPoints = 10.0!
        Appearance29.ForeColor = System.Drawing.Color.White
        Appearance29.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboNewUsed.DisplayLayout.Override.HeaderAppearance = Appearance29
        Me.cboNewUsed.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance30.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboNewUsed.DisplayLayout.Override.RowSelectorAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance31.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboNewUsed.DisplayLayout.Override.SelectedRowAppearance = Appearance31
        Me.cboNewUsed.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboNewUsed.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboNewUsed.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboNewUsed.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboNewUsed.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboNewUsed.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboNewUsed.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboNewUsed.DisplayMember = ""
        Me.cboNewUsed.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboNewUsed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboNewUsed.Location = New System.Drawing.Point(168, 68)
        Me.cboNewUsed.Name = "cboNewUsed"
        Me.cboNewUsed.Size = New System.Drawing.Size(136, 24)
        Me.cboNewUsed.TabIndex = 2
        Me.cboNewUsed.ValueMember = ""
        '
        'cboInventoryType
        '
        Me.cboInventoryType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance32.BackColor = System.Drawing.Color.White
        Me.cboInventoryType.DisplayLayout.Appearance = Appearance32
        Me.cboInventoryType.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboInventoryType.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboInventoryType.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance33.BackColor = System.Drawing.Color.Transparent
        Me.cboInventoryType.DisplayLayout.Override.CardAreaAppearance = Appearance33
        Me.cboInventoryType.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboInventoryType.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance34.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance34.FontData.BoldAsString = "True"
        Appearance34.FontData.Name = "Arial"
        Appearance34.FontData.SizeInPoints = 10.0!
        Appearance34.ForeColor = System.Drawing.Color.White
        Appearance34.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboInventoryType.DisplayLayout.Override.HeaderAppearance = Appearance34
        Me.cboInventoryType.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance35.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboInventoryType.DisplayLayout.Override.RowSelectorAppearance = Appearance35
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance36.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboInventoryType.DisplayLayout.Override.SelectedRowAppearance = Appearance36
        Me.cboInventoryType.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboInventoryType.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboInventoryType.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboInventoryType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboInventoryType.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboInventoryType.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboInventoryType.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboInventoryType.DisplayMember = ""
        Me.cboInventoryType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboInventoryType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboInventoryType.Location = New System.Drawing.Point(168, 38)
        Me.cboInventoryType.Name = "cboInventoryType"
        Me.cboInventoryType.Size = New System.Drawing.Size(136, 24)
        Me.cboInventoryType.TabIndex = 1
        Me.cboInventoryType.ValueMember = ""
        '
        'cboVehicleType
        '
        Me.cboVehicleType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance37.BackColor = System.Drawing.Color.White
        Me.cboVehicleType.DisplayLayout.Appearance = Appearance37
        Me.cboVehicleType.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboVehicleType.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboVehicleType.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance38.BackColor = System.Drawing.Color.Transparent
        Me.cboVehicleType.DisplayLayout.Override.CardAreaAppearance = Appearance38
        Me.cboVehicleType.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboVehicleType.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance39.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance39.FontData.BoldAsString = "True"
        Appearance39.FontData.Name = "Arial"
        Appearance39.FontData.SizeInPoints = 10.0!
        Appearance39.ForeColor = System.Drawing.Color.White
        Appearance39.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboVehicleType.DisplayLayout.Override.HeaderAppearance = Appearance39
        Me.cboVehicleType.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance40.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboVehicleType.DisplayLayout.Override.RowSelectorAppearance = Appearance40
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance41.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboVehicleType.DisplayLayout.Override.SelectedRowAppearance = Appearance41
        Me.cboVehicleType.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboVehicleType.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboVehicleType.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboVehicleType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboVehicleType.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboVehicleType.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboVehicleType.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboVehicleType.DisplayMember = ""
        Me.cboVehicleType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboVehicleType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVehicleType.Location = New System.Drawing.Point(168, 8)
        Me.cboVehicleType.Name = "cboVehicleType"
        Me.cboVehicleType.Size = New System.Drawing.Size(136, 24)
        Me.cboVehicleType.TabIndex = 0
        Me.cboVehicleType.ValueMember = ""
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(8, 127)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(152, 24)
        Me.Label23.TabIndex = 87
        Me.Label23.Text = "Auto Stock Number"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStartStockNumber
        '
        Me.txtStartStockNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStartStockNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStartStockNumber.Location = New System.Drawing.Point(168, 157)
        Me.txtStartStockNumber.Name = "txtStartStockNumber"
        Me.txtStartStockNumber.Size = New System.Drawing.Size(136, 23)
        Me.txtStartStockNumber.TabIndex = 5
        Me.txtStartStockNumber.Text = "0"
        Me.txtStartStockNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(10, 157)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(152, 23)
        Me.Label24.TabIndex = 86
        Me.Label24.Text = "Starting Number"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 98)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(128, 23)
        Me.Label22.TabIndex = 84
        Me.Label22.Text = "Dealer Pack"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(8, 68)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(136, 24)
        Me.Label63.TabIndex = 82
        Me.Label63.Text = "New / Used"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(8, 38)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(136, 24)
        Me.Label59.TabIndex = 80
        Me.Label59.Text = "Inventory Type"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(8, 8)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(136, 24)
        Me.Label60.TabIndex = 78
        Me.Label60.Text = "Vehicle Type"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.txtLoanTerm)
        Me.UltraTabPageControl6.Controls.Add(Me.cboCrgIntOnPrePaid)
        Me.UltraTabPageControl6.Controls.Add(Me.cboAllowPrePaidFinance)
        Me.UltraTabPageControl6.Controls.Add(Me.cboCalculateOddDays)
        Me.UltraTabPageControl6.Controls.Add(Me.cboInterestType)
        Me.UltraTabPageControl6.Controls.Add(Me.cboPaymentRoundingType)
        Me.UltraTabPageControl6.Controls.Add(Me.cboDefaultLender)
        Me.UltraTabPageControl6.Controls.Add(Me.cboDefaultDealType)
        Me.UltraTabPageControl6.Controls.Add(Me.cboPayPeriod)
        Me.UltraTabPageControl6.Controls.Add(Me.Label35)
        Me.UltraTabPageControl6.Controls.Add(Me.Label33)
        Me.UltraTabPageControl6.Controls.Add(Me.Label34)
        Me.UltraTabPageControl6.Controls.Add(Me.txtDefInterestRate)
        Me.UltraTabPageControl6.Controls.Add(Me.Label32)
        Me.UltraTabPageControl6.Controls.Add(Me.Label30)
        Me.UltraTabPageControl6.Controls.Add(Me.Label31)
        Me.UltraTabPageControl6.Controls.Add(Me.Label25)
        Me.UltraTabPageControl6.Controls.Add(Me.Label26)
        Me.UltraTabPageControl6.Controls.Add(Me.Label27)
        Me.UltraTabPageControl6.Controls.Add(Me.txtFirstDueIn)
        Me.UltraTabPageControl6.Controls.Add(Me.Label28)
        Me.UltraTabPageControl6.Controls.Add(Me.Label29)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(714, 341)
        '
        'txtLoanTerm
        '
        Me.txtLoanTerm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLoanTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLoanTerm.Location = New System.Drawing.Point(191, 38)
        Me.txtLoanTerm.Name = "txtLoanTerm"
        Me.txtLoanTerm.Size = New System.Drawing.Size(136, 23)
        Me.txtLoanTerm.TabIndex = 1
        Me.txtLoanTerm.Text = "0"
        Me.txtLoanTerm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboCrgIntOnPrePaid
        '
        Me.cboCrgIntOnPrePaid.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance42.BackColor = System.Drawing.Color.White
        Me.cboCrgIntOnPrePaid.DisplayLayout.Appearance = Appearance42
        Me.cboCrgIntOnPrePaid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboCrgIntOnPrePaid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboCrgIntOnPrePaid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance43.BackColor = System.Drawing.Color.Transparent
        Me.cboCrgIntOnPrePaid.DisplayLayout.Override.CardAreaAppearance = Appearance43
        Me.cboCrgIntOnPrePaid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboCrgIntOnPrePaid.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance44.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance44.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance44.FontData.BoldAsString = "True"
        Appearance44.FontData.Name = "Arial"
        Appearance44.FontData.SizeInPoints = 10.0!
        Appearance44.ForeColor = System.Drawing.Color.White
        Appearance44.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboCrgIntOnPrePaid.DisplayLayout.Override.HeaderAppearance = Appearance44
        Me.cboCrgIntOnPrePaid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance45.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCrgIntOnPrePaid.DisplayLayout.Override.RowSelectorAppearance = Appearance45
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance46.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCrgIntOnPrePaid.DisplayLayout.Override.SelectedRowAppearance = Appearance46
        Me.cboCrgIntOnPrePaid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCrgIntOnPrePaid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCrgIntOnPrePaid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboCrgIntOnPrePaid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboCrgIntOnPrePaid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboCrgIntOnPrePaid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboCrgIntOnPrePaid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboCrgIntOnPrePaid.DisplayMember = ""
        Me.cboCrgIntOnPrePaid.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboCrgIntOnPrePaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCrgIntOnPrePaid.Location = New System.Drawing.Point(592, 157)
        Me.cboCrgIntOnPrePaid.Name = "cboCrgIntOnPrePaid"
        Me.cboCrgIntOnPrePaid.Size = New System.Drawing.Size(102, 24)
        Me.cboCrgIntOnPrePaid.TabIndex = 10
        Me.cboCrgIntOnPrePaid.ValueMember = ""
        '
        'cboAllowPrePaidFinance
        '
        Me.cboAllowPrePaidFinance.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance47.BackColor = System.Drawing.Color.White
        Me.cboAllowPrePaidFinance.DisplayLayout.Appearance = Appearance47
        Me.cboAllowPrePaidFinance.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboAllowPrePaidFinance.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboAllowPrePaidFinance.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance48.BackColor = System.Drawing.Color.Transparent
        Me.cboAllowPrePaidFinance.DisplayLayout.Override.CardAreaAppearance = Appearance48
        Me.cboAllowPrePaidFinance.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboAllowPrePaidFinance.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance49.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance49.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance49.FontData.BoldAsString = "True"
        Appearance49.FontData.Name = "Arial"
        Appearance49.FontData.SizeInPoints = 10.0!
        Appearance49.ForeColor = System.Drawing.Color.White
        Appearance49.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboAllowPrePaidFinance.DisplayLayout.Override.HeaderAppearance = Appearance49
        Me.cboAllowPrePaidFinance.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance50.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance50.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance50.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboAllowPrePaidFinance.DisplayLayout.Override.RowSelectorAppearance = Appearance50
        Appearance51.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance51.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance51.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboAllowPrePaidFinance.DisplayLayout.Override.SelectedRowAppearance = Appearance51
        Me.cboAllowPrePaidFinance.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboAllowPrePaidFinance.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboAllowPrePaidFinance.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboAllowPrePaidFinance.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboAllowPrePaidFinance.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboAllowPrePaidFinance.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboAllowPrePaidFinance.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboAllowPrePaidFinance.DisplayMember = ""
        Me.cboAllowPrePaidFinance.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboAllowPrePaidFinance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAllowPrePaidFinance.Location = New System.Drawing.Point(592, 127)
        Me.cboAllowPrePaidFinance.Name = "cboAllowPrePaidFinance"
        Me.cboAllowPrePaidFinance.Size = New System.Drawing.Size(102, 24)
        Me.cboAllowPrePaidFinance.TabIndex = 9
        Me.cboAllowPrePaidFinance.ValueMember = ""
        '
        'cboCalculateOddDays
        '
        Me.cboCalculateOddDays.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance52.BackColor = System.Drawing.Color.White
        Me.cboCalculateOddDays.DisplayLayout.Appearance = Appearance52
        Me.cboCalculateOddDays.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboCalculateOddDays.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboCalculateOddDays.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance53.BackColor = System.Drawing.Color.Transparent
        Me.cboCalculateOddDays.DisplayLayout.Override.CardAreaAppearance = Appearance53
        Me.cboCalculateOddDays.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboCalculateOddDays.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance54.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance54.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance54.FontData.BoldAsString = "True"
        Appearance54.FontData.Name = "Arial"
        Appearance54.FontData.SizeInPoints = 10.0!
        Appearance54.ForeColor = System.Drawing.Color.White
        Appearance54.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboCalculateOddDays.DisplayLayout.Override.HeaderAppearance = Appearance54
        Me.cboCalculateOddDays.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance55.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance55.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCalculateOddDays.DisplayLayout.Override.RowSelectorAppearance = Appearance55
        Appearance56.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance56.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance56.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCalculateOddDays.DisplayLayout.Override.SelectedRowAppearance = Appearance56
        Me.cboCalculateOddDays.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCalculateOddDays.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCalculateOddDays.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboCalculateOddDays.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboCalculateOddDays.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboCalculateOddDays.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboCalculateOddDays.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboCalculateOddDays.DisplayMember = ""
        Me.cboCalculateOddDays.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboCalculateOddDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCalculateOddDays.Location = New System.Drawing.Point(592, 97)
        Me.cboCalculateOddDays.Name = "cboCalculateOddDays"
        Me.cboCalculateOddDays.Size = New System.Drawing.Size(103, 24)
        Me.cboCalculateOddDays.TabIndex = 8
        Me.cboCalculateOddDays.ValueMember = ""
        '
        'cboInterestType
        '
        Me.cboInterestType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance57.BackColor = System.Drawing.Color.White
        Me.cboInterestType.DisplayLayout.Appearance = Appearance57
        Me.cboInterestType.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboInterestType.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboInterestType.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance58.BackColor = System.Drawing.Color.Transparent
        Me.cboInterestType.DisplayLayout.Override.CardAreaAppearance = Appearance58
        Me.cboInterestType.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboInterestType.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance59.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance59.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance59.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance59.FontData.BoldAsString = "True"
        Appearance59.FontData.Name = "Arial"
        Appearance59.FontData.SizeInPoints = 10.0!
        Appearance59.ForeColor = System.Drawing.Color.White
        Appearance59.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboInterestType.DisplayLayout.Override.HeaderAppearance = Appearance59
        Me.cboInterestType.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance60.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance60.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance60.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboInterestType.DisplayLayout.Override.RowSelectorAppearance = Appearance60
        Appearance61.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance61.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance61.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboInterestType.DisplayLayout.Override.SelectedRowAppearance = Appearance61
        Me.cboInterestType.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboInterestType.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboInterestType.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboInterestType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboInterestType.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboInterestType.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboInterestType.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboInterestType.DisplayMember = ""
        Me.cboInterestType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboInterestType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboInterestType.Location = New System.Drawing.Point(565, 38)
        Me.cboInterestType.Name = "cboInterestType"
        Me.cboInterestType.Size = New System.Drawing.Size(129, 24)
        Me.cboInterestType.TabIndex = 6
        Me.cboInterestType.ValueMember = ""
        '
        'cboPaymentRoundingType
        '
        Me.cboPaymentRoundingType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance62.BackColor = System.Drawing.Color.White
        Me.cboPaymentRoundingType.DisplayLayout.Appearance = Appearance62
        Me.cboPaymentRoundingType.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboPaymentRoundingType.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboPaymentRoundingType.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance63.BackColor = System.Drawing.Color.Transparent
        Me.cboPaymentRoundingType.DisplayLayout.Override.CardAreaAppearance = Appearance63
        Me.cboPaymentRoundingType.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboPaymentRoundingType.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance64.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance64.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance64.FontData.BoldAsString = "True"
        Appearance64.FontData.Name = "Arial"
        Appearance64.FontData.SizeInPoints = 10.0!
        Appearance64.ForeColor = System.Drawing.Color.White
        Appearance64.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboPaymentRoundingType.DisplayLayout.Override.HeaderAppearance = Appearance64
        Me.cboPaymentRoundingType.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance65.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance65.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance65.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboPaymentRoundingType.DisplayLayout.Override.RowSelectorAppearance = Appearance65
        Appearance66.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance66.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance66.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboPaymentRoundingType.DisplayLayout.Override.SelectedRowAppearance = Appearance66
        Me.cboPaymentRoundingType.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboPaymentRoundingType.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboPaymentRoundingType.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboPaymentRoundingType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboPaymentRoundingType.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboPaymentRoundingType.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboPaymentRoundingType.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboPaymentRoundingType.DisplayMember = ""
        Me.cboPaymentRoundingType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboPaymentRoundingType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaymentRoundingType.Location = New System.Drawing.Point(565, 8)
        Me.cboPaymentRoundingType.Name = "cboPaymentRoundingType"
        Me.cboPaymentRoundingType.Size = New System.Drawing.Size(130, 24)
        Me.cboPaymentRoundingType.TabIndex = 5
        Me.cboPaymentRoundingType.ValueMember = ""
        '
        'cboDefaultLender
        '
        Me.cboDefaultLender.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance67.BackColor = System.Drawing.Color.White
        Me.cboDefaultLender.DisplayLayout.Appearance = Appearance67
        Me.cboDefaultLender.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboDefaultLender.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboDefaultLender.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance68.BackColor = System.Drawing.Color.Transparent
        Me.cboDefaultLender.DisplayLayout.Override.CardAreaAppearance = Appearance68
        Me.cboDefaultLender.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboDefaultLender.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance69.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance69.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance69.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance69.FontData.BoldAsString = "True"
        Appearance69.FontData.Name = "Arial"
        Appearance69.FontData.SizeInPoints = 10.0!
        Appearance69.ForeColor = System.Drawing.Color.White
        Appearance69.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboDefaultLender.DisplayLayout.Override.HeaderAppearance = Appearance69
        Me.cboDefaultLender.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance70.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance70.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance70.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultLender.DisplayLayout.Override.RowSelectorAppearance = Appearance70
        Appearance71.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance71.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance71.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultLender.DisplayLayout.Override.SelectedRowAppearance = Appearance71
        Me.cboDefaultLender.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultLender.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultLender.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboDefaultLender.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboDefaultLender.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboDefaultLender.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboDefaultLender.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboDefaultLender.DisplayMember = ""
        Me.cboDefaultLender.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboDefaultLender.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDefaultLender.Location = New System.Drawing.Point(191, 126)
        Me.cboDefaultLender.Name = "cboDefaultLender"
        Me.cboDefaultLender.Size = New System.Drawing.Size(136, 24)
        Me.cboDefaultLender.TabIndex = 4
        Me.cboDefaultLender.ValueMember = ""
        '
        'cboDefaultDealType
        '
        Me.cboDefaultDealType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance72.BackColor = System.Drawing.Color.White
        Me.cboDefaultDealType.DisplayLayout.Appearance = Appearance72
        Me.cboDefaultDealType.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboDefaultDealType.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboDefaultDealType.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance73.BackColor = System.Drawing.Color.Transparent
        Me.cboDefaultDealType.DisplayLayout.Override.CardAreaAppearance = Appearance73
        Me.cboDefaultDealType.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboDefaultDealType.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance74.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance74.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance74.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance74.FontData.BoldAsString = "True"
        Appearance74.FontData.Name = "Arial"
        Appearance74.FontData.SizeInPoints = 10.0!
        Appearance74.ForeColor = System.Drawing.Color.White
        Appearance74.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboDefaultDealType.DisplayLayout.Override.HeaderAppearance = Appearance74
        Me.cboDefaultDealType.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance75.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance75.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance75.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultDealType.DisplayLayout.Override.RowSelectorAppearance = Appearance75
        Appearance76.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance76.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance76.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultDealType.DisplayLayout.Override.SelectedRowAppearance = Appearance76
        Me.cboDefaultDealType.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultDealType.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultDealType.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboDefaultDealType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboDefaultDealType.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboDefaultDealType.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboDefaultDealType.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboDefaultDealType.DisplayMember = ""
        Me.cboDefaultDealType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboDefaultDealType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDefaultDealType.Location = New System.Drawing.Point(191, 96)
        Me.cboDefaultDealType.Name = "cboDefaultDealType"
        Me.cboDefaultDealType.Size = New System.Drawing.Size(136, 24)
        Me.cboDefaultDealType.TabIndex = 3
        Me.cboDefaultDealType.ValueMember = ""
        '
        'cboPayPeriod
        '
        Me.cboPayPeriod.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance77.BackColor = System.Drawing.Color.White
        Me.cboPayPeriod.DisplayLayout.Appearance = Appearance77
        Me.cboPayPeriod.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboPayPeriod.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboPayPeriod.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance78.BackColor = System.Drawing.Color.Transparent
        Me.cboPayPeriod.DisplayLayout.Override.CardAreaAppearance = Appearance78
        Me.cboPayPeriod.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboPayPeriod.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance79.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance79.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance79.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance79.FontData.BoldAsString = "True"
        Appearance79.FontData.Name = "Arial"
        Appearance79.FontData.SizeInPoints = 10.0!
        Appearance79.ForeColor = System.Drawing.Color.White
        Appearance79.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboPayPeriod.DisplayLayout.Override.HeaderAppearance = Appearance79
        Me.cboPayPeriod.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance80.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance80.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance80.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboPayPeriod.DisplayLayout.Override.RowSelectorAppearance = Appearance80
        Appearance81.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance81.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance81.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboPayPeriod.DisplayLayout.Override.SelectedRowAppearance = Appearance81
        Me.cboPayPeriod.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboPayPeriod.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboPayPeriod.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboPayPeriod.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboPayPeriod.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboPayPeriod.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboPayPeriod.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboPayPeriod.DisplayMember = ""
        Me.cboPayPeriod.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboPayPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPayPeriod.Location = New System.Drawing.Point(191, 8)
        Me.cboPayPeriod.Name = "cboPayPeriod"
        Me.cboPayPeriod.Size = New System.Drawing.Size(136, 24)
        Me.cboPayPeriod.TabIndex = 0
        Me.cboPayPeriod.ValueMember = ""
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(344, 157)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(270, 24)
        Me.Label35.TabIndex = 98
        Me.Label35.Text = "Chrg Int on Pre-Paid Fin. Charge"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(344, 127)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(270, 24)
        Me.Label33.TabIndex = 96
        Me.Label33.Text = "Allow Pre-Paid Finance Charge"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(344, 97)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(262, 24)
        Me.Label34.TabIndex = 94
        Me.Label34.Text = "Disable Odd-Days Calculation"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDefInterestRate
        '
        Me.txtDefInterestRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDefInterestRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDefInterestRate.Location = New System.Drawing.Point(565, 68)
        Me.txtDefInterestRate.Name = "txtDefInterestRate"
        Me.txtDefInterestRate.Size = New System.Drawing.Size(130, 23)
        Me.txtDefInterestRate.TabIndex = 7
        Me.txtDefInterestRate.Text = "0.000%"
        Me.txtDefInterestRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(344, 68)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(254, 23)
        Me.Label32.TabIndex = 93
        Me.Label32.Text = "Default Interest Rate"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(344, 38)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(254, 24)
        Me.Label30.TabIndex = 90
        Me.Label30.Text = "Interest Type"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(344, 8)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(254, 24)
        Me.Label31.TabIndex = 88
        Me.Label31.Text = "Payment Rounding"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(6, 126)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(179, 24)
        Me.Label25.TabIndex = 86
        Me.Label25.Text = "Default Lender"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(4, 96)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(179, 24)
        Me.Label26.TabIndex = 84
        Me.Label26.Text = "Default Deal Type"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(4, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(179, 24)
        Me.Label27.TabIndex = 82
        Me.Label27.Text = "Pay Period"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFirstDueIn
        '
        Me.txtFirstDueIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFirstDueIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstDueIn.Location = New System.Drawing.Point(191, 67)
        Me.txtFirstDueIn.Name = "txtFirstDueIn"
        Me.txtFirstDueIn.Size = New System.Drawing.Size(136, 23)
        Me.txtFirstDueIn.TabIndex = 2
        Me.txtFirstDueIn.Text = "0"
        Me.txtFirstDueIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(4, 67)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(179, 23)
        Me.Label28.TabIndex = 81
        Me.Label28.Text = "First Due In (Days)"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(6, 38)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(179, 23)
        Me.Label29.TabIndex = 80
        Me.Label29.Text = "Loan Term"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(714, 341)
        '
        'npSystemDefaults
        '
        Me.npSystemDefaults.BackColor = System.Drawing.Color.Transparent
        Me.npSystemDefaults.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.npSystemDefaults.ContainerImage = ContainerImage1
        Me.npSystemDefaults.ContextMenuButton = False
        Me.npSystemDefaults.Controls.Add(Me.pnSystemDefaults3)
        Me.npSystemDefaults.Controls.Add(Me.pnSystemDefaults2)
        Me.npSystemDefaults.Controls.Add(Me.pnSystemDefaults1)
        Me.npSystemDefaults.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.npSystemDefaults.FooterImage = HeaderImage3
        Me.npSystemDefaults.FooterText = ""
        Me.npSystemDefaults.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.BoltCyan
        HeaderImage4.Image = Nothing
        Me.npSystemDefaults.HeaderImage = HeaderImage4
        Me.npSystemDefaults.HeaderText = "System Defaults"
        Me.npSystemDefaults.IsExpanded = True
        Me.npSystemDefaults.Location = New System.Drawing.Point(0, 0)
        Me.npSystemDefaults.Name = "npSystemDefaults"
        Me.npSystemDefaults.OriginalFooterVisible = True
        Me.npSystemDefaults.OriginalHeight = 0
        Me.npSystemDefaults.Resizable = False
        Me.npSystemDefaults.Size = New System.Drawing.Size(728, 434)
        ContainerStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.RadialEllipse
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.MoveTLRoundBR
        PanelStyle1.ContainerStyle = ContainerStyle4
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.LinearForwardDiagonal
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.BackwardDiagonal
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npSystemDefaults.Style = PanelStyle1
        Me.npSystemDefaults.TabIndex = 0
        '
        'pnSystemDefaults3
        '
        Me.pnSystemDefaults3.Controls.Add(Me.utcSystemDefaults)
        Me.pnSystemDefaults3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnSystemDefaults3.Location = New System.Drawing.Point(0, 40)
        Me.pnSystemDefaults3.Name = "pnSystemDefaults3"
        Me.pnSystemDefaults3.Padding = New System.Windows.Forms.Padding(5)
        Me.pnSystemDefaults3.Size = New System.Drawing.Size(728, 378)
        Me.pnSystemDefaults3.TabIndex = 2
        '
        'utcSystemDefaults
        '
        Me.utcSystemDefaults.BackColor = System.Drawing.Color.WhiteSmoke
        Me.utcSystemDefaults.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcSystemDefaults.Controls.Add(Me.UltraTabPageControl1)
        Me.utcSystemDefaults.Controls.Add(Me.UltraTabPageControl2)
        Me.utcSystemDefaults.Controls.Add(Me.UltraTabPageControl3)
        Me.utcSystemDefaults.Controls.Add(Me.UltraTabPageControl4)
        Me.utcSystemDefaults.Controls.Add(Me.UltraTabPageControl5)
        Me.utcSystemDefaults.Controls.Add(Me.UltraTabPageControl6)
        Me.utcSystemDefaults.Controls.Add(Me.UltraTabPageControl7)
        Me.utcSystemDefaults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcSystemDefaults.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.utcSystemDefaults.Location = New System.Drawing.Point(5, 5)
        Me.utcSystemDefaults.Name = "utcSystemDefaults"
        Me.utcSystemDefaults.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.pnSystemDefaults})
        Me.utcSystemDefaults.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcSystemDefaults.Size = New System.Drawing.Size(718, 368)
        Me.utcSystemDefaults.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Office2003
        Me.utcSystemDefaults.TabIndex = 0
        Me.utcSystemDefaults.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowFixed
        Appearance82.TextHAlign = Infragistics.Win.HAlign.Left
        UltraTab1.Appearance = Appearance82
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Fees"
        Appearance83.TextHAlign = Infragistics.Win.HAlign.Left
        UltraTab2.Appearance = Appearance83
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Taxes"
        Appearance84.TextHAlign = Infragistics.Win.HAlign.Left
        UltraTab3.Appearance = Appearance84
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Service Contract"
        UltraTab3.Visible = False
        Appearance85.TextHAlign = Infragistics.Win.HAlign.Left
        UltraTab4.Appearance = Appearance85
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Insurance"
        UltraTab4.Visible = False
        Appearance86.TextHAlign = Infragistics.Win.HAlign.Left
        UltraTab5.Appearance = Appearance86
        UltraTab5.TabPage = Me.UltraTabPageControl5
        UltraTab5.Text = "Inventory"
        Appearance87.TextHAlign = Infragistics.Win.HAlign.Left
        UltraTab6.Appearance = Appearance87
        UltraTab6.TabPage = Me.UltraTabPageControl6
        UltraTab6.Text = "Finance"
        Appearance88.TextHAlign = Infragistics.Win.HAlign.Left
        UltraTab7.Appearance = Appearance88
        UltraTab7.TabPage = Me.UltraTabPageControl7
        UltraTab7.Text = "Preferences"
        UltraTab7.Visible = False
        Me.utcSystemDefaults.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Controls.Add(Me.pnSystemDefaults)
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(714, 341)
        '
        'pnSystemDefaults2
        '
        Me.pnSystemDefaults2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnSystemDefaults2.Location = New System.Drawing.Point(0, 418)
        Me.pnSystemDefaults2.Name = "pnSystemDefaults2"
        Me.pnSystemDefaults2.Size = New System.Drawing.Size(728, 16)
        Me.pnSystemDefaults2.TabIndex = 1
        '
        'pnSystemDefaults1
        '
        Me.pnSystemDefaults1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnSystemDefaults1.Location = New System.Drawing.Point(0, 0)
        Me.pnSystemDefaults1.Name = "pnSystemDefaults1"
        Me.pnSystemDefaults1.Size = New System.Drawing.Size(728, 40)
        Me.pnSystemDefaults1.TabIndex = 0
        '
        'pnSystemDefaults
        '
        Me.pnSystemDefaults.Controls.Add(Me.cmdSave)
        Me.pnSystemDefaults.Controls.Add(Me.cmdCancel)
        Me.pnSystemDefaults.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnSystemDefaults.Location = New System.Drawing.Point(0, 277)
        Me.pnSystemDefaults.Name = "pnSystemDefaults"
        Me.pnSystemDefaults.Size = New System.Drawing.Size(714, 64)
        Me.pnSystemDefaults.TabIndex = 12
        '
        'cmdSave
        '
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Blue
        Me.cmdSave.Image = My.Resources.Resources.drive_disk
        Me.cmdSave.Location = New System.Drawing.Point(448, 5)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(128, 56)
        Me.cmdSave.TabIndex = 111
        Me.cmdSave.Text = "Save"
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(582, 5)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(128, 56)
        Me.cmdCancel.TabIndex = 112
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmSystemDefaults
        '
        Me.ClientSize = New System.Drawing.Size(728, 434)
        Me.ControlBox = False
        Me.Controls.Add(Me.npSystemDefaults)
        Me.Name = "frmSystemDefaults"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Defaults"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.gbSellerFees.ResumeLayout(False)
        CType(Me.txtFilingFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitleFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSmogCert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDealerSmog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDocFee, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbDMVFees.ResumeLayout(False)
        Me.gbDMVFees.PerformLayout()
        CType(Me.txtDocStampFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSmogExemption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTireWasteFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeightFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegFee, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.txtLocalTaxCeilingAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLuxuryTaxFloorAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTradeTaxable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPaidOthersTaxable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMiscTaxable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboWarrantyTaxable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.UltraTabPageControl5.PerformLayout()
        CType(Me.txtDealerPackAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAutoStockNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNewUsed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInventoryType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVehicleType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.UltraTabPageControl6.PerformLayout()
        CType(Me.cboCrgIntOnPrePaid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAllowPrePaidFinance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCalculateOddDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInterestType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPaymentRoundingType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDefaultLender, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDefaultDealType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPayPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npSystemDefaults.ResumeLayout(False)
        Me.pnSystemDefaults3.ResumeLayout(False)
        CType(Me.utcSystemDefaults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcSystemDefaults.ResumeLayout(False)
        Me.UltraTabSharedControlsPage1.ResumeLayout(False)
        Me.pnSystemDefaults.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
