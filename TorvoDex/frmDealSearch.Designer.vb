<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDealSearch
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents npSDealSearch As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnSDealSearch4 As System.Windows.Forms.Panel
    Friend WithEvents lvResults As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents pnSDealSearch3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents uosSearchBy As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtSearchText As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents pnSDealSearch2 As System.Windows.Forms.Panel
    Friend WithEvents txtBuyer As System.Windows.Forms.TextBox
    Friend WithEvents txtStock As System.Windows.Forms.TextBox
    Friend WithEvents pnSDealSearch1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents uosInclude As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents uosDealType As Infragistics.Win.UltraWinEditors.UltraOptionSet
#End Region

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        ContainerStyle1 = New PureComponents.NicePanel.ContainerStyle()
        PanelHeaderStyle1 = New PureComponents.NicePanel.PanelHeaderStyle()
        PanelHeaderStyle2 = New PureComponents.NicePanel.PanelHeaderStyle()
        Appearance1 = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        ValueListItem2 = New Infragistics.Win.ValueListItem()
        ValueListItem3 = New Infragistics.Win.ValueListItem()
        ValueListItem4 = New Infragistics.Win.ValueListItem()
        Me.npSDealSearch = New PureComponents.NicePanel.NicePanel()
        Me.pnSDealSearch4 = New System.Windows.Forms.Panel()
        Me.lvResults = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.pnSDealSearch3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.uosInclude = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.uosDealType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.uosSearchBy = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.txtSearchText = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.pnSDealSearch2 = New System.Windows.Forms.Panel()
        Me.txtBuyer = New System.Windows.Forms.TextBox()
        Me.txtStock = New System.Windows.Forms.TextBox()
        Me.pnSDealSearch1 = New System.Windows.Forms.Panel()
        Me.npSDealSearch.SuspendLayout()
        Me.pnSDealSearch4.SuspendLayout()
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnSDealSearch3.SuspendLayout()
        CType(Me.uosInclude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uosDealType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uosSearchBy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnSDealSearch2.SuspendLayout()
        Me.SuspendLayout()
        '
        'npSDealSearch
        '
        Me.npSDealSearch.BackColor = System.Drawing.Color.Transparent
        Me.npSDealSearch.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Icon
        ContainerImage1.Transparency = 50
        Me.npSDealSearch.ContainerImage = ContainerImage1
        Me.npSDealSearch.ContextMenuButton = False
        Me.npSDealSearch.Controls.Add(Me.pnSDealSearch4)
        Me.npSDealSearch.Controls.Add(Me.pnSDealSearch3)
        Me.npSDealSearch.Controls.Add(Me.pnSDealSearch2)
        Me.npSDealSearch.Controls.Add(Me.pnSDealSearch1)
        Me.npSDealSearch.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.npSDealSearch.FooterImage = HeaderImage1
        Me.npSDealSearch.FooterText = ""
        Me.npSDealSearch.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.ContactInformation
        HeaderImage2.Image = Nothing
        Me.npSDealSearch.HeaderImage = HeaderImage2
        Me.npSDealSearch.HeaderText = "Search Deal Database"
        Me.npSDealSearch.IsExpanded = True
        Me.npSDealSearch.Location = New System.Drawing.Point(0, 0)
        Me.npSDealSearch.Name = "npSDealSearch"
        Me.npSDealSearch.OriginalFooterVisible = True
        Me.npSDealSearch.OriginalHeight = 0
        Me.npSDealSearch.Resizable = False
        Me.npSDealSearch.Size = New System.Drawing.Size(768, 501)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.SolidFlat
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.SharpCorner
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.SolidColor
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npSDealSearch.Style = PanelStyle1
        Me.npSDealSearch.TabIndex = 2
        '
        'pnSDealSearch4
        '
        Me.pnSDealSearch4.Controls.Add(Me.lvResults)
        Me.pnSDealSearch4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnSDealSearch4.Location = New System.Drawing.Point(0, 232)
        Me.pnSDealSearch4.Name = "pnSDealSearch4"
        Me.pnSDealSearch4.Size = New System.Drawing.Size(768, 245)
        Me.pnSDealSearch4.TabIndex = 3
        '
        'lvResults
        '
        Me.lvResults.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance1.BackColor = System.Drawing.Color.White
        Me.lvResults.DisplayLayout.Appearance = Appearance1
        Me.lvResults.DisplayLayout.AutoFitColumns = True
        Me.lvResults.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.lvResults.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.lvResults.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.lvResults.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Me.lvResults.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.lvResults.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.lvResults.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.lvResults.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lvResults.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lvResults.DisplayLayout.Override.SelectedRowAppearance = Appearance5
        Me.lvResults.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lvResults.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lvResults.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.lvResults.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.lvResults.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.lvResults.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.lvResults.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.lvResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.Location = New System.Drawing.Point(0, 0)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(768, 245)
        Me.lvResults.TabIndex = 0
        '
        'pnSDealSearch3
        '
        Me.pnSDealSearch3.Controls.Add(Me.Label4)
        Me.pnSDealSearch3.Controls.Add(Me.Label2)
        Me.pnSDealSearch3.Controls.Add(Me.uosInclude)
        Me.pnSDealSearch3.Controls.Add(Me.uosDealType)
        Me.pnSDealSearch3.Controls.Add(Me.Label3)
        Me.pnSDealSearch3.Controls.Add(Me.Label1)
        Me.pnSDealSearch3.Controls.Add(Me.uosSearchBy)
        Me.pnSDealSearch3.Controls.Add(Me.cmdOK)
        Me.pnSDealSearch3.Controls.Add(Me.cmdCancel)
        Me.pnSDealSearch3.Controls.Add(Me.txtSearchText)
        Me.pnSDealSearch3.Controls.Add(Me.Label20)
        Me.pnSDealSearch3.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnSDealSearch3.Location = New System.Drawing.Point(0, 40)
        Me.pnSDealSearch3.Name = "pnSDealSearch3"
        Me.pnSDealSearch3.Size = New System.Drawing.Size(768, 192)
        Me.pnSDealSearch3.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(544, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 24)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Include"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(296, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 24)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Deal Type"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'uosInclude
        '
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.SizeInPoints = 12.0!
        Appearance6.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance6.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.uosInclude.Appearance = Appearance6
        Me.uosInclude.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.uosInclude.CheckedIndex = 0
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance7.TextTrimming = Infragistics.Win.TextTrimming.EllipsisPath
        Appearance7.TextVAlign = Infragistics.Win.VAlign.Middle
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.uosInclude.ItemAppearance = Appearance7
        Me.uosInclude.ItemOrigin = New System.Drawing.Point(5, 5)
        ValueListItem1.DataValue = "Pending"
        ValueListItem1.DisplayText = "Pending"
        ValueListItem5.DataValue = "Finance"
        ValueListItem5.DisplayText = "Pending Finance"
        ValueListItem6.DataValue = "Sold"
        ValueListItem6.DisplayText = "Sold"
        ValueListItem7.DataValue = "All"
        ValueListItem7.DisplayText = "All"
        Me.uosInclude.Items.Add(ValueListItem1)
        Me.uosInclude.Items.Add(ValueListItem5)
        Me.uosInclude.Items.Add(ValueListItem6)
        Me.uosInclude.Items.Add(ValueListItem7)
        Me.uosInclude.Location = New System.Drawing.Point(544, 80)
        Me.uosInclude.Name = "uosInclude"
        Me.uosInclude.Size = New System.Drawing.Size(216, 80)
        Me.uosInclude.TabIndex = 46
        Me.uosInclude.Text = "Pending"
        '
        'uosDealType
        '
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.SizeInPoints = 12.0!
        Me.uosDealType.Appearance = Appearance8
        Me.uosDealType.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.uosDealType.CheckedIndex = 3
        Appearance9.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisPath
        Appearance9.TextVAlign = Infragistics.Win.VAlign.Middle
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.uosDealType.ItemAppearance = Appearance9
        Me.uosDealType.ItemOrigin = New System.Drawing.Point(5, 5)
        ValueListItem8.DataValue = "Retail"
        ValueListItem8.DisplayText = "Retail Finance"
        ValueListItem9.DataValue = "RetailCash"
        ValueListItem9.DisplayText = "Retail Cash"
        ValueListItem10.DataValue = "Wholesale"
        ValueListItem10.DisplayText = "Wholesale"
        ValueListItem11.DataValue = "ALL"
        ValueListItem11.DisplayText = "All "
        Me.uosDealType.Items.Add(ValueListItem8)
        Me.uosDealType.Items.Add(ValueListItem9)
        Me.uosDealType.Items.Add(ValueListItem10)
        Me.uosDealType.Items.Add(ValueListItem11)
        Me.uosDealType.Location = New System.Drawing.Point(296, 80)
        Me.uosDealType.Name = "uosDealType"
        Me.uosDealType.Size = New System.Drawing.Size(240, 80)
        Me.uosDealType.TabIndex = 45
        Me.uosDealType.Text = "All "
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Brown
        Me.Label3.Location = New System.Drawing.Point(8, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(752, 24)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Double Click On Any Deal In The List To Select It"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 24)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "Search Field"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'uosSearchBy
        '
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.SizeInPoints = 12.0!
        Me.uosSearchBy.Appearance = Appearance10
        Me.uosSearchBy.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.uosSearchBy.CheckedIndex = 0
        Appearance11.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance11.TextTrimming = Infragistics.Win.TextTrimming.EllipsisPath
        Appearance11.TextVAlign = Infragistics.Win.VAlign.Middle
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.uosSearchBy.ItemAppearance = Appearance11
        Me.uosSearchBy.ItemOrigin = New System.Drawing.Point(5, 5)
        ValueListItem12.DataValue = "Stock"
        ValueListItem12.DisplayText = "Stock Number"
        ValueListItem2.DataValue = "ContactLastName"
        ValueListItem2.DisplayText = "Last Name"
        ValueListItem3.DataValue = "Lic"
        ValueListItem3.DisplayText = "License Number"
        ValueListItem4.DataValue = "Vin"
        ValueListItem4.DisplayText = "VIN Number"
        Me.uosSearchBy.Items.Add(ValueListItem12)
        Me.uosSearchBy.Items.Add(ValueListItem2)
        Me.uosSearchBy.Items.Add(ValueListItem3)
        Me.uosSearchBy.Items.Add(ValueListItem4)
        Me.uosSearchBy.Location = New System.Drawing.Point(8, 80)
        Me.uosSearchBy.Name = "uosSearchBy"
        Me.uosSearchBy.Size = New System.Drawing.Size(280, 80)
        Me.uosSearchBy.TabIndex = 40
        Me.uosSearchBy.Text = "Stock Number"
        '
        'cmdOK
        '
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.Blue
        Me.cmdOK.Image = Global.TorvoDex.My.Resources.Resources.find
        Me.cmdOK.Location = New System.Drawing.Point(312, 8)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(272, 48)
        Me.cmdOK.TabIndex = 49
        Me.cmdOK.Text = "Search Deal Database"
        Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = Global.TorvoDex.My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(592, 8)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(168, 48)
        Me.cmdCancel.TabIndex = 50
        Me.cmdCancel.Text = "Close Search"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'txtSearchText
        '
        Me.txtSearchText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSearchText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchText.Location = New System.Drawing.Point(8, 32)
        Me.txtSearchText.Name = "txtSearchText"
        Me.txtSearchText.Size = New System.Drawing.Size(296, 23)
        Me.txtSearchText.TabIndex = 37
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(144, 24)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "Search Text"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnSDealSearch2
        '
        Me.pnSDealSearch2.Controls.Add(Me.txtBuyer)
        Me.pnSDealSearch2.Controls.Add(Me.txtStock)
        Me.pnSDealSearch2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnSDealSearch2.Location = New System.Drawing.Point(0, 477)
        Me.pnSDealSearch2.Name = "pnSDealSearch2"
        Me.pnSDealSearch2.Size = New System.Drawing.Size(768, 24)
        Me.pnSDealSearch2.TabIndex = 1
        '
        'txtBuyer
        '
        Me.txtBuyer.Location = New System.Drawing.Point(352, 48)
        Me.txtBuyer.Name = "txtBuyer"
        Me.txtBuyer.Size = New System.Drawing.Size(168, 20)
        Me.txtBuyer.TabIndex = 1
        Me.txtBuyer.Text = "txtBuyer"
        '
        'txtStock
        '
        Me.txtStock.Location = New System.Drawing.Point(176, 48)
        Me.txtStock.Name = "txtStock"
        Me.txtStock.Size = New System.Drawing.Size(168, 20)
        Me.txtStock.TabIndex = 0
        Me.txtStock.Text = "txtStock"
        '
        'pnSDealSearch1
        '
        Me.pnSDealSearch1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnSDealSearch1.Location = New System.Drawing.Point(0, 0)
        Me.pnSDealSearch1.Name = "pnSDealSearch1"
        Me.pnSDealSearch1.Size = New System.Drawing.Size(768, 40)
        Me.pnSDealSearch1.TabIndex = 0
        '
        'frmDealSearch
        '
        Me.ClientSize = New System.Drawing.Size(768, 501)
        Me.ControlBox = False
        Me.Controls.Add(Me.npSDealSearch)
        Me.Name = "frmDealSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Search Deal Database"
        Me.npSDealSearch.ResumeLayout(False)
        Me.pnSDealSearch4.ResumeLayout(False)
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnSDealSearch3.ResumeLayout(False)
        Me.pnSDealSearch3.PerformLayout()
        CType(Me.uosInclude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uosDealType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uosSearchBy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnSDealSearch2.ResumeLayout(False)
        Me.pnSDealSearch2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
