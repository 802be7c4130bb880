Partial Class frmQuickDeal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim NiceContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim NiceContainerStyle2 As PureComponents.NicePanel.ContainerStyle
        Dim NiceHeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim NiceHeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim NicePanelHeaderStyle3, NicePanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle
        Dim NicePanelStyle2 As PureComponents.NicePanel.PanelStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuickDeal))
        Dim AppearanceBase4 As Infragistics.Win.Appearance
        Dim AppearanceBase9 As Infragistics.Win.Appearance
        Dim AppearanceBase10 As Infragistics.Win.Appearance
        Dim AppearanceBase11 As Infragistics.Win.Appearance
        Dim AppearanceBase12 As Infragistics.Win.Appearance
        Dim AppearanceBase13 As Infragistics.Win.Appearance
        Dim AppearanceBase14 As Infragistics.Win.Appearance
        Dim AppearanceBase15 As Infragistics.Win.Appearance
        Dim AppearanceBase16 As Infragistics.Win.Appearance
        Dim AppearanceBase17 As Infragistics.Win.Appearance
        NicePanelStyle2 = New PureComponents.NicePanel.PanelStyle
        NiceContainerStyle2 = New PureComponents.NicePanel.ContainerStyle
        NicePanelHeaderStyle3 = New PureComponents.NicePanel.PanelHeaderStyle
        NicePanelHeaderStyle4 = New PureComponents.NicePanel.PanelHeaderStyle
        AppearanceBase4 = New Infragistics.Win.Appearance
        AppearanceBase9 = New Infragistics.Win.Appearance
        AppearanceBase10 = New Infragistics.Win.Appearance
        AppearanceBase11 = New Infragistics.Win.Appearance
        AppearanceBase12 = New Infragistics.Win.Appearance
        AppearanceBase13 = New Infragistics.Win.Appearance
        AppearanceBase14 = New Infragistics.Win.Appearance
        AppearanceBase15 = New Infragistics.Win.Appearance
        AppearanceBase16 = New Infragistics.Win.Appearance
        AppearanceBase17 = New Infragistics.Win.Appearance
        Me.npQuickDeal = New PureComponents.NicePanel.NicePanel
        Me.pnQuickDeal2 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblQDVehicle = New System.Windows.Forms.Label
        Me.txtQDStockNumber = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.cmdClear = New System.Windows.Forms.Button
        Me.cmdInvSearch = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.lblQD90 = New System.Windows.Forms.Label
        Me.lblQD60 = New System.Windows.Forms.Label
        Me.lblQD30 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.lblQD84 = New System.Windows.Forms.Label
        Me.lblQD54 = New System.Windows.Forms.Label
        Me.lblQD24 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.lblQD78 = New System.Windows.Forms.Label
        Me.lblQD48 = New System.Windows.Forms.Label
        Me.lblQD18 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.lblQD72 = New System.Windows.Forms.Label
        Me.lblQD42 = New System.Windows.Forms.Label
        Me.lblQD12 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.lblQD66 = New System.Windows.Forms.Label
        Me.lblQD36 = New System.Windows.Forms.Label
        Me.lblQD6 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.gbQuickDeal13 = New System.Windows.Forms.GroupBox
        Me.txtQDTotalSale = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtQDTotalPayments = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtQDFinanceCharge = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtQDAmountFinanced = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtQDTotalDown = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtQDLastPayment = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtQDMonthlyPayment = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtQDSalesTax = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtQDTaxableSales = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.gbQuickDeal2 = New System.Windows.Forms.GroupBox
        Me.dvQDFirstPay = New System.Windows.Forms.DateTimePicker
        Me.cboQDNumPayments = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtQDServiceContact = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtQDGAPInsurance = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtQDInsuranceTotal = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtQDPayoff = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtQDTradeInAmount = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtQDAPRRate = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtQDAddOnRate = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtQDCashDown = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.gbQuickDeal1 = New System.Windows.Forms.GroupBox
        Me.cboQDCounty = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtQDSmogCert = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtQDRegistrationFee = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtQDLicesnseFee = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtQDTaxRate = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtQDSmogFees = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtQDDocPrep = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtQDAccessories = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtQDCashPrice = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.pnQuickDeal1 = New System.Windows.Forms.Panel
        Me.npQuickDeal.SuspendLayout()
        Me.pnQuickDeal2.SuspendLayout()
        Me.gbQuickDeal13.SuspendLayout()
        Me.gbQuickDeal2.SuspendLayout()
        CType(Me.cboQDNumPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbQuickDeal1.SuspendLayout()
        CType(Me.cboQDCounty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npQuickDeal
        '
        Me.npQuickDeal.BackColor = System.Drawing.Color.Transparent
        Me.npQuickDeal.CollapseButton = False
        NiceContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        NiceContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        NiceContainerImage2.Image = CType(Nothing, System.Drawing.Image)
        NiceContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        NiceContainerImage2.Transparency = 50
        Me.npQuickDeal.ContainerImage = NiceContainerImage2
        Me.npQuickDeal.ContextMenuButton = False
        Me.npQuickDeal.Controls.Add(Me.pnQuickDeal2)
        Me.npQuickDeal.Controls.Add(Me.pnQuickDeal1)
        Me.npQuickDeal.Dock = System.Windows.Forms.DockStyle.Fill
        NiceHeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        NiceHeaderImage3.Image = CType(Nothing, System.Drawing.Image)
        Me.npQuickDeal.FooterImage = NiceHeaderImage3
        Me.npQuickDeal.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npQuickDeal.FooterVisible = False
        Me.npQuickDeal.ForeColor = System.Drawing.Color.Black
        NiceHeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Configuration_Tools
        NiceHeaderImage4.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.npQuickDeal.HeaderImage = NiceHeaderImage4
        Me.npQuickDeal.HeaderText = "Quick Deal"
        Me.npQuickDeal.IsExpanded = True
        Me.npQuickDeal.Location = New System.Drawing.Point(0, 0)
        Me.npQuickDeal.Name = "npQuickDeal"
        Me.npQuickDeal.OriginalFooterVisible = False
        Me.npQuickDeal.OriginalHeight = 0
        Me.npQuickDeal.Resizable = False
        Me.npQuickDeal.Size = New System.Drawing.Size(856, 557)
        '
        'NiceContainerStyle2
        '
        NiceContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        NiceContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        NiceContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        NiceContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Single
        NiceContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        NiceContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        NiceContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        NiceContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        NiceContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        NiceContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NiceContainerStyle2.ForeColor = System.Drawing.Color.Black
        NiceContainerStyle2.Shape = PureComponents.NicePanel.Shape.RoundRectangular
        NicePanelStyle2.ContainerStyle = NiceContainerStyle2
        NicePanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        NicePanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        NicePanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        NicePanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.ReverseStandardGradient
        NicePanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        NicePanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        NicePanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        NicePanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NicePanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        NicePanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        NicePanelStyle2.FooterStyle = NicePanelHeaderStyle3
        NicePanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        NicePanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        NicePanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        NicePanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.StandardGradient
        NicePanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        NicePanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        NicePanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        NicePanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        NicePanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        NicePanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Standard
        NicePanelStyle2.HeaderStyle = NicePanelHeaderStyle4
        Me.npQuickDeal.Style = NicePanelStyle2
        Me.npQuickDeal.TabIndex = 0
        '
        'pnQuickDeal2
        '
        Me.pnQuickDeal2.Controls.Add(Me.Button1)
        Me.pnQuickDeal2.Controls.Add(Me.lblQDVehicle)
        Me.pnQuickDeal2.Controls.Add(Me.txtQDStockNumber)
        Me.pnQuickDeal2.Controls.Add(Me.Label66)
        Me.pnQuickDeal2.Controls.Add(Me.cmdClear)
        Me.pnQuickDeal2.Controls.Add(Me.cmdInvSearch)
        Me.pnQuickDeal2.Controls.Add(Me.cmdPrint)
        Me.pnQuickDeal2.Controls.Add(Me.cmdCancel)
        Me.pnQuickDeal2.Controls.Add(Me.lblQD90)
        Me.pnQuickDeal2.Controls.Add(Me.lblQD60)
        Me.pnQuickDeal2.Controls.Add(Me.lblQD30)
        Me.pnQuickDeal2.Controls.Add(Me.Label63)
        Me.pnQuickDeal2.Controls.Add(Me.Label64)
        Me.pnQuickDeal2.Controls.Add(Me.Label65)
        Me.pnQuickDeal2.Controls.Add(Me.lblQD84)
        Me.pnQuickDeal2.Controls.Add(Me.lblQD54)
        Me.pnQuickDeal2.Controls.Add(Me.lblQD24)
        Me.pnQuickDeal2.Controls.Add(Me.Label57)
        Me.pnQuickDeal2.Controls.Add(Me.Label58)
        Me.pnQuickDeal2.Controls.Add(Me.Label59)
        Me.pnQuickDeal2.Controls.Add(Me.lblQD78)
        Me.pnQuickDeal2.Controls.Add(Me.lblQD48)
        Me.pnQuickDeal2.Controls.Add(Me.lblQD18)
        Me.pnQuickDeal2.Controls.Add(Me.Label51)
        Me.pnQuickDeal2.Controls.Add(Me.Label52)
        Me.pnQuickDeal2.Controls.Add(Me.Label53)
        Me.pnQuickDeal2.Controls.Add(Me.lblQD72)
        Me.pnQuickDeal2.Controls.Add(Me.lblQD42)
        Me.pnQuickDeal2.Controls.Add(Me.lblQD12)
        Me.pnQuickDeal2.Controls.Add(Me.Label45)
        Me.pnQuickDeal2.Controls.Add(Me.Label46)
        Me.pnQuickDeal2.Controls.Add(Me.Label47)
        Me.pnQuickDeal2.Controls.Add(Me.lblQD66)
        Me.pnQuickDeal2.Controls.Add(Me.lblQD36)
        Me.pnQuickDeal2.Controls.Add(Me.lblQD6)
        Me.pnQuickDeal2.Controls.Add(Me.Label39)
        Me.pnQuickDeal2.Controls.Add(Me.Label40)
        Me.pnQuickDeal2.Controls.Add(Me.Label41)
        Me.pnQuickDeal2.Controls.Add(Me.Label35)
        Me.pnQuickDeal2.Controls.Add(Me.Label34)
        Me.pnQuickDeal2.Controls.Add(Me.Label33)
        Me.pnQuickDeal2.Controls.Add(Me.Label32)
        Me.pnQuickDeal2.Controls.Add(Me.Label31)
        Me.pnQuickDeal2.Controls.Add(Me.Label30)
        Me.pnQuickDeal2.Controls.Add(Me.Label21)
        Me.pnQuickDeal2.Controls.Add(Me.gbQuickDeal13)
        Me.pnQuickDeal2.Controls.Add(Me.gbQuickDeal2)
        Me.pnQuickDeal2.Controls.Add(Me.gbQuickDeal1)
        Me.pnQuickDeal2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnQuickDeal2.Location = New System.Drawing.Point(0, 32)
        Me.pnQuickDeal2.Name = "pnQuickDeal2"
        Me.pnQuickDeal2.Size = New System.Drawing.Size(856, 525)
        Me.pnQuickDeal2.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(213, 35)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(47, 28)
        Me.Button1.TabIndex = 63
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'lblQDVehicle
        '
        Me.lblQDVehicle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQDVehicle.Location = New System.Drawing.Point(152, 40)
        Me.lblQDVehicle.Name = "lblQDVehicle"
        Me.lblQDVehicle.Size = New System.Drawing.Size(288, 24)
        Me.lblQDVehicle.TabIndex = 62
        Me.lblQDVehicle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDStockNumber
        '
        Me.txtQDStockNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDStockNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDStockNumber.Location = New System.Drawing.Point(272, 10)
        Me.txtQDStockNumber.Name = "txtQDStockNumber"
        Me.txtQDStockNumber.Size = New System.Drawing.Size(136, 23)
        Me.txtQDStockNumber.TabIndex = 61
        Me.txtQDStockNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(152, 8)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(144, 24)
        Me.Label66.TabIndex = 60
        Me.Label66.Text = "Stock Number"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdClear
        '
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdClear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.Blue
        Me.cmdClear.Image = My.Resources.Resources.My_Documents
        Me.cmdClear.Location = New System.Drawing.Point(448, 8)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(128, 56)
        Me.cmdClear.TabIndex = 59
        Me.cmdClear.Text = "Clear Q.D."
        Me.cmdClear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdInvSearch
        '
        Me.cmdInvSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdInvSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdInvSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInvSearch.ForeColor = System.Drawing.Color.Blue
        Me.cmdInvSearch.Image = My.Resources.Resources.find
        Me.cmdInvSearch.Location = New System.Drawing.Point(8, 8)
        Me.cmdInvSearch.Name = "cmdInvSearch"
        Me.cmdInvSearch.Size = New System.Drawing.Size(136, 56)
        Me.cmdInvSearch.TabIndex = 58
        Me.cmdInvSearch.Text = "Search Inventory"
        Me.cmdInvSearch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdInvSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdPrint
        '
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.Color.Blue
        Me.cmdPrint.Image = My.Resources.Resources.Printer
        Me.cmdPrint.Location = New System.Drawing.Point(584, 8)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(128, 56)
        Me.cmdPrint.TabIndex = 56
        Me.cmdPrint.Text = "Print Q.D."
        Me.cmdPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(720, 8)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(128, 56)
        Me.cmdCancel.TabIndex = 57
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'lblQD90
        '
        Me.lblQD90.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQD90.Location = New System.Drawing.Point(704, 496)
        Me.lblQD90.Name = "lblQD90"
        Me.lblQD90.Size = New System.Drawing.Size(144, 24)
        Me.lblQD90.TabIndex = 55
        Me.lblQD90.Text = "$0.00"
        Me.lblQD90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQD60
        '
        Me.lblQD60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQD60.Location = New System.Drawing.Point(424, 496)
        Me.lblQD60.Name = "lblQD60"
        Me.lblQD60.Size = New System.Drawing.Size(136, 24)
        Me.lblQD60.TabIndex = 54
        Me.lblQD60.Text = "$0.00"
        Me.lblQD60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQD30
        '
        Me.lblQD30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQD30.Location = New System.Drawing.Point(144, 496)
        Me.lblQD30.Name = "lblQD30"
        Me.lblQD30.Size = New System.Drawing.Size(136, 24)
        Me.lblQD30.TabIndex = 53
        Me.lblQD30.Text = "$0.00"
        Me.lblQD30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(568, 496)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(136, 24)
        Me.Label63.TabIndex = 52
        Me.Label63.Text = "90"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(288, 496)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(136, 24)
        Me.Label64.TabIndex = 51
        Me.Label64.Text = "60"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(8, 496)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(136, 24)
        Me.Label65.TabIndex = 50
        Me.Label65.Text = "30"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQD84
        '
        Me.lblQD84.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQD84.Location = New System.Drawing.Point(704, 472)
        Me.lblQD84.Name = "lblQD84"
        Me.lblQD84.Size = New System.Drawing.Size(144, 24)
        Me.lblQD84.TabIndex = 49
        Me.lblQD84.Text = "$0.00"
        Me.lblQD84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQD54
        '
        Me.lblQD54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQD54.Location = New System.Drawing.Point(424, 472)
        Me.lblQD54.Name = "lblQD54"
        Me.lblQD54.Size = New System.Drawing.Size(136, 24)
        Me.lblQD54.TabIndex = 48
        Me.lblQD54.Text = "$0.00"
        Me.lblQD54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQD24
        '
        Me.lblQD24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQD24.Location = New System.Drawing.Point(144, 472)
        Me.lblQD24.Name = "lblQD24"
        Me.lblQD24.Size = New System.Drawing.Size(136, 24)
        Me.lblQD24.TabIndex = 47
        Me.lblQD24.Text = "$0.00"
        Me.lblQD24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(568, 472)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(136, 24)
        Me.Label57.TabIndex = 46
        Me.Label57.Text = "84"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(288, 472)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(136, 24)
        Me.Label58.TabIndex = 45
        Me.Label58.Text = "54"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(8, 472)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(136, 24)
        Me.Label59.TabIndex = 44
        Me.Label59.Text = "24"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQD78
        '
        Me.lblQD78.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQD78.Location = New System.Drawing.Point(704, 448)
        Me.lblQD78.Name = "lblQD78"
        Me.lblQD78.Size = New System.Drawing.Size(144, 24)
        Me.lblQD78.TabIndex = 43
        Me.lblQD78.Text = "$0.00"
        Me.lblQD78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQD48
        '
        Me.lblQD48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQD48.Location = New System.Drawing.Point(424, 448)
        Me.lblQD48.Name = "lblQD48"
        Me.lblQD48.Size = New System.Drawing.Size(136, 24)
        Me.lblQD48.TabIndex = 42
        Me.lblQD48.Text = "$0.00"
        Me.lblQD48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQD18
        '
        Me.lblQD18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQD18.Location = New System.Drawing.Point(144, 448)
        Me.lblQD18.Name = "lblQD18"
        Me.lblQD18.Size = New System.Drawing.Size(136, 24)
        Me.lblQD18.TabIndex = 41
        Me.lblQD18.Text = "$0.00"
        Me.lblQD18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(568, 448)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(136, 24)
        Me.Label51.TabIndex = 40
        Me.Label51.Text = "78"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(288, 448)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(136, 24)
        Me.Label52.TabIndex = 39
        Me.Label52.Text = "48"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(8, 448)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(136, 24)
        Me.Label53.TabIndex = 38
        Me.Label53.Text = "18"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQD72
        '
        Me.lblQD72.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQD72.Location = New System.Drawing.Point(704, 424)
        Me.lblQD72.Name = "lblQD72"
        Me.lblQD72.Size = New System.Drawing.Size(144, 24)
        Me.lblQD72.TabIndex = 37
        Me.lblQD72.Text = "$0.00"
        Me.lblQD72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQD42
        '
        Me.lblQD42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQD42.Location = New System.Drawing.Point(424, 424)
        Me.lblQD42.Name = "lblQD42"
        Me.lblQD42.Size = New System.Drawing.Size(136, 24)
        Me.lblQD42.TabIndex = 36
        Me.lblQD42.Text = "$0.00"
        Me.lblQD42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQD12
        '
        Me.lblQD12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQD12.Location = New System.Drawing.Point(144, 424)
        Me.lblQD12.Name = "lblQD12"
        Me.lblQD12.Size = New System.Drawing.Size(136, 24)
        Me.lblQD12.TabIndex = 35
        Me.lblQD12.Text = "$0.00"
        Me.lblQD12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(568, 424)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(136, 24)
        Me.Label45.TabIndex = 34
        Me.Label45.Text = "72"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(288, 424)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(136, 24)
        Me.Label46.TabIndex = 33
        Me.Label46.Text = "42"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(8, 424)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(136, 24)
        Me.Label47.TabIndex = 32
        Me.Label47.Text = "12"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQD66
        '
        Me.lblQD66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQD66.Location = New System.Drawing.Point(704, 400)
        Me.lblQD66.Name = "lblQD66"
        Me.lblQD66.Size = New System.Drawing.Size(144, 24)
        Me.lblQD66.TabIndex = 31
        Me.lblQD66.Text = "$0.00"
        Me.lblQD66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQD36
        '
        Me.lblQD36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQD36.Location = New System.Drawing.Point(424, 400)
        Me.lblQD36.Name = "lblQD36"
        Me.lblQD36.Size = New System.Drawing.Size(136, 24)
        Me.lblQD36.TabIndex = 30
        Me.lblQD36.Text = "$0.00"
        Me.lblQD36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQD6
        '
        Me.lblQD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQD6.Location = New System.Drawing.Point(144, 400)
        Me.lblQD6.Name = "lblQD6"
        Me.lblQD6.Size = New System.Drawing.Size(136, 24)
        Me.lblQD6.TabIndex = 29
        Me.lblQD6.Text = "$0.00"
        Me.lblQD6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(568, 400)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(136, 24)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "66"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(288, 400)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(136, 24)
        Me.Label40.TabIndex = 27
        Me.Label40.Text = "36"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(8, 400)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(136, 24)
        Me.Label41.TabIndex = 26
        Me.Label41.Text = "6"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(704, 376)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(144, 24)
        Me.Label35.TabIndex = 25
        Me.Label35.Text = "Payment"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(424, 376)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(136, 24)
        Me.Label34.TabIndex = 24
        Me.Label34.Text = "Payment"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(144, 376)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(136, 24)
        Me.Label33.TabIndex = 23
        Me.Label33.Text = "Payment"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(568, 376)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(136, 24)
        Me.Label32.TabIndex = 22
        Me.Label32.Text = "Term/Months"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(288, 376)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(136, 24)
        Me.Label31.TabIndex = 21
        Me.Label31.Text = "Term/Months"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(8, 376)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(136, 24)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "Term/Months"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 344)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(840, 24)
        Me.Label21.TabIndex = 19
        Me.Label21.Text = "Smog Certificate"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbQuickDeal13
        '
        Me.gbQuickDeal13.Controls.Add(Me.txtQDTotalSale)
        Me.gbQuickDeal13.Controls.Add(Me.Label22)
        Me.gbQuickDeal13.Controls.Add(Me.txtQDTotalPayments)
        Me.gbQuickDeal13.Controls.Add(Me.Label23)
        Me.gbQuickDeal13.Controls.Add(Me.txtQDFinanceCharge)
        Me.gbQuickDeal13.Controls.Add(Me.Label24)
        Me.gbQuickDeal13.Controls.Add(Me.txtQDAmountFinanced)
        Me.gbQuickDeal13.Controls.Add(Me.Label25)
        Me.gbQuickDeal13.Controls.Add(Me.txtQDTotalDown)
        Me.gbQuickDeal13.Controls.Add(Me.Label26)
        Me.gbQuickDeal13.Controls.Add(Me.txtQDLastPayment)
        Me.gbQuickDeal13.Controls.Add(Me.Label27)
        Me.gbQuickDeal13.Controls.Add(Me.txtQDMonthlyPayment)
        Me.gbQuickDeal13.Controls.Add(Me.Label28)
        Me.gbQuickDeal13.Controls.Add(Me.txtQDSalesTax)
        Me.gbQuickDeal13.Controls.Add(Me.Label29)
        Me.gbQuickDeal13.Controls.Add(Me.txtQDTaxableSales)
        Me.gbQuickDeal13.Controls.Add(Me.Label3)
        Me.gbQuickDeal13.Location = New System.Drawing.Point(568, 72)
        Me.gbQuickDeal13.Name = "gbQuickDeal13"
        Me.gbQuickDeal13.Size = New System.Drawing.Size(280, 264)
        Me.gbQuickDeal13.TabIndex = 2
        Me.gbQuickDeal13.TabStop = False
        '
        'txtQDTotalSale
        '
        Me.txtQDTotalSale.BackColor = System.Drawing.Color.Blue
        Me.txtQDTotalSale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDTotalSale.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtQDTotalSale.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDTotalSale.ForeColor = System.Drawing.Color.White
        Me.txtQDTotalSale.Location = New System.Drawing.Point(136, 208)
        Me.txtQDTotalSale.Name = "txtQDTotalSale"
        Me.txtQDTotalSale.Size = New System.Drawing.Size(136, 23)
        Me.txtQDTotalSale.TabIndex = 35
        Me.txtQDTotalSale.Text = "$0.00"
        Me.txtQDTotalSale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 208)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(128, 24)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "Total Sale"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDTotalPayments
        '
        Me.txtQDTotalPayments.BackColor = System.Drawing.Color.Blue
        Me.txtQDTotalPayments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDTotalPayments.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtQDTotalPayments.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDTotalPayments.ForeColor = System.Drawing.Color.White
        Me.txtQDTotalPayments.Location = New System.Drawing.Point(136, 184)
        Me.txtQDTotalPayments.Name = "txtQDTotalPayments"
        Me.txtQDTotalPayments.Size = New System.Drawing.Size(136, 23)
        Me.txtQDTotalPayments.TabIndex = 33
        Me.txtQDTotalPayments.Text = "$0.00"
        Me.txtQDTotalPayments.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 184)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(128, 24)
        Me.Label23.TabIndex = 32
        Me.Label23.Text = "Total Payments"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDFinanceCharge
        '
        Me.txtQDFinanceCharge.BackColor = System.Drawing.Color.Blue
        Me.txtQDFinanceCharge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDFinanceCharge.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtQDFinanceCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDFinanceCharge.ForeColor = System.Drawing.Color.White
        Me.txtQDFinanceCharge.Location = New System.Drawing.Point(136, 160)
        Me.txtQDFinanceCharge.Name = "txtQDFinanceCharge"
        Me.txtQDFinanceCharge.Size = New System.Drawing.Size(136, 23)
        Me.txtQDFinanceCharge.TabIndex = 31
        Me.txtQDFinanceCharge.Text = "$0.00"
        Me.txtQDFinanceCharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(8, 160)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(128, 24)
        Me.Label24.TabIndex = 30
        Me.Label24.Text = "Finance Charge"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDAmountFinanced
        '
        Me.txtQDAmountFinanced.BackColor = System.Drawing.Color.Blue
        Me.txtQDAmountFinanced.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDAmountFinanced.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtQDAmountFinanced.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDAmountFinanced.ForeColor = System.Drawing.Color.White
        Me.txtQDAmountFinanced.Location = New System.Drawing.Point(136, 136)
        Me.txtQDAmountFinanced.Name = "txtQDAmountFinanced"
        Me.txtQDAmountFinanced.Size = New System.Drawing.Size(136, 23)
        Me.txtQDAmountFinanced.TabIndex = 29
        Me.txtQDAmountFinanced.Text = "$0.00"
        Me.txtQDAmountFinanced.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 139)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(128, 19)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "Amount Financed"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDTotalDown
        '
        Me.txtQDTotalDown.BackColor = System.Drawing.Color.Blue
        Me.txtQDTotalDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDTotalDown.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtQDTotalDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDTotalDown.ForeColor = System.Drawing.Color.White
        Me.txtQDTotalDown.Location = New System.Drawing.Point(136, 112)
        Me.txtQDTotalDown.Name = "txtQDTotalDown"
        Me.txtQDTotalDown.Size = New System.Drawing.Size(136, 23)
        Me.txtQDTotalDown.TabIndex = 27
        Me.txtQDTotalDown.Text = "$0.00"
        Me.txtQDTotalDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 112)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(128, 24)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = "Total Down Amt"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDLastPayment
        '
        Me.txtQDLastPayment.BackColor = System.Drawing.Color.Blue
        Me.txtQDLastPayment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDLastPayment.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtQDLastPayment.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDLastPayment.ForeColor = System.Drawing.Color.White
        Me.txtQDLastPayment.Location = New System.Drawing.Point(136, 88)
        Me.txtQDLastPayment.Name = "txtQDLastPayment"
        Me.txtQDLastPayment.Size = New System.Drawing.Size(136, 23)
        Me.txtQDLastPayment.TabIndex = 25
        Me.txtQDLastPayment.Text = "$0.00"
        Me.txtQDLastPayment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 88)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(128, 21)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "Last Payment"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDMonthlyPayment
        '
        Me.txtQDMonthlyPayment.BackColor = System.Drawing.Color.Blue
        Me.txtQDMonthlyPayment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDMonthlyPayment.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtQDMonthlyPayment.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDMonthlyPayment.ForeColor = System.Drawing.Color.White
        Me.txtQDMonthlyPayment.Location = New System.Drawing.Point(136, 64)
        Me.txtQDMonthlyPayment.Name = "txtQDMonthlyPayment"
        Me.txtQDMonthlyPayment.Size = New System.Drawing.Size(136, 23)
        Me.txtQDMonthlyPayment.TabIndex = 23
        Me.txtQDMonthlyPayment.Text = "$0.00"
        Me.txtQDMonthlyPayment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 65)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(128, 22)
        Me.Label28.TabIndex = 22
        Me.Label28.Text = "Monthly Payment"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDSalesTax
        '
        Me.txtQDSalesTax.BackColor = System.Drawing.Color.Blue
        Me.txtQDSalesTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDSalesTax.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtQDSalesTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDSalesTax.ForeColor = System.Drawing.Color.White
        Me.txtQDSalesTax.Location = New System.Drawing.Point(136, 40)
        Me.txtQDSalesTax.Name = "txtQDSalesTax"
        Me.txtQDSalesTax.Size = New System.Drawing.Size(136, 23)
        Me.txtQDSalesTax.TabIndex = 21
        Me.txtQDSalesTax.Text = "$0.00"
        Me.txtQDSalesTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(8, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(128, 24)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "Sales Tax"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDTaxableSales
        '
        Me.txtQDTaxableSales.BackColor = System.Drawing.Color.Blue
        Me.txtQDTaxableSales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDTaxableSales.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtQDTaxableSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDTaxableSales.ForeColor = System.Drawing.Color.White
        Me.txtQDTaxableSales.Location = New System.Drawing.Point(136, 16)
        Me.txtQDTaxableSales.Name = "txtQDTaxableSales"
        Me.txtQDTaxableSales.Size = New System.Drawing.Size(136, 23)
        Me.txtQDTaxableSales.TabIndex = 3
        Me.txtQDTaxableSales.Text = "$0.00"
        Me.txtQDTaxableSales.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Taxable Sales"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbQuickDeal2
        '
        Me.gbQuickDeal2.Controls.Add(Me.dvQDFirstPay)
        Me.gbQuickDeal2.Controls.Add(Me.cboQDNumPayments)
        Me.gbQuickDeal2.Controls.Add(Me.txtQDServiceContact)
        Me.gbQuickDeal2.Controls.Add(Me.Label12)
        Me.gbQuickDeal2.Controls.Add(Me.txtQDGAPInsurance)
        Me.gbQuickDeal2.Controls.Add(Me.Label13)
        Me.gbQuickDeal2.Controls.Add(Me.txtQDInsuranceTotal)
        Me.gbQuickDeal2.Controls.Add(Me.Label14)
        Me.gbQuickDeal2.Controls.Add(Me.txtQDPayoff)
        Me.gbQuickDeal2.Controls.Add(Me.Label15)
        Me.gbQuickDeal2.Controls.Add(Me.txtQDTradeInAmount)
        Me.gbQuickDeal2.Controls.Add(Me.Label16)
        Me.gbQuickDeal2.Controls.Add(Me.txtQDAPRRate)
        Me.gbQuickDeal2.Controls.Add(Me.Label17)
        Me.gbQuickDeal2.Controls.Add(Me.txtQDAddOnRate)
        Me.gbQuickDeal2.Controls.Add(Me.Label18)
        Me.gbQuickDeal2.Controls.Add(Me.txtQDCashDown)
        Me.gbQuickDeal2.Controls.Add(Me.Label19)
        Me.gbQuickDeal2.Controls.Add(Me.Label20)
        Me.gbQuickDeal2.Controls.Add(Me.Label2)
        Me.gbQuickDeal2.Location = New System.Drawing.Point(288, 72)
        Me.gbQuickDeal2.Name = "gbQuickDeal2"
        Me.gbQuickDeal2.Size = New System.Drawing.Size(280, 264)
        Me.gbQuickDeal2.TabIndex = 1
        Me.gbQuickDeal2.TabStop = False
        '
        'dvQDFirstPay
        '
        Me.dvQDFirstPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dvQDFirstPay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dvQDFirstPay.Location = New System.Drawing.Point(136, 40)
        Me.dvQDFirstPay.Name = "dvQDFirstPay"
        Me.dvQDFirstPay.Size = New System.Drawing.Size(136, 23)
        Me.dvQDFirstPay.TabIndex = 126
        '
        'cboQDNumPayments
        '
        Me.cboQDNumPayments.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        AppearanceBase4.BackColor = System.Drawing.Color.White
        Me.cboQDNumPayments.DisplayLayout.Appearance = AppearanceBase4
        Me.cboQDNumPayments.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboQDNumPayments.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboQDNumPayments.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        AppearanceBase9.BackColor = System.Drawing.Color.Transparent
        Me.cboQDNumPayments.DisplayLayout.Override.CardAreaAppearance = AppearanceBase9
        Me.cboQDNumPayments.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboQDNumPayments.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        AppearanceBase10.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        AppearanceBase10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        AppearanceBase10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        AppearanceBase10.FontData.BoldAsString = "True"
        AppearanceBase10.FontData.Name = "Arial"
        AppearanceBase10.FontData.SizeInPoints = 10.0!
        AppearanceBase10.ForeColor = System.Drawing.Color.White
        AppearanceBase10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboQDNumPayments.DisplayLayout.Override.HeaderAppearance = AppearanceBase10
        Me.cboQDNumPayments.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        AppearanceBase11.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        AppearanceBase11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        AppearanceBase11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboQDNumPayments.DisplayLayout.Override.RowSelectorAppearance = AppearanceBase11
        AppearanceBase12.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        AppearanceBase12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        AppearanceBase12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboQDNumPayments.DisplayLayout.Override.SelectedRowAppearance = AppearanceBase12
        Me.cboQDNumPayments.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboQDNumPayments.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboQDNumPayments.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboQDNumPayments.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboQDNumPayments.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboQDNumPayments.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboQDNumPayments.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboQDNumPayments.DisplayMember = ""
        Me.cboQDNumPayments.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboQDNumPayments.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQDNumPayments.Location = New System.Drawing.Point(136, 15)
        Me.cboQDNumPayments.Name = "cboQDNumPayments"
        Me.cboQDNumPayments.Size = New System.Drawing.Size(136, 24)
        Me.cboQDNumPayments.TabIndex = 119
        Me.cboQDNumPayments.ValueMember = ""
        '
        'txtQDServiceContact
        '
        Me.txtQDServiceContact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDServiceContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDServiceContact.Location = New System.Drawing.Point(136, 232)
        Me.txtQDServiceContact.Name = "txtQDServiceContact"
        Me.txtQDServiceContact.Size = New System.Drawing.Size(136, 23)
        Me.txtQDServiceContact.TabIndex = 37
        Me.txtQDServiceContact.Text = "$0.00"
        Me.txtQDServiceContact.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 232)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 24)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "Service Contract"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDGAPInsurance
        '
        Me.txtQDGAPInsurance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDGAPInsurance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDGAPInsurance.Location = New System.Drawing.Point(136, 208)
        Me.txtQDGAPInsurance.Name = "txtQDGAPInsurance"
        Me.txtQDGAPInsurance.Size = New System.Drawing.Size(136, 23)
        Me.txtQDGAPInsurance.TabIndex = 35
        Me.txtQDGAPInsurance.Text = "$0.00"
        Me.txtQDGAPInsurance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 208)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 24)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "GAP Insurance"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDInsuranceTotal
        '
        Me.txtQDInsuranceTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDInsuranceTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDInsuranceTotal.Location = New System.Drawing.Point(136, 184)
        Me.txtQDInsuranceTotal.Name = "txtQDInsuranceTotal"
        Me.txtQDInsuranceTotal.Size = New System.Drawing.Size(136, 23)
        Me.txtQDInsuranceTotal.TabIndex = 33
        Me.txtQDInsuranceTotal.Text = "$0.00"
        Me.txtQDInsuranceTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 184)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 24)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Insurance Total"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDPayoff
        '
        Me.txtQDPayoff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDPayoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDPayoff.Location = New System.Drawing.Point(136, 160)
        Me.txtQDPayoff.Name = "txtQDPayoff"
        Me.txtQDPayoff.Size = New System.Drawing.Size(136, 23)
        Me.txtQDPayoff.TabIndex = 31
        Me.txtQDPayoff.Text = "$0.00"
        Me.txtQDPayoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 160)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(128, 24)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "Payoff"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDTradeInAmount
        '
        Me.txtQDTradeInAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDTradeInAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDTradeInAmount.Location = New System.Drawing.Point(136, 136)
        Me.txtQDTradeInAmount.Name = "txtQDTradeInAmount"
        Me.txtQDTradeInAmount.Size = New System.Drawing.Size(136, 23)
        Me.txtQDTradeInAmount.TabIndex = 29
        Me.txtQDTradeInAmount.Text = "$0.00"
        Me.txtQDTradeInAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 136)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(128, 24)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "Trade-In Amount"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDAPRRate
        '
        Me.txtQDAPRRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDAPRRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDAPRRate.Location = New System.Drawing.Point(136, 112)
        Me.txtQDAPRRate.Name = "txtQDAPRRate"
        Me.txtQDAPRRate.Size = New System.Drawing.Size(136, 23)
        Me.txtQDAPRRate.TabIndex = 27
        Me.txtQDAPRRate.Text = "0.00"
        Me.txtQDAPRRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 112)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(128, 24)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "A.P.R. %"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDAddOnRate
        '
        Me.txtQDAddOnRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDAddOnRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDAddOnRate.Location = New System.Drawing.Point(136, 88)
        Me.txtQDAddOnRate.Name = "txtQDAddOnRate"
        Me.txtQDAddOnRate.Size = New System.Drawing.Size(136, 23)
        Me.txtQDAddOnRate.TabIndex = 25
        Me.txtQDAddOnRate.Text = "0.00"
        Me.txtQDAddOnRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 24)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "Add-On Rate %"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDCashDown
        '
        Me.txtQDCashDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDCashDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDCashDown.Location = New System.Drawing.Point(136, 64)
        Me.txtQDCashDown.Name = "txtQDCashDown"
        Me.txtQDCashDown.Size = New System.Drawing.Size(136, 23)
        Me.txtQDCashDown.TabIndex = 23
        Me.txtQDCashDown.Text = "$0.00"
        Me.txtQDCashDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 64)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(128, 24)
        Me.Label19.TabIndex = 99
        Me.Label19.Text = "Cash Down"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 43)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(128, 24)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "1st Payment Due"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "# Of Payments"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbQuickDeal1
        '
        Me.gbQuickDeal1.Controls.Add(Me.cboQDCounty)
        Me.gbQuickDeal1.Controls.Add(Me.txtQDSmogCert)
        Me.gbQuickDeal1.Controls.Add(Me.Label11)
        Me.gbQuickDeal1.Controls.Add(Me.txtQDRegistrationFee)
        Me.gbQuickDeal1.Controls.Add(Me.Label10)
        Me.gbQuickDeal1.Controls.Add(Me.txtQDLicesnseFee)
        Me.gbQuickDeal1.Controls.Add(Me.Label9)
        Me.gbQuickDeal1.Controls.Add(Me.txtQDTaxRate)
        Me.gbQuickDeal1.Controls.Add(Me.Label8)
        Me.gbQuickDeal1.Controls.Add(Me.Label7)
        Me.gbQuickDeal1.Controls.Add(Me.txtQDSmogFees)
        Me.gbQuickDeal1.Controls.Add(Me.Label6)
        Me.gbQuickDeal1.Controls.Add(Me.txtQDDocPrep)
        Me.gbQuickDeal1.Controls.Add(Me.Label5)
        Me.gbQuickDeal1.Controls.Add(Me.txtQDAccessories)
        Me.gbQuickDeal1.Controls.Add(Me.Label4)
        Me.gbQuickDeal1.Controls.Add(Me.txtQDCashPrice)
        Me.gbQuickDeal1.Controls.Add(Me.Label1)
        Me.gbQuickDeal1.Location = New System.Drawing.Point(8, 72)
        Me.gbQuickDeal1.Name = "gbQuickDeal1"
        Me.gbQuickDeal1.Size = New System.Drawing.Size(280, 264)
        Me.gbQuickDeal1.TabIndex = 0
        Me.gbQuickDeal1.TabStop = False
        '
        'cboQDCounty
        '
        Me.cboQDCounty.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        AppearanceBase13.BackColor = System.Drawing.Color.White
        Me.cboQDCounty.DisplayLayout.Appearance = AppearanceBase13
        Me.cboQDCounty.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboQDCounty.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboQDCounty.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        AppearanceBase14.BackColor = System.Drawing.Color.Transparent
        Me.cboQDCounty.DisplayLayout.Override.CardAreaAppearance = AppearanceBase14
        Me.cboQDCounty.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboQDCounty.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        AppearanceBase15.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        AppearanceBase15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        AppearanceBase15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        AppearanceBase15.FontData.BoldAsString = "True"
        AppearanceBase15.FontData.Name = "Arial"
        AppearanceBase15.FontData.SizeInPoints = 10.0!
        AppearanceBase15.ForeColor = System.Drawing.Color.White
        AppearanceBase15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboQDCounty.DisplayLayout.Override.HeaderAppearance = AppearanceBase15
        Me.cboQDCounty.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        AppearanceBase16.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        AppearanceBase16.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        AppearanceBase16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboQDCounty.DisplayLayout.Override.RowSelectorAppearance = AppearanceBase16
        AppearanceBase17.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        AppearanceBase17.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        AppearanceBase17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboQDCounty.DisplayLayout.Override.SelectedRowAppearance = AppearanceBase17
        Me.cboQDCounty.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboQDCounty.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboQDCounty.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboQDCounty.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboQDCounty.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboQDCounty.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboQDCounty.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboQDCounty.DisplayMember = ""
        Me.cboQDCounty.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboQDCounty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQDCounty.Location = New System.Drawing.Point(136, 112)
        Me.cboQDCounty.Name = "cboQDCounty"
        Me.cboQDCounty.Size = New System.Drawing.Size(136, 24)
        Me.cboQDCounty.TabIndex = 119
        Me.cboQDCounty.ValueMember = ""
        '
        'txtQDSmogCert
        '
        Me.txtQDSmogCert.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDSmogCert.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDSmogCert.Location = New System.Drawing.Point(136, 208)
        Me.txtQDSmogCert.Name = "txtQDSmogCert"
        Me.txtQDSmogCert.Size = New System.Drawing.Size(136, 23)
        Me.txtQDSmogCert.TabIndex = 19
        Me.txtQDSmogCert.Text = "$0.00"
        Me.txtQDSmogCert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 208)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 24)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Smog Certificate"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDRegistrationFee
        '
        Me.txtQDRegistrationFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDRegistrationFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDRegistrationFee.Location = New System.Drawing.Point(136, 184)
        Me.txtQDRegistrationFee.Name = "txtQDRegistrationFee"
        Me.txtQDRegistrationFee.Size = New System.Drawing.Size(136, 23)
        Me.txtQDRegistrationFee.TabIndex = 17
        Me.txtQDRegistrationFee.Text = "$0.00"
        Me.txtQDRegistrationFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 184)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 24)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Registration Fee"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDLicesnseFee
        '
        Me.txtQDLicesnseFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDLicesnseFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDLicesnseFee.Location = New System.Drawing.Point(136, 160)
        Me.txtQDLicesnseFee.Name = "txtQDLicesnseFee"
        Me.txtQDLicesnseFee.Size = New System.Drawing.Size(136, 23)
        Me.txtQDLicesnseFee.TabIndex = 15
        Me.txtQDLicesnseFee.Text = "$0.00"
        Me.txtQDLicesnseFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 24)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "License Fee"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDTaxRate
        '
        Me.txtQDTaxRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDTaxRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDTaxRate.Location = New System.Drawing.Point(136, 136)
        Me.txtQDTaxRate.Name = "txtQDTaxRate"
        Me.txtQDTaxRate.Size = New System.Drawing.Size(136, 23)
        Me.txtQDTaxRate.TabIndex = 13
        Me.txtQDTaxRate.Text = "8.25"
        Me.txtQDTaxRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 24)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Tax Rate"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 24)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "County"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDSmogFees
        '
        Me.txtQDSmogFees.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDSmogFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDSmogFees.Location = New System.Drawing.Point(136, 88)
        Me.txtQDSmogFees.Name = "txtQDSmogFees"
        Me.txtQDSmogFees.Size = New System.Drawing.Size(136, 23)
        Me.txtQDSmogFees.TabIndex = 9
        Me.txtQDSmogFees.Text = "$0.00"
        Me.txtQDSmogFees.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 24)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Smog Seller Fees"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDDocPrep
        '
        Me.txtQDDocPrep.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDDocPrep.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDDocPrep.Location = New System.Drawing.Point(136, 64)
        Me.txtQDDocPrep.Name = "txtQDDocPrep"
        Me.txtQDDocPrep.Size = New System.Drawing.Size(136, 23)
        Me.txtQDDocPrep.TabIndex = 7
        Me.txtQDDocPrep.Text = "$0.00"
        Me.txtQDDocPrep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 24)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Doc. Prep"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDAccessories
        '
        Me.txtQDAccessories.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDAccessories.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDAccessories.Location = New System.Drawing.Point(136, 40)
        Me.txtQDAccessories.Name = "txtQDAccessories"
        Me.txtQDAccessories.Size = New System.Drawing.Size(136, 23)
        Me.txtQDAccessories.TabIndex = 5
        Me.txtQDAccessories.Text = "$0.00"
        Me.txtQDAccessories.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 24)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Accessories"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQDCashPrice
        '
        Me.txtQDCashPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQDCashPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQDCashPrice.Location = New System.Drawing.Point(136, 16)
        Me.txtQDCashPrice.Name = "txtQDCashPrice"
        Me.txtQDCashPrice.Size = New System.Drawing.Size(136, 23)
        Me.txtQDCashPrice.TabIndex = 3
        Me.txtQDCashPrice.Text = "$0.00"
        Me.txtQDCashPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Cash Price"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnQuickDeal1
        '
        Me.pnQuickDeal1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnQuickDeal1.Location = New System.Drawing.Point(0, 0)
        Me.pnQuickDeal1.Name = "pnQuickDeal1"
        Me.pnQuickDeal1.Size = New System.Drawing.Size(856, 32)
        Me.pnQuickDeal1.TabIndex = 0
        '
        'frmQuickDeal
        '
        Me.ClientSize = New System.Drawing.Size(856, 557)
        Me.ControlBox = False
        Me.Controls.Add(Me.npQuickDeal)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmQuickDeal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quick Deal"
        Me.npQuickDeal.ResumeLayout(False)
        Me.pnQuickDeal2.ResumeLayout(False)
        Me.pnQuickDeal2.PerformLayout()
        Me.gbQuickDeal13.ResumeLayout(False)
        Me.gbQuickDeal13.PerformLayout()
        Me.gbQuickDeal2.ResumeLayout(False)
        Me.gbQuickDeal2.PerformLayout()
        CType(Me.cboQDNumPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbQuickDeal1.ResumeLayout(False)
        Me.gbQuickDeal1.PerformLayout()
        CType(Me.cboQDCounty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
