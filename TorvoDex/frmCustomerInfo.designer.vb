<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle61 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle62 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle63 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle64 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle65 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle66 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.npBuyerInfo = New PureComponents.NicePanel.NicePanel
        Me.pnCustTextBoxes = New System.Windows.Forms.Panel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.tblBuySpouseAge = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.tblBuySpouseSSN = New System.Windows.Forms.MaskedTextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.tblBuySpouseBDay = New System.Windows.Forms.DateTimePicker
        Me.Label59 = New System.Windows.Forms.Label
        Me.tblBuySpouseDLExp = New System.Windows.Forms.DateTimePicker
        Me.Label60 = New System.Windows.Forms.Label
        Me.tblBuySpouseDLState = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.tblBuySpouseDLNo = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.tblBuySpouseJrSr = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.tblBuySpouseMI = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.tblBuySpouseLast = New System.Windows.Forms.TextBox
        Me.tblBuySpouseFirst = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.tblBuyConAge = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.cmdScanLicense = New System.Windows.Forms.Button
        Me.tblBuyConSSN = New System.Windows.Forms.MaskedTextBox
        Me.tblBuyConOffice = New System.Windows.Forms.MaskedTextBox
        Me.tblBuyConPhone = New System.Windows.Forms.MaskedTextBox
        Me.cmdCopyCurAddressBuyer = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.tblBuyPrevSince = New System.Windows.Forms.DateTimePicker
        Me.Label21 = New System.Windows.Forms.Label
        Me.tblBuyCurSince = New System.Windows.Forms.DateTimePicker
        Me.Label53 = New System.Windows.Forms.Label
        Me.tblBuyConDLExp = New System.Windows.Forms.DateTimePicker
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.tblBuyConDLState = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.tblBuyPrevPostal = New System.Windows.Forms.TextBox
        Me.tblBuyPrevState = New System.Windows.Forms.TextBox
        Me.tblBuyPrevCity = New System.Windows.Forms.TextBox
        Me.tblBuyPrevAddr2 = New System.Windows.Forms.TextBox
        Me.tblBuyPrevAddr1 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.tblBuyConBDay = New System.Windows.Forms.DateTimePicker
        Me.Label44 = New System.Windows.Forms.Label
        Me.tblBuyConJrSr = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.tblBuyConMI = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.tblBuyConDLNo = New System.Windows.Forms.TextBox
        Me.tblBuyConEmail = New System.Windows.Forms.TextBox
        Me.tblBuyCurPostal = New System.Windows.Forms.TextBox
        Me.tblBuyCurState = New System.Windows.Forms.TextBox
        Me.tblBuyCurCity = New System.Windows.Forms.TextBox
        Me.tblBuyCurAddr2 = New System.Windows.Forms.TextBox
        Me.tblBuyCurAddr1 = New System.Windows.Forms.TextBox
        Me.tblBuyConLast = New System.Windows.Forms.TextBox
        Me.tblBuyConFirst = New System.Windows.Forms.TextBox
        Me.txtCustomerID = New System.Windows.Forms.TextBox
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.npCustomerPurchases = New PureComponents.NicePanel.NicePanel
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.ugPurchaseHistory = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.npCustomer = New PureComponents.NicePanel.NicePanel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.utCustomer = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.pnCustomerInfo3 = New System.Windows.Forms.Panel
        Me.cmdNew = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.pnCustomerInfo1 = New System.Windows.Forms.Panel
        Me.UltraTabPageControl6.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.npBuyerInfo.SuspendLayout()
        Me.pnCustTextBoxes.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.tblBuySpouseAge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.tblBuyConAge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl8.SuspendLayout()
        Me.npCustomerPurchases.SuspendLayout()
        Me.Panel22.SuspendLayout()
        CType(Me.ugPurchaseHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npCustomer.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.utCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utCustomer.SuspendLayout()
        Me.pnCustomerInfo3.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.Panel10)
        Me.UltraTabPageControl6.Controls.Add(Me.Panel9)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(756, 476)
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.npBuyerInfo)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(756, 476)
        Me.Panel10.TabIndex = 1
        '
        'npBuyerInfo
        '
        Me.npBuyerInfo.BackColor = System.Drawing.Color.Transparent
        Me.npBuyerInfo.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.None
        ContainerImage3.Transparency = 50
        Me.npBuyerInfo.ContainerImage = ContainerImage3
        Me.npBuyerInfo.ContextMenuButton = False
        Me.npBuyerInfo.Controls.Add(Me.pnCustTextBoxes)
        Me.npBuyerInfo.Controls.Add(Me.Panel17)
        Me.npBuyerInfo.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.npBuyerInfo.FooterImage = HeaderImage5
        Me.npBuyerInfo.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npBuyerInfo.FooterVisible = False
        Me.npBuyerInfo.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage6.Image = Nothing
        Me.npBuyerInfo.HeaderImage = HeaderImage6
        Me.npBuyerInfo.HeaderText = "Customer and Souse Information"
        Me.npBuyerInfo.IsExpanded = True
        Me.npBuyerInfo.Location = New System.Drawing.Point(0, 0)
        Me.npBuyerInfo.Name = "npBuyerInfo"
        Me.npBuyerInfo.OriginalFooterVisible = False
        Me.npBuyerInfo.OriginalHeight = 0
        Me.npBuyerInfo.Resizable = False
        Me.npBuyerInfo.Size = New System.Drawing.Size(756, 476)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.DarkRed
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Squared
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle61.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle61.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle61.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        PanelHeaderStyle61.FillStyle = PureComponents.NicePanel.FillStyle.B2T
        PanelHeaderStyle61.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle61.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle61.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle61.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle3.FooterStyle = PanelHeaderStyle61
        PanelHeaderStyle62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle62.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(84, Byte), Integer))
        PanelHeaderStyle62.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle62.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle62.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle62.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle62.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle62.ForeColor = System.Drawing.Color.NavajoWhite
        PanelHeaderStyle62.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle3.HeaderStyle = PanelHeaderStyle62
        Me.npBuyerInfo.Style = PanelStyle3
        Me.npBuyerInfo.TabIndex = 4
        '
        'pnCustTextBoxes
        '
        Me.pnCustTextBoxes.Controls.Add(Me.GroupBox6)
        Me.pnCustTextBoxes.Controls.Add(Me.GroupBox5)
        Me.pnCustTextBoxes.Controls.Add(Me.txtCustomerID)
        Me.pnCustTextBoxes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnCustTextBoxes.Location = New System.Drawing.Point(0, 32)
        Me.pnCustTextBoxes.Name = "pnCustTextBoxes"
        Me.pnCustTextBoxes.Size = New System.Drawing.Size(756, 444)
        Me.pnCustTextBoxes.TabIndex = 1
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseAge)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseSSN)
        Me.GroupBox6.Controls.Add(Me.Label62)
        Me.GroupBox6.Controls.Add(Me.Label63)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseBDay)
        Me.GroupBox6.Controls.Add(Me.Label59)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseDLExp)
        Me.GroupBox6.Controls.Add(Me.Label60)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseDLState)
        Me.GroupBox6.Controls.Add(Me.Label61)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseDLNo)
        Me.GroupBox6.Controls.Add(Me.Label54)
        Me.GroupBox6.Controls.Add(Me.Label55)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseJrSr)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseMI)
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.Label58)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseLast)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseFirst)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 318)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(744, 120)
        Me.GroupBox6.TabIndex = 36
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Spouse Information"
        '
        'tblBuySpouseAge
        '
        Me.tblBuySpouseAge.Location = New System.Drawing.Point(683, 39)
        Me.tblBuySpouseAge.Margin = New System.Windows.Forms.Padding(0)
        Me.tblBuySpouseAge.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.tblBuySpouseAge.MaxValue = 300
        Me.tblBuySpouseAge.MinValue = -300
        Me.tblBuySpouseAge.Name = "tblBuySpouseAge"
        Me.tblBuySpouseAge.NullText = "0"
        Me.tblBuySpouseAge.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tblBuySpouseAge.Size = New System.Drawing.Size(52, 24)
        Me.tblBuySpouseAge.TabIndex = 6
        '
        'tblBuySpouseSSN
        '
        Me.tblBuySpouseSSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuySpouseSSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseSSN.Location = New System.Drawing.Point(422, 40)
        Me.tblBuySpouseSSN.Mask = "000-00-0000"
        Me.tblBuySpouseSSN.Name = "tblBuySpouseSSN"
        Me.tblBuySpouseSSN.Size = New System.Drawing.Size(156, 23)
        Me.tblBuySpouseSSN.TabIndex = 4
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(688, 24)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(40, 16)
        Me.Label62.TabIndex = 102
        Me.Label62.Text = "Age"
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(584, 24)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(96, 16)
        Me.Label63.TabIndex = 100
        Me.Label63.Text = "Birth Date"
        '
        'tblBuySpouseBDay
        '
        Me.tblBuySpouseBDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseBDay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tblBuySpouseBDay.Location = New System.Drawing.Point(584, 40)
        Me.tblBuySpouseBDay.Name = "tblBuySpouseBDay"
        Me.tblBuySpouseBDay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tblBuySpouseBDay.Size = New System.Drawing.Size(96, 23)
        Me.tblBuySpouseBDay.TabIndex = 5
        Me.tblBuySpouseBDay.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(200, 72)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(96, 16)
        Me.Label59.TabIndex = 96
        Me.Label59.Text = "Exp Date"
        '
        'tblBuySpouseDLExp
        '
        Me.tblBuySpouseDLExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseDLExp.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tblBuySpouseDLExp.Location = New System.Drawing.Point(200, 88)
        Me.tblBuySpouseDLExp.Name = "tblBuySpouseDLExp"
        Me.tblBuySpouseDLExp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tblBuySpouseDLExp.Size = New System.Drawing.Size(96, 23)
        Me.tblBuySpouseDLExp.TabIndex = 9
        Me.tblBuySpouseDLExp.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(136, 72)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(40, 16)
        Me.Label60.TabIndex = 94
        Me.Label60.Text = "State"
        '
        'tblBuySpouseDLState
        '
        Me.tblBuySpouseDLState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuySpouseDLState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseDLState.Location = New System.Drawing.Point(136, 88)
        Me.tblBuySpouseDLState.Name = "tblBuySpouseDLState"
        Me.tblBuySpouseDLState.Size = New System.Drawing.Size(56, 23)
        Me.tblBuySpouseDLState.TabIndex = 8
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(8, 72)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(96, 16)
        Me.Label61.TabIndex = 92
        Me.Label61.Text = "Drivers License"
        '
        'tblBuySpouseDLNo
        '
        Me.tblBuySpouseDLNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuySpouseDLNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tblBuySpouseDLNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseDLNo.Location = New System.Drawing.Point(8, 88)
        Me.tblBuySpouseDLNo.Name = "tblBuySpouseDLNo"
        Me.tblBuySpouseDLNo.Size = New System.Drawing.Size(120, 23)
        Me.tblBuySpouseDLNo.TabIndex = 7
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(424, 24)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(136, 16)
        Me.Label54.TabIndex = 79
        Me.Label54.Text = "Social Security #"
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(376, 24)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(40, 16)
        Me.Label55.TabIndex = 77
        Me.Label55.Text = "Jr/Sr"
        '
        'tblBuySpouseJrSr
        '
        Me.tblBuySpouseJrSr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuySpouseJrSr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseJrSr.Location = New System.Drawing.Point(376, 40)
        Me.tblBuySpouseJrSr.Name = "tblBuySpouseJrSr"
        Me.tblBuySpouseJrSr.Size = New System.Drawing.Size(40, 23)
        Me.tblBuySpouseJrSr.TabIndex = 3
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(168, 24)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(40, 16)
        Me.Label56.TabIndex = 75
        Me.Label56.Text = "MI"
        '
        'tblBuySpouseMI
        '
        Me.tblBuySpouseMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuySpouseMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseMI.Location = New System.Drawing.Point(168, 40)
        Me.tblBuySpouseMI.Name = "tblBuySpouseMI"
        Me.tblBuySpouseMI.Size = New System.Drawing.Size(40, 23)
        Me.tblBuySpouseMI.TabIndex = 1
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(216, 24)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(144, 16)
        Me.Label57.TabIndex = 73
        Me.Label57.Text = "Last Name or Company"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(8, 24)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(96, 16)
        Me.Label58.TabIndex = 72
        Me.Label58.Text = "First Name"
        '
        'tblBuySpouseLast
        '
        Me.tblBuySpouseLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuySpouseLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseLast.Location = New System.Drawing.Point(216, 40)
        Me.tblBuySpouseLast.Name = "tblBuySpouseLast"
        Me.tblBuySpouseLast.Size = New System.Drawing.Size(152, 23)
        Me.tblBuySpouseLast.TabIndex = 2
        '
        'tblBuySpouseFirst
        '
        Me.tblBuySpouseFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuySpouseFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseFirst.Location = New System.Drawing.Point(8, 40)
        Me.tblBuySpouseFirst.Name = "tblBuySpouseFirst"
        Me.tblBuySpouseFirst.Size = New System.Drawing.Size(152, 23)
        Me.tblBuySpouseFirst.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.tblBuyConAge)
        Me.GroupBox5.Controls.Add(Me.cmdScanLicense)
        Me.GroupBox5.Controls.Add(Me.tblBuyConSSN)
        Me.GroupBox5.Controls.Add(Me.tblBuyConOffice)
        Me.GroupBox5.Controls.Add(Me.tblBuyConPhone)
        Me.GroupBox5.Controls.Add(Me.cmdCopyCurAddressBuyer)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.tblBuyPrevSince)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.tblBuyCurSince)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.tblBuyConDLExp)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.tblBuyConDLState)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.tblBuyPrevPostal)
        Me.GroupBox5.Controls.Add(Me.tblBuyPrevState)
        Me.GroupBox5.Controls.Add(Me.tblBuyPrevCity)
        Me.GroupBox5.Controls.Add(Me.tblBuyPrevAddr2)
        Me.GroupBox5.Controls.Add(Me.tblBuyPrevAddr1)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.tblBuyConBDay)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.tblBuyConJrSr)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.tblBuyConMI)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.tblBuyConDLNo)
        Me.GroupBox5.Controls.Add(Me.tblBuyConEmail)
        Me.GroupBox5.Controls.Add(Me.tblBuyCurPostal)
        Me.GroupBox5.Controls.Add(Me.tblBuyCurState)
        Me.GroupBox5.Controls.Add(Me.tblBuyCurCity)
        Me.GroupBox5.Controls.Add(Me.tblBuyCurAddr2)
        Me.GroupBox5.Controls.Add(Me.tblBuyCurAddr1)
        Me.GroupBox5.Controls.Add(Me.tblBuyConLast)
        Me.GroupBox5.Controls.Add(Me.tblBuyConFirst)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(744, 304)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Buyer Information"
        '
        'tblBuyConAge
        '
        Me.tblBuyConAge.Location = New System.Drawing.Point(682, 75)
        Me.tblBuyConAge.Margin = New System.Windows.Forms.Padding(0)
        Me.tblBuyConAge.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.tblBuyConAge.MaxValue = 300
        Me.tblBuyConAge.MinValue = -300
        Me.tblBuyConAge.Name = "tblBuyConAge"
        Me.tblBuyConAge.NullText = "0"
        Me.tblBuyConAge.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tblBuyConAge.Size = New System.Drawing.Size(52, 24)
        Me.tblBuyConAge.TabIndex = 6
        '
        'cmdScanLicense
        '
        Me.cmdScanLicense.Location = New System.Drawing.Point(6, 22)
        Me.cmdScanLicense.Name = "cmdScanLicense"
        Me.cmdScanLicense.Size = New System.Drawing.Size(151, 31)
        Me.cmdScanLicense.TabIndex = 105
        Me.cmdScanLicense.Text = "Scan License"
        Me.cmdScanLicense.UseVisualStyleBackColor = True
        '
        'tblBuyConSSN
        '
        Me.tblBuyConSSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConSSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConSSN.Location = New System.Drawing.Point(422, 75)
        Me.tblBuyConSSN.Mask = "000-00-0000"
        Me.tblBuyConSSN.Name = "tblBuyConSSN"
        Me.tblBuyConSSN.Size = New System.Drawing.Size(154, 23)
        Me.tblBuyConSSN.TabIndex = 4
        '
        'tblBuyConOffice
        '
        Me.tblBuyConOffice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConOffice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConOffice.Location = New System.Drawing.Point(438, 275)
        Me.tblBuyConOffice.Mask = "(999) 000-0000"
        Me.tblBuyConOffice.Name = "tblBuyConOffice"
        Me.tblBuyConOffice.Size = New System.Drawing.Size(132, 23)
        Me.tblBuyConOffice.TabIndex = 24
        '
        'tblBuyConPhone
        '
        Me.tblBuyConPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConPhone.Location = New System.Drawing.Point(300, 275)
        Me.tblBuyConPhone.Mask = "(999) 000-0000"
        Me.tblBuyConPhone.Name = "tblBuyConPhone"
        Me.tblBuyConPhone.Size = New System.Drawing.Size(132, 23)
        Me.tblBuyConPhone.TabIndex = 23
        '
        'cmdCopyCurAddressBuyer
        '
        Me.cmdCopyCurAddressBuyer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCopyCurAddressBuyer.FlatAppearance.BorderSize = 0
        Me.cmdCopyCurAddressBuyer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCopyCurAddressBuyer.ForeColor = System.Drawing.Color.Blue
        Me.cmdCopyCurAddressBuyer.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdCopyCurAddressBuyer.Location = New System.Drawing.Point(326, 114)
        Me.cmdCopyCurAddressBuyer.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCopyCurAddressBuyer.Name = "cmdCopyCurAddressBuyer"
        Me.cmdCopyCurAddressBuyer.Size = New System.Drawing.Size(88, 136)
        Me.cmdCopyCurAddressBuyer.TabIndex = 13
        Me.cmdCopyCurAddressBuyer.Text = "Copy Current Address"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(422, 235)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 16)
        Me.Label24.TabIndex = 94
        Me.Label24.Text = "Date In"
        '
        'tblBuyPrevSince
        '
        Me.tblBuyPrevSince.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyPrevSince.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tblBuyPrevSince.Location = New System.Drawing.Point(534, 227)
        Me.tblBuyPrevSince.Name = "tblBuyPrevSince"
        Me.tblBuyPrevSince.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tblBuyPrevSince.Size = New System.Drawing.Size(200, 23)
        Me.tblBuyPrevSince.TabIndex = 19
        Me.tblBuyPrevSince.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(6, 235)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 16)
        Me.Label21.TabIndex = 92
        Me.Label21.Text = "Date In"
        '
        'tblBuyCurSince
        '
        Me.tblBuyCurSince.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyCurSince.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tblBuyCurSince.Location = New System.Drawing.Point(118, 227)
        Me.tblBuyCurSince.Name = "tblBuyCurSince"
        Me.tblBuyCurSince.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tblBuyCurSince.Size = New System.Drawing.Size(200, 23)
        Me.tblBuyCurSince.TabIndex = 12
        Me.tblBuyCurSince.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(198, 259)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(96, 16)
        Me.Label53.TabIndex = 90
        Me.Label53.Text = "Exp Date"
        '
        'tblBuyConDLExp
        '
        Me.tblBuyConDLExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConDLExp.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tblBuyConDLExp.Location = New System.Drawing.Point(198, 275)
        Me.tblBuyConDLExp.Name = "tblBuyConDLExp"
        Me.tblBuyConDLExp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tblBuyConDLExp.Size = New System.Drawing.Size(96, 23)
        Me.tblBuyConDLExp.TabIndex = 22
        Me.tblBuyConDLExp.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(438, 259)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 16)
        Me.Label25.TabIndex = 88
        Me.Label25.Text = "Office Number"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(302, 259)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 16)
        Me.Label26.TabIndex = 87
        Me.Label26.Text = "Phone Number"
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(134, 259)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(40, 16)
        Me.Label52.TabIndex = 84
        Me.Label52.Text = "State"
        '
        'tblBuyConDLState
        '
        Me.tblBuyConDLState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConDLState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConDLState.Location = New System.Drawing.Point(134, 275)
        Me.tblBuyConDLState.Name = "tblBuyConDLState"
        Me.tblBuyConDLState.Size = New System.Drawing.Size(56, 23)
        Me.tblBuyConDLState.TabIndex = 21
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(422, 147)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 16)
        Me.Label41.TabIndex = 82
        Me.Label41.Text = "Address Cont."
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(646, 187)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(96, 16)
        Me.Label48.TabIndex = 81
        Me.Label48.Text = "Postal"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(582, 187)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(40, 16)
        Me.Label49.TabIndex = 80
        Me.Label49.Text = "State"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(422, 187)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(96, 16)
        Me.Label50.TabIndex = 79
        Me.Label50.Text = "City"
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(422, 107)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(192, 16)
        Me.Label51.TabIndex = 78
        Me.Label51.Text = "Previous Address"
        '
        'tblBuyPrevPostal
        '
        Me.tblBuyPrevPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyPrevPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyPrevPostal.Location = New System.Drawing.Point(646, 203)
        Me.tblBuyPrevPostal.Name = "tblBuyPrevPostal"
        Me.tblBuyPrevPostal.Size = New System.Drawing.Size(88, 23)
        Me.tblBuyPrevPostal.TabIndex = 18
        '
        'tblBuyPrevState
        '
        Me.tblBuyPrevState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyPrevState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyPrevState.Location = New System.Drawing.Point(582, 203)
        Me.tblBuyPrevState.Name = "tblBuyPrevState"
        Me.tblBuyPrevState.Size = New System.Drawing.Size(56, 23)
        Me.tblBuyPrevState.TabIndex = 17
        '
        'tblBuyPrevCity
        '
        Me.tblBuyPrevCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyPrevCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyPrevCity.Location = New System.Drawing.Point(422, 203)
        Me.tblBuyPrevCity.Name = "tblBuyPrevCity"
        Me.tblBuyPrevCity.Size = New System.Drawing.Size(152, 23)
        Me.tblBuyPrevCity.TabIndex = 16
        '
        'tblBuyPrevAddr2
        '
        Me.tblBuyPrevAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyPrevAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyPrevAddr2.Location = New System.Drawing.Point(422, 163)
        Me.tblBuyPrevAddr2.Name = "tblBuyPrevAddr2"
        Me.tblBuyPrevAddr2.Size = New System.Drawing.Size(312, 23)
        Me.tblBuyPrevAddr2.TabIndex = 15
        '
        'tblBuyPrevAddr1
        '
        Me.tblBuyPrevAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyPrevAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyPrevAddr1.Location = New System.Drawing.Point(422, 123)
        Me.tblBuyPrevAddr1.Name = "tblBuyPrevAddr1"
        Me.tblBuyPrevAddr1.Size = New System.Drawing.Size(312, 23)
        Me.tblBuyPrevAddr1.TabIndex = 14
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(686, 59)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(40, 16)
        Me.Label47.TabIndex = 72
        Me.Label47.Text = "Age"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(582, 59)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(96, 16)
        Me.Label46.TabIndex = 70
        Me.Label46.Text = "Birth Date"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(422, 59)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(136, 16)
        Me.Label45.TabIndex = 69
        Me.Label45.Text = "Social Security #"
        '
        'tblBuyConBDay
        '
        Me.tblBuyConBDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConBDay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tblBuyConBDay.Location = New System.Drawing.Point(582, 75)
        Me.tblBuyConBDay.Name = "tblBuyConBDay"
        Me.tblBuyConBDay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tblBuyConBDay.Size = New System.Drawing.Size(96, 23)
        Me.tblBuyConBDay.TabIndex = 5
        Me.tblBuyConBDay.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(374, 59)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 16)
        Me.Label44.TabIndex = 66
        Me.Label44.Text = "Jr/Sr"
        '
        'tblBuyConJrSr
        '
        Me.tblBuyConJrSr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConJrSr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConJrSr.Location = New System.Drawing.Point(374, 75)
        Me.tblBuyConJrSr.Name = "tblBuyConJrSr"
        Me.tblBuyConJrSr.Size = New System.Drawing.Size(40, 23)
        Me.tblBuyConJrSr.TabIndex = 3
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(166, 59)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 16)
        Me.Label18.TabIndex = 64
        Me.Label18.Text = "MI"
        '
        'tblBuyConMI
        '
        Me.tblBuyConMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConMI.Location = New System.Drawing.Point(166, 75)
        Me.tblBuyConMI.Name = "tblBuyConMI"
        Me.tblBuyConMI.Size = New System.Drawing.Size(40, 23)
        Me.tblBuyConMI.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 147)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 16)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Address Cont."
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(6, 259)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 16)
        Me.Label22.TabIndex = 59
        Me.Label22.Text = "Drivers License"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(574, 259)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 16)
        Me.Label23.TabIndex = 58
        Me.Label23.Text = "Email Addr"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(230, 187)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(96, 16)
        Me.Label29.TabIndex = 54
        Me.Label29.Text = "Postal"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(166, 187)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 16)
        Me.Label38.TabIndex = 53
        Me.Label38.Text = "State"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(6, 187)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 16)
        Me.Label39.TabIndex = 52
        Me.Label39.Text = "City"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(6, 107)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(192, 16)
        Me.Label40.TabIndex = 51
        Me.Label40.Text = "Current Address"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(214, 59)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(144, 16)
        Me.Label42.TabIndex = 49
        Me.Label42.Text = "Last Name or Company"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(6, 59)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(96, 16)
        Me.Label43.TabIndex = 48
        Me.Label43.Text = "First Name"
        '
        'tblBuyConDLNo
        '
        Me.tblBuyConDLNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConDLNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tblBuyConDLNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConDLNo.Location = New System.Drawing.Point(6, 275)
        Me.tblBuyConDLNo.Name = "tblBuyConDLNo"
        Me.tblBuyConDLNo.Size = New System.Drawing.Size(120, 23)
        Me.tblBuyConDLNo.TabIndex = 20
        '
        'tblBuyConEmail
        '
        Me.tblBuyConEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConEmail.Location = New System.Drawing.Point(574, 275)
        Me.tblBuyConEmail.Name = "tblBuyConEmail"
        Me.tblBuyConEmail.Size = New System.Drawing.Size(152, 23)
        Me.tblBuyConEmail.TabIndex = 25
        '
        'tblBuyCurPostal
        '
        Me.tblBuyCurPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyCurPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyCurPostal.Location = New System.Drawing.Point(230, 203)
        Me.tblBuyCurPostal.Name = "tblBuyCurPostal"
        Me.tblBuyCurPostal.Size = New System.Drawing.Size(88, 23)
        Me.tblBuyCurPostal.TabIndex = 11
        '
        'tblBuyCurState
        '
        Me.tblBuyCurState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyCurState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyCurState.Location = New System.Drawing.Point(166, 203)
        Me.tblBuyCurState.Name = "tblBuyCurState"
        Me.tblBuyCurState.Size = New System.Drawing.Size(56, 23)
        Me.tblBuyCurState.TabIndex = 10
        '
        'tblBuyCurCity
        '
        Me.tblBuyCurCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyCurCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyCurCity.Location = New System.Drawing.Point(6, 203)
        Me.tblBuyCurCity.Name = "tblBuyCurCity"
        Me.tblBuyCurCity.Size = New System.Drawing.Size(152, 23)
        Me.tblBuyCurCity.TabIndex = 9
        '
        'tblBuyCurAddr2
        '
        Me.tblBuyCurAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyCurAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyCurAddr2.Location = New System.Drawing.Point(6, 163)
        Me.tblBuyCurAddr2.Name = "tblBuyCurAddr2"
        Me.tblBuyCurAddr2.Size = New System.Drawing.Size(312, 23)
        Me.tblBuyCurAddr2.TabIndex = 8
        '
        'tblBuyCurAddr1
        '
        Me.tblBuyCurAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyCurAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyCurAddr1.Location = New System.Drawing.Point(6, 123)
        Me.tblBuyCurAddr1.Name = "tblBuyCurAddr1"
        Me.tblBuyCurAddr1.Size = New System.Drawing.Size(312, 23)
        Me.tblBuyCurAddr1.TabIndex = 7
        '
        'tblBuyConLast
        '
        Me.tblBuyConLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConLast.Location = New System.Drawing.Point(214, 75)
        Me.tblBuyConLast.Name = "tblBuyConLast"
        Me.tblBuyConLast.Size = New System.Drawing.Size(152, 23)
        Me.tblBuyConLast.TabIndex = 2
        '
        'tblBuyConFirst
        '
        Me.tblBuyConFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConFirst.Location = New System.Drawing.Point(6, 75)
        Me.tblBuyConFirst.Name = "tblBuyConFirst"
        Me.tblBuyConFirst.Size = New System.Drawing.Size(152, 23)
        Me.tblBuyConFirst.TabIndex = 0
        '
        'txtCustomerID
        '
        Me.txtCustomerID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomerID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerID.Location = New System.Drawing.Point(238, 373)
        Me.txtCustomerID.Name = "txtCustomerID"
        Me.txtCustomerID.Size = New System.Drawing.Size(120, 23)
        Me.txtCustomerID.TabIndex = 47
        '
        'Panel17
        '
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(756, 32)
        Me.Panel17.TabIndex = 0
        '
        'Panel9
        '
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(756, 476)
        Me.Panel9.TabIndex = 0
        '
        'UltraTabPageControl8
        '
        Me.UltraTabPageControl8.Controls.Add(Me.npCustomerPurchases)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(756, 476)
        '
        'npCustomerPurchases
        '
        Me.npCustomerPurchases.BackColor = System.Drawing.Color.Transparent
        Me.npCustomerPurchases.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.None
        ContainerImage4.Transparency = 50
        Me.npCustomerPurchases.ContainerImage = ContainerImage4
        Me.npCustomerPurchases.ContextMenuButton = False
        Me.npCustomerPurchases.Controls.Add(Me.Panel22)
        Me.npCustomerPurchases.Controls.Add(Me.Panel21)
        Me.npCustomerPurchases.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage7.Image = Nothing
        Me.npCustomerPurchases.FooterImage = HeaderImage7
        Me.npCustomerPurchases.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npCustomerPurchases.FooterVisible = False
        Me.npCustomerPurchases.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage8.Image = Nothing
        Me.npCustomerPurchases.HeaderImage = HeaderImage8
        Me.npCustomerPurchases.HeaderText = "Purchase History"
        Me.npCustomerPurchases.IsExpanded = True
        Me.npCustomerPurchases.Location = New System.Drawing.Point(0, 0)
        Me.npCustomerPurchases.Name = "npCustomerPurchases"
        Me.npCustomerPurchases.OriginalFooterVisible = False
        Me.npCustomerPurchases.OriginalHeight = 0
        Me.npCustomerPurchases.Resizable = False
        Me.npCustomerPurchases.Size = New System.Drawing.Size(756, 476)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.Squared
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle63.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle63.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle63.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle63.FillStyle = PureComponents.NicePanel.FillStyle.B2T
        PanelHeaderStyle63.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle63.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle63.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle63.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle4.FooterStyle = PanelHeaderStyle63
        PanelHeaderStyle64.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle64.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle64.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle64.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle64.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle64.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle64.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle64.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle4.HeaderStyle = PanelHeaderStyle64
        Me.npCustomerPurchases.Style = PanelStyle4
        Me.npCustomerPurchases.TabIndex = 6
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel22.Controls.Add(Me.ugPurchaseHistory)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(0, 24)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(756, 452)
        Me.Panel22.TabIndex = 1
        '
        'ugPurchaseHistory
        '
        Me.ugPurchaseHistory.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance7.BackColor = System.Drawing.Color.White
        Me.ugPurchaseHistory.DisplayLayout.Appearance = Appearance7
        Me.ugPurchaseHistory.DisplayLayout.AutoFitColumns = True
        Me.ugPurchaseHistory.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugPurchaseHistory.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugPurchaseHistory.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Me.ugPurchaseHistory.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Me.ugPurchaseHistory.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugPurchaseHistory.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 10.0!
        Appearance9.ForeColor = System.Drawing.Color.White
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ugPurchaseHistory.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.ugPurchaseHistory.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugPurchaseHistory.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugPurchaseHistory.DisplayLayout.Override.SelectedRowAppearance = Appearance11
        Me.ugPurchaseHistory.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugPurchaseHistory.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugPurchaseHistory.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.ugPurchaseHistory.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ugPurchaseHistory.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugPurchaseHistory.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugPurchaseHistory.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugPurchaseHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugPurchaseHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugPurchaseHistory.Location = New System.Drawing.Point(0, 0)
        Me.ugPurchaseHistory.Name = "ugPurchaseHistory"
        Me.ugPurchaseHistory.Size = New System.Drawing.Size(756, 452)
        Me.ugPurchaseHistory.TabIndex = 0
        '
        'Panel21
        '
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel21.Location = New System.Drawing.Point(0, 0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(756, 24)
        Me.Panel21.TabIndex = 0
        '
        'npCustomer
        '
        Me.npCustomer.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.npCustomer.CollapseButton = False
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = PureComponents.NicePanel.ContainerImageSize.None
        ContainerImage5.Transparency = 50
        Me.npCustomer.ContainerImage = ContainerImage5
        Me.npCustomer.ContextMenuButton = False
        Me.npCustomer.Controls.Add(Me.Panel8)
        Me.npCustomer.Controls.Add(Me.pnCustomerInfo3)
        Me.npCustomer.Controls.Add(Me.pnCustomerInfo1)
        Me.npCustomer.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage9.Image = Nothing
        Me.npCustomer.FooterImage = HeaderImage9
        Me.npCustomer.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npCustomer.FooterVisible = False
        Me.npCustomer.ForeColor = System.Drawing.Color.Black
        HeaderImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.WindowsInfo
        HeaderImage10.Image = Nothing
        Me.npCustomer.HeaderImage = HeaderImage10
        Me.npCustomer.HeaderText = "Customer Detail"
        Me.npCustomer.IsExpanded = True
        Me.npCustomer.Location = New System.Drawing.Point(0, 0)
        Me.npCustomer.Name = "npCustomer"
        Me.npCustomer.OriginalFooterVisible = False
        Me.npCustomer.OriginalHeight = 0
        Me.npCustomer.Resizable = False
        Me.npCustomer.Size = New System.Drawing.Size(780, 654)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle5.BaseColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle5.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle5.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle5.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = PureComponents.NicePanel.Shape.Squared
        PanelStyle5.ContainerStyle = ContainerStyle5
        PanelHeaderStyle65.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle65.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle65.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        PanelHeaderStyle65.FillStyle = PureComponents.NicePanel.FillStyle.B2T
        PanelHeaderStyle65.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle65.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle65.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle65.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle5.FooterStyle = PanelHeaderStyle65
        PanelHeaderStyle66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle66.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(84, Byte), Integer))
        PanelHeaderStyle66.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle66.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle66.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle66.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle66.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle66.ForeColor = System.Drawing.Color.NavajoWhite
        PanelHeaderStyle66.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle5.HeaderStyle = PanelHeaderStyle66
        Me.npCustomer.Style = PanelStyle5
        Me.npCustomer.TabIndex = 5
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel8.Controls.Add(Me.utCustomer)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 47)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel8.Size = New System.Drawing.Size(780, 523)
        Me.Panel8.TabIndex = 3
        '
        'utCustomer
        '
        Me.utCustomer.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utCustomer.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.utCustomer.Controls.Add(Me.UltraTabPageControl6)
        Me.utCustomer.Controls.Add(Me.UltraTabPageControl8)
        Me.utCustomer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.utCustomer.Location = New System.Drawing.Point(10, 10)
        Me.utCustomer.Name = "utCustomer"
        Me.utCustomer.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utCustomer.Size = New System.Drawing.Size(760, 503)
        Me.utCustomer.TabIndex = 0
        Me.utCustomer.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowFixed
        Appearance6.Image = 1
        Appearance6.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance6.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraTab1.Appearance = Appearance6
        UltraTab1.TabPage = Me.UltraTabPageControl6
        UltraTab1.Text = "Customer Information"
        Appearance12.Image = 2
        Appearance12.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance12.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraTab2.Appearance = Appearance12
        UltraTab2.TabPage = Me.UltraTabPageControl8
        UltraTab2.Text = "Purchase History"
        Me.utCustomer.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.utCustomer.TabSize = New System.Drawing.Size(175, 0)
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(756, 476)
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(872, 514)
        '
        'pnCustomerInfo3
        '
        Me.pnCustomerInfo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnCustomerInfo3.Controls.Add(Me.cmdNew)
        Me.pnCustomerInfo3.Controls.Add(Me.cmdSave)
        Me.pnCustomerInfo3.Controls.Add(Me.cmdDelete)
        Me.pnCustomerInfo3.Controls.Add(Me.cmdPrint)
        Me.pnCustomerInfo3.Controls.Add(Me.cmdCancel)
        Me.pnCustomerInfo3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnCustomerInfo3.Location = New System.Drawing.Point(0, 570)
        Me.pnCustomerInfo3.Name = "pnCustomerInfo3"
        Me.pnCustomerInfo3.Size = New System.Drawing.Size(780, 84)
        Me.pnCustomerInfo3.TabIndex = 2
        '
        'cmdNew
        '
        Me.cmdNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdNew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.ForeColor = System.Drawing.Color.Blue
        Me.cmdNew.Image = My.Resources.Resources.My_Documents
        Me.cmdNew.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdNew.Location = New System.Drawing.Point(10, 14)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(128, 56)
        Me.cmdNew.TabIndex = 1
        Me.cmdNew.Text = "New Customer"
        Me.cmdNew.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdSave
        '
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Blue
        Me.cmdSave.Image = My.Resources.Resources.drive_disk
        Me.cmdSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSave.Location = New System.Drawing.Point(138, 14)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(128, 56)
        Me.cmdSave.TabIndex = 2
        Me.cmdSave.Text = "Save Customer"
        Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdDelete
        '
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Blue
        Me.cmdDelete.Image = My.Resources.Resources.Recycle_Bin_Full4
        Me.cmdDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDelete.Location = New System.Drawing.Point(266, 14)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(121, 56)
        Me.cmdDelete.TabIndex = 3
        Me.cmdDelete.Text = "Delete Customer"
        Me.cmdDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdPrint
        '
        Me.cmdPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.Color.Blue
        Me.cmdPrint.Image = My.Resources.Resources.Printer
        Me.cmdPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrint.Location = New System.Drawing.Point(514, 14)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(128, 56)
        Me.cmdPrint.TabIndex = 4
        Me.cmdPrint.Text = "Print Customer"
        Me.cmdPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Resources.Log_Off
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.Location = New System.Drawing.Point(642, 14)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(128, 56)
        Me.cmdCancel.TabIndex = 5
        Me.cmdCancel.Text = "Close Customer"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'pnCustomerInfo1
        '
        Me.pnCustomerInfo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnCustomerInfo1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnCustomerInfo1.Location = New System.Drawing.Point(0, 0)
        Me.pnCustomerInfo1.Name = "pnCustomerInfo1"
        Me.pnCustomerInfo1.Size = New System.Drawing.Size(780, 47)
        Me.pnCustomerInfo1.TabIndex = 1
        '
        'frmCustomerInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 654)
        Me.ControlBox = False
        Me.Controls.Add(Me.npCustomer)
        Me.Name = "frmCustomerInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer Detail"
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.npBuyerInfo.ResumeLayout(False)
        Me.pnCustTextBoxes.ResumeLayout(False)
        Me.pnCustTextBoxes.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.tblBuySpouseAge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.tblBuyConAge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl8.ResumeLayout(False)
        Me.npCustomerPurchases.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        CType(Me.ugPurchaseHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npCustomer.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.utCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utCustomer.ResumeLayout(False)
        Me.pnCustomerInfo3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npCustomer As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnCustomerInfo1 As System.Windows.Forms.Panel
    Friend WithEvents pnCustomerInfo3 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents utCustomer As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents npBuyerInfo As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnCustTextBoxes As System.Windows.Forms.Panel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents tblBuySpouseBDay As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents tblBuySpouseDLExp As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents tblBuySpouseDLState As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents tblBuySpouseDLNo As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents tblBuySpouseJrSr As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents tblBuySpouseMI As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents tblBuySpouseLast As System.Windows.Forms.TextBox
    Friend WithEvents tblBuySpouseFirst As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents tblBuyPrevSince As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents tblBuyCurSince As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents tblBuyConDLExp As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents tblBuyConDLState As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents tblBuyPrevPostal As System.Windows.Forms.TextBox
    Friend WithEvents tblBuyPrevState As System.Windows.Forms.TextBox
    Friend WithEvents tblBuyPrevCity As System.Windows.Forms.TextBox
    Friend WithEvents tblBuyPrevAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents tblBuyPrevAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents tblBuyConBDay As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents tblBuyConJrSr As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tblBuyConMI As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents tblBuyConDLNo As System.Windows.Forms.TextBox
    Friend WithEvents tblBuyConEmail As System.Windows.Forms.TextBox
    Friend WithEvents tblBuyCurPostal As System.Windows.Forms.TextBox
    Friend WithEvents tblBuyCurState As System.Windows.Forms.TextBox
    Friend WithEvents tblBuyCurCity As System.Windows.Forms.TextBox
    Friend WithEvents tblBuyCurAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents tblBuyCurAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents tblBuyConLast As System.Windows.Forms.TextBox
    Friend WithEvents tblBuyConFirst As System.Windows.Forms.TextBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents UltraTabPageControl8 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents npCustomerPurchases As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents ugPurchaseHistory As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents txtCustomerID As System.Windows.Forms.TextBox
    Friend WithEvents cmdCopyCurAddressBuyer As System.Windows.Forms.Button
    Friend WithEvents tblBuySpouseSSN As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tblBuyConSSN As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tblBuyConOffice As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tblBuyConPhone As System.Windows.Forms.MaskedTextBox
    Private WithEvents tblBuySpouseAge As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents cmdScanLicense As System.Windows.Forms.Button
    Private WithEvents tblBuyConAge As Infragistics.Win.UltraWinEditors.UltraNumericEditor
End Class
