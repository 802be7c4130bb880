<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmEditContacts
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtCurrentID As System.Windows.Forms.TextBox
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents txtFax As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtFedTaxNum As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtStateTaxNum As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents npAddEditContacts As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnEditContacts1 As System.Windows.Forms.Panel
    Friend WithEvents pnEditContacts2 As System.Windows.Forms.Panel
    Friend WithEvents pnEditContacts3 As System.Windows.Forms.Panel
    Friend WithEvents pnEditContacts4 As System.Windows.Forms.Panel
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtPostal As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtLast As System.Windows.Forms.TextBox
    Friend WithEvents txtFirst As System.Windows.Forms.TextBox
    Friend WithEvents pnEditContacts5 As System.Windows.Forms.Panel
    Friend WithEvents pnEditContacts6 As System.Windows.Forms.Panel
    Friend WithEvents pnEditContacts7 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents uosEditContacts As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtWebSite As System.Windows.Forms.TextBox
    Friend WithEvents ugEditContacts As Infragistics.Win.UltraWinGrid.UltraGrid
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        ContainerStyle1 = New PureComponents.NicePanel.ContainerStyle
        PanelHeaderStyle1 = New PureComponents.NicePanel.PanelHeaderStyle
        PanelHeaderStyle2 = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.npAddEditContacts = New PureComponents.NicePanel.NicePanel
        Me.pnEditContacts3 = New System.Windows.Forms.Panel
        Me.pnEditContacts5 = New System.Windows.Forms.Panel
        Me.pnEditContacts7 = New System.Windows.Forms.Panel
        Me.ugEditContacts = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnEditContacts6 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.uosEditContacts = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.pnEditContacts4 = New System.Windows.Forms.Panel
        Me.txtFax = New System.Windows.Forms.MaskedTextBox
        Me.txtPhone = New System.Windows.Forms.MaskedTextBox
        Me.cmdClear = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.txtCurrentID = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtWebSite = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtPostal = New System.Windows.Forms.TextBox
        Me.txtState = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtAddr1 = New System.Windows.Forms.TextBox
        Me.txtLast = New System.Windows.Forms.TextBox
        Me.txtFirst = New System.Windows.Forms.TextBox
        Me.pnEditContacts2 = New System.Windows.Forms.Panel
        Me.pnEditContacts1 = New System.Windows.Forms.Panel
        Me.txtFedTaxNum = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtStateTaxNum = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.npAddEditContacts.SuspendLayout()
        Me.pnEditContacts3.SuspendLayout()
        Me.pnEditContacts5.SuspendLayout()
        Me.pnEditContacts7.SuspendLayout()
        CType(Me.ugEditContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnEditContacts6.SuspendLayout()
        CType(Me.uosEditContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnEditContacts4.SuspendLayout()
        CType(Me.txtFedTaxNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStateTaxNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npAddEditContacts
        '
        Me.npAddEditContacts.BackColor = System.Drawing.Color.Transparent
        Me.npAddEditContacts.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.npAddEditContacts.ContainerImage = ContainerImage1
        Me.npAddEditContacts.ContextMenuButton = False
        Me.npAddEditContacts.Controls.Add(Me.pnEditContacts3)
        Me.npAddEditContacts.Controls.Add(Me.pnEditContacts2)
        Me.npAddEditContacts.Controls.Add(Me.pnEditContacts1)
        Me.npAddEditContacts.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.npAddEditContacts.FooterImage = HeaderImage1
        Me.npAddEditContacts.FooterText = ""
        Me.npAddEditContacts.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Users
        HeaderImage2.Image = Nothing
        Me.npAddEditContacts.HeaderImage = HeaderImage2
        Me.npAddEditContacts.HeaderText = "Add Edit Contacts"
        Me.npAddEditContacts.IsExpanded = True
        Me.npAddEditContacts.Location = New System.Drawing.Point(0, 0)
        Me.npAddEditContacts.Name = "npAddEditContacts"
        Me.npAddEditContacts.OriginalFooterVisible = True
        Me.npAddEditContacts.OriginalHeight = 0
        Me.npAddEditContacts.Resizable = False
        Me.npAddEditContacts.Size = New System.Drawing.Size(720, 574)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.GradientIn
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Normal
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rectangle
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.RectangleGradient
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npAddEditContacts.Style = PanelStyle1
        Me.npAddEditContacts.TabIndex = 0
        '
        'pnEditContacts3
        '
        Me.pnEditContacts3.Controls.Add(Me.pnEditContacts5)
        Me.pnEditContacts3.Controls.Add(Me.pnEditContacts4)
        Me.pnEditContacts3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnEditContacts3.Location = New System.Drawing.Point(0, 40)
        Me.pnEditContacts3.Name = "pnEditContacts3"
        Me.pnEditContacts3.Size = New System.Drawing.Size(720, 510)
        Me.pnEditContacts3.TabIndex = 2
        '
        'pnEditContacts5
        '
        Me.pnEditContacts5.Controls.Add(Me.pnEditContacts7)
        Me.pnEditContacts5.Controls.Add(Me.pnEditContacts6)
        Me.pnEditContacts5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnEditContacts5.Location = New System.Drawing.Point(0, 0)
        Me.pnEditContacts5.Name = "pnEditContacts5"
        Me.pnEditContacts5.Size = New System.Drawing.Size(720, 221)
        Me.pnEditContacts5.TabIndex = 1
        '
        'pnEditContacts7
        '
        Me.pnEditContacts7.Controls.Add(Me.ugEditContacts)
        Me.pnEditContacts7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnEditContacts7.Location = New System.Drawing.Point(192, 0)
        Me.pnEditContacts7.Name = "pnEditContacts7"
        Me.pnEditContacts7.Size = New System.Drawing.Size(528, 221)
        Me.pnEditContacts7.TabIndex = 1
        '
        'ugEditContacts
        '
        Me.ugEditContacts.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance47.BackColor = System.Drawing.Color.White
        Me.ugEditContacts.DisplayLayout.Appearance = Appearance47
        Me.ugEditContacts.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugEditContacts.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.ugEditContacts.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.ugEditContacts.DisplayLayout.Override.CardAreaAppearance = Appearance1
        Me.ugEditContacts.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugEditContacts.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ugEditContacts.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.ugEditContacts.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugEditContacts.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugEditContacts.DisplayLayout.Override.SelectedRowAppearance = Appearance5
        Me.ugEditContacts.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugEditContacts.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugEditContacts.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ugEditContacts.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugEditContacts.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugEditContacts.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugEditContacts.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugEditContacts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugEditContacts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugEditContacts.Location = New System.Drawing.Point(0, 0)
        Me.ugEditContacts.Name = "ugEditContacts"
        Me.ugEditContacts.Size = New System.Drawing.Size(528, 221)
        Me.ugEditContacts.TabIndex = 0
        '
        'pnEditContacts6
        '
        Me.pnEditContacts6.Controls.Add(Me.Label1)
        Me.pnEditContacts6.Controls.Add(Me.uosEditContacts)
        Me.pnEditContacts6.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnEditContacts6.Location = New System.Drawing.Point(0, 0)
        Me.pnEditContacts6.Name = "pnEditContacts6"
        Me.pnEditContacts6.Size = New System.Drawing.Size(192, 221)
        Me.pnEditContacts6.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Brown
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 24)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Select Contact Type"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'uosEditContacts
        '
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.SizeInPoints = 12.0!
        Appearance6.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance6.TextTrimming = Infragistics.Win.TextTrimming.None
        Appearance6.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.uosEditContacts.Appearance = Appearance6
        Me.uosEditContacts.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.uosEditContacts.Dock = System.Windows.Forms.DockStyle.Fill
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance2.TextTrimming = Infragistics.Win.TextTrimming.EllipsisPath
        Appearance2.TextVAlign = Infragistics.Win.VAlign.Middle
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.uosEditContacts.ItemAppearance = Appearance2
        Me.uosEditContacts.ItemOrigin = New System.Drawing.Point(10, 35)
        ValueListItem1.DataValue = "Advertisers"
        ValueListItem1.DisplayText = "Advertisers"
        ValueListItem2.DataValue = "Dealers"
        ValueListItem2.DisplayText = "Dealers"
        ValueListItem3.DataValue = "Lenders"
        ValueListItem3.DisplayText = "Lenders"
        ValueListItem4.DataValue = "Recon"
        ValueListItem4.DisplayText = "Recon Suppliers"
        ValueListItem5.DataValue = "Vendors"
        ValueListItem5.DisplayText = "Vendors"
        Appearance7.ImageHAlign = Infragistics.Win.HAlign.Left
        ValueListItem6.Appearance = Appearance7
        ValueListItem6.DataValue = "Other"
        ValueListItem6.DisplayText = "Other Contacts"
        Me.uosEditContacts.Items.Add(ValueListItem1)
        Me.uosEditContacts.Items.Add(ValueListItem2)
        Me.uosEditContacts.Items.Add(ValueListItem3)
        Me.uosEditContacts.Items.Add(ValueListItem4)
        Me.uosEditContacts.Items.Add(ValueListItem5)
        Me.uosEditContacts.Items.Add(ValueListItem6)
        Me.uosEditContacts.ItemSpacingVertical = 5
        Me.uosEditContacts.Location = New System.Drawing.Point(0, 0)
        Me.uosEditContacts.Name = "uosEditContacts"
        Me.uosEditContacts.Size = New System.Drawing.Size(192, 221)
        Me.uosEditContacts.TabIndex = 0
        Me.uosEditContacts.TextIndentation = 2
        '
        'pnEditContacts4
        '
        Me.pnEditContacts4.Controls.Add(Me.txtStateTaxNum)
        Me.pnEditContacts4.Controls.Add(Me.txtFedTaxNum)
        Me.pnEditContacts4.Controls.Add(Me.txtFax)
        Me.pnEditContacts4.Controls.Add(Me.txtPhone)
        Me.pnEditContacts4.Controls.Add(Me.cmdClear)
        Me.pnEditContacts4.Controls.Add(Me.cmdPrint)
        Me.pnEditContacts4.Controls.Add(Me.cmdDelete)
        Me.pnEditContacts4.Controls.Add(Me.cmdOK)
        Me.pnEditContacts4.Controls.Add(Me.txtCurrentID)
        Me.pnEditContacts4.Controls.Add(Me.Label8)
        Me.pnEditContacts4.Controls.Add(Me.txtWebSite)
        Me.pnEditContacts4.Controls.Add(Me.Label7)
        Me.pnEditContacts4.Controls.Add(Me.txtNotes)
        Me.pnEditContacts4.Controls.Add(Me.Label5)
        Me.pnEditContacts4.Controls.Add(Me.Label4)
        Me.pnEditContacts4.Controls.Add(Me.Label2)
        Me.pnEditContacts4.Controls.Add(Me.txtCompanyName)
        Me.pnEditContacts4.Controls.Add(Me.cmdCancel)
        Me.pnEditContacts4.Controls.Add(Me.Label25)
        Me.pnEditContacts4.Controls.Add(Me.Label26)
        Me.pnEditContacts4.Controls.Add(Me.Label6)
        Me.pnEditContacts4.Controls.Add(Me.Label23)
        Me.pnEditContacts4.Controls.Add(Me.Label29)
        Me.pnEditContacts4.Controls.Add(Me.Label38)
        Me.pnEditContacts4.Controls.Add(Me.Label39)
        Me.pnEditContacts4.Controls.Add(Me.Label40)
        Me.pnEditContacts4.Controls.Add(Me.Label42)
        Me.pnEditContacts4.Controls.Add(Me.Label43)
        Me.pnEditContacts4.Controls.Add(Me.txtEmail)
        Me.pnEditContacts4.Controls.Add(Me.txtPostal)
        Me.pnEditContacts4.Controls.Add(Me.txtState)
        Me.pnEditContacts4.Controls.Add(Me.txtCity)
        Me.pnEditContacts4.Controls.Add(Me.txtAddr1)
        Me.pnEditContacts4.Controls.Add(Me.txtLast)
        Me.pnEditContacts4.Controls.Add(Me.txtFirst)
        Me.pnEditContacts4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnEditContacts4.Location = New System.Drawing.Point(0, 221)
        Me.pnEditContacts4.Name = "pnEditContacts4"
        Me.pnEditContacts4.Size = New System.Drawing.Size(720, 289)
        Me.pnEditContacts4.TabIndex = 0
        '
        'txtFax
        '
        Me.txtFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFax.Location = New System.Drawing.Point(146, 209)
        Me.txtFax.Mask = "(999) 000-0000"
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(132, 23)
        Me.txtFax.TabIndex = 10
        '
        'txtPhone
        '
        Me.txtPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhone.Location = New System.Drawing.Point(8, 209)
        Me.txtPhone.Mask = "(999) 000-0000"
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(132, 23)
        Me.txtPhone.TabIndex = 9
        '
        'cmdClear
        '
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdClear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.Blue
        Me.cmdClear.Image = My.Resources.Resources.My_Documents
        Me.cmdClear.Location = New System.Drawing.Point(584, 68)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(128, 52)
        Me.cmdClear.TabIndex = 15
        Me.cmdClear.Text = "Clear Contact"
        Me.cmdClear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdPrint
        '
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.Color.Blue
        Me.cmdPrint.Image = My.Resources.Resources.Printer
        Me.cmdPrint.Location = New System.Drawing.Point(584, 176)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(128, 56)
        Me.cmdPrint.TabIndex = 17
        Me.cmdPrint.Text = "Print Contact"
        Me.cmdPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdDelete
        '
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Blue
        Me.cmdDelete.Image = My.Resources.Resources.Recycle_Bin_Full4
        Me.cmdDelete.Location = New System.Drawing.Point(584, 120)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(128, 56)
        Me.cmdDelete.TabIndex = 16
        Me.cmdDelete.Text = "Delete Contact"
        Me.cmdDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdOK
        '
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.Blue
        Me.cmdOK.Image = My.Resources.Resources.drive_disk
        Me.cmdOK.Location = New System.Drawing.Point(584, 3)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(128, 69)
        Me.cmdOK.TabIndex = 14
        Me.cmdOK.Text = "Add / Update"
        Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'txtCurrentID
        '
        Me.txtCurrentID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCurrentID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrentID.Location = New System.Drawing.Point(11, 479)
        Me.txtCurrentID.Name = "txtCurrentID"
        Me.txtCurrentID.Size = New System.Drawing.Size(128, 23)
        Me.txtCurrentID.TabIndex = 184
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(8, 241)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.TabIndex = 183
        Me.Label8.Text = "WebSite"
        '
        'txtWebSite
        '
        Me.txtWebSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWebSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWebSite.Location = New System.Drawing.Point(8, 257)
        Me.txtWebSite.Name = "txtWebSite"
        Me.txtWebSite.Size = New System.Drawing.Size(408, 23)
        Me.txtWebSite.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(424, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 16)
        Me.Label7.TabIndex = 181
        Me.Label7.Text = "Notes"
        '
        'txtNotes
        '
        Me.txtNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotes.Location = New System.Drawing.Point(424, 120)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(152, 160)
        Me.txtNotes.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(424, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 16)
        Me.Label5.TabIndex = 179
        Me.Label5.Text = "State Tax #"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(424, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 177
        Me.Label4.Text = "Federal Tax # "
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 173
        Me.Label2.Text = "Company Name"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyName.Location = New System.Drawing.Point(8, 24)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(408, 23)
        Me.txtCompanyName.TabIndex = 0
        '
        'cmdCancel
        '
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(584, 232)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(128, 48)
        Me.cmdCancel.TabIndex = 18
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(144, 193)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 16)
        Me.Label25.TabIndex = 167
        Me.Label25.Text = "Fax Number"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(8, 193)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 16)
        Me.Label26.TabIndex = 166
        Me.Label26.Text = "Office Number"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(8, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 16)
        Me.Label6.TabIndex = 159
        Me.Label6.Text = "Address "
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(280, 193)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 16)
        Me.Label23.TabIndex = 158
        Me.Label23.Text = "Email Addr"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(328, 146)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(96, 16)
        Me.Label29.TabIndex = 157
        Me.Label29.Text = "Postal"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(264, 146)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 16)
        Me.Label38.TabIndex = 156
        Me.Label38.Text = "State"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(8, 146)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 16)
        Me.Label39.TabIndex = 155
        Me.Label39.Text = "City"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(8, 104)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(192, 16)
        Me.Label40.TabIndex = 154
        Me.Label40.Text = "Current Address"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(216, 56)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(144, 16)
        Me.Label42.TabIndex = 153
        Me.Label42.Text = "Last Name "
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(8, 56)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(96, 16)
        Me.Label43.TabIndex = 152
        Me.Label43.Text = "First Name"
        '
        'txtEmail
        '
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(280, 209)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(136, 23)
        Me.txtEmail.TabIndex = 11
        '
        'txtPostal
        '
        Me.txtPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPostal.Location = New System.Drawing.Point(328, 162)
        Me.txtPostal.Name = "txtPostal"
        Me.txtPostal.Size = New System.Drawing.Size(88, 23)
        Me.txtPostal.TabIndex = 8
        '
        'txtState
        '
        Me.txtState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtState.Location = New System.Drawing.Point(264, 162)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(56, 23)
        Me.txtState.TabIndex = 7
        '
        'txtCity
        '
        Me.txtCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCity.Location = New System.Drawing.Point(8, 162)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(248, 23)
        Me.txtCity.TabIndex = 6
        '
        'txtAddr1
        '
        Me.txtAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddr1.Location = New System.Drawing.Point(8, 120)
        Me.txtAddr1.Name = "txtAddr1"
        Me.txtAddr1.Size = New System.Drawing.Size(408, 23)
        Me.txtAddr1.TabIndex = 5
        '
        'txtLast
        '
        Me.txtLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLast.Location = New System.Drawing.Point(216, 72)
        Me.txtLast.Name = "txtLast"
        Me.txtLast.Size = New System.Drawing.Size(200, 23)
        Me.txtLast.TabIndex = 3
        '
        'txtFirst
        '
        Me.txtFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirst.Location = New System.Drawing.Point(8, 72)
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.Size = New System.Drawing.Size(202, 23)
        Me.txtFirst.TabIndex = 2
        '
        'pnEditContacts2
        '
        Me.pnEditContacts2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnEditContacts2.Location = New System.Drawing.Point(0, 550)
        Me.pnEditContacts2.Name = "pnEditContacts2"
        Me.pnEditContacts2.Size = New System.Drawing.Size(720, 24)
        Me.pnEditContacts2.TabIndex = 1
        '
        'pnEditContacts1
        '
        Me.pnEditContacts1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnEditContacts1.Location = New System.Drawing.Point(0, 0)
        Me.pnEditContacts1.Name = "pnEditContacts1"
        Me.pnEditContacts1.Size = New System.Drawing.Size(720, 40)
        Me.pnEditContacts1.TabIndex = 0
        '
        'txtFedTaxNum
        '
        Me.txtFedTaxNum.FlatMode = True
        Me.txtFedTaxNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFedTaxNum.Location = New System.Drawing.Point(422, 24)
        Me.txtFedTaxNum.Name = "txtFedTaxNum"
        Me.txtFedTaxNum.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtFedTaxNum.Size = New System.Drawing.Size(152, 24)
        Me.txtFedTaxNum.TabIndex = 1
        '
        'txtStateTaxNum
        '
        Me.txtStateTaxNum.FlatMode = True
        Me.txtStateTaxNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStateTaxNum.Location = New System.Drawing.Point(422, 72)
        Me.txtStateTaxNum.Name = "txtStateTaxNum"
        Me.txtStateTaxNum.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtStateTaxNum.Size = New System.Drawing.Size(152, 22)
        Me.txtStateTaxNum.TabIndex = 4
        '
        'frmEditContacts
        '
        Me.ClientSize = New System.Drawing.Size(720, 574)
        Me.ControlBox = False
        Me.Controls.Add(Me.npAddEditContacts)
        Me.Name = "frmEditContacts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add / Edit Contacts"
        Me.npAddEditContacts.ResumeLayout(False)
        Me.pnEditContacts3.ResumeLayout(False)
        Me.pnEditContacts5.ResumeLayout(False)
        Me.pnEditContacts7.ResumeLayout(False)
        CType(Me.ugEditContacts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnEditContacts6.ResumeLayout(False)
        CType(Me.uosEditContacts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnEditContacts4.ResumeLayout(False)
        Me.pnEditContacts4.PerformLayout()
        CType(Me.txtFedTaxNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStateTaxNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
