<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSDealVehicle
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents npsDealVehicleSearch As PureComponents.NicePanel.NicePanel
    Friend WithEvents txtSearchText As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents pnSDealVehicle1 As System.Windows.Forms.Panel
    Friend WithEvents pnSDealVehicle2 As System.Windows.Forms.Panel
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents pnSDealVehicle3 As System.Windows.Forms.Panel
    Friend WithEvents pnSDealVehicle4 As System.Windows.Forms.Panel
    Friend WithEvents uosSearchBy As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents uosLimitTo As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lvResults As Infragistics.Win.UltraWinGrid.UltraGrid
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSDealVehicle))
        Me.npsDealVehicleSearch = New PureComponents.NicePanel.NicePanel
        Me.pnSDealVehicle4 = New System.Windows.Forms.Panel
        Me.lvResults = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnSDealVehicle3 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.uosLimitTo = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.uosSearchBy = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txtSearchText = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.pnSDealVehicle2 = New System.Windows.Forms.Panel
        Me.pnSDealVehicle1 = New System.Windows.Forms.Panel
        Me.npsDealVehicleSearch.SuspendLayout()
        Me.pnSDealVehicle4.SuspendLayout()
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnSDealVehicle3.SuspendLayout()
        CType(Me.uosLimitTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uosSearchBy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npsDealVehicleSearch
        '
        Me.npsDealVehicleSearch.BackColor = System.Drawing.Color.Transparent
        Me.npsDealVehicleSearch.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage1.Transparency = 50
        Me.npsDealVehicleSearch.ContainerImage = ContainerImage1
        Me.npsDealVehicleSearch.ContextMenuButton = False
        Me.npsDealVehicleSearch.Controls.Add(Me.pnSDealVehicle4)
        Me.npsDealVehicleSearch.Controls.Add(Me.pnSDealVehicle3)
        Me.npsDealVehicleSearch.Controls.Add(Me.pnSDealVehicle2)
        Me.npsDealVehicleSearch.Controls.Add(Me.pnSDealVehicle1)
        Me.npsDealVehicleSearch.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.npsDealVehicleSearch.FooterImage = HeaderImage1
        Me.npsDealVehicleSearch.FooterText = ""
        Me.npsDealVehicleSearch.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Find
        HeaderImage2.Image = Nothing
        Me.npsDealVehicleSearch.HeaderImage = HeaderImage2
        Me.npsDealVehicleSearch.HeaderText = "Search Vehicle Inventory"
        Me.npsDealVehicleSearch.IsExpanded = True
        Me.npsDealVehicleSearch.Location = New System.Drawing.Point(0, 0)
        Me.npsDealVehicleSearch.Name = "npsDealVehicleSearch"
        Me.npsDealVehicleSearch.OriginalFooterVisible = True
        Me.npsDealVehicleSearch.OriginalHeight = 0
        Me.npsDealVehicleSearch.Resizable = False
        Me.npsDealVehicleSearch.Size = New System.Drawing.Size(792, 557)
        ContainerStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.Gray
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Flat
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.Gainsboro
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.SharpRectangle
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.Gray
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.LightGray
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.GradientVertical
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.Silver
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.WhiteSmoke
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npsDealVehicleSearch.Style = PanelStyle1
        Me.npsDealVehicleSearch.TabIndex = 0
        '
        'pnSDealVehicle4
        '
        Me.pnSDealVehicle4.Controls.Add(Me.lvResults)
        Me.pnSDealVehicle4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnSDealVehicle4.Location = New System.Drawing.Point(0, 208)
        Me.pnSDealVehicle4.Name = "pnSDealVehicle4"
        Me.pnSDealVehicle4.Size = New System.Drawing.Size(792, 321)
        Me.pnSDealVehicle4.TabIndex = 3
        '
        'lvResults
        '
        Me.lvResults.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance1.BackColor = System.Drawing.Color.White
        Me.lvResults.DisplayLayout.Appearance = Appearance1
        Me.lvResults.DisplayLayout.AutoFitColumns = True
        UltraGridBand1.AddButtonCaption = "DummyBand 1"
        Me.lvResults.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.lvResults.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.lvResults.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.lvResults.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.lvResults.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Me.lvResults.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.lvResults.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.lvResults.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.lvResults.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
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
        Me.lvResults.Size = New System.Drawing.Size(792, 321)
        Me.lvResults.TabIndex = 0
        '
        'pnSDealVehicle3
        '
        Me.pnSDealVehicle3.Controls.Add(Me.Label3)
        Me.pnSDealVehicle3.Controls.Add(Me.Label2)
        Me.pnSDealVehicle3.Controls.Add(Me.Label1)
        Me.pnSDealVehicle3.Controls.Add(Me.uosLimitTo)
        Me.pnSDealVehicle3.Controls.Add(Me.uosSearchBy)
        Me.pnSDealVehicle3.Controls.Add(Me.cmdOK)
        Me.pnSDealVehicle3.Controls.Add(Me.cmdCancel)
        Me.pnSDealVehicle3.Controls.Add(Me.txtSearchText)
        Me.pnSDealVehicle3.Controls.Add(Me.Label20)
        Me.pnSDealVehicle3.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnSDealVehicle3.Location = New System.Drawing.Point(0, 40)
        Me.pnSDealVehicle3.Name = "pnSDealVehicle3"
        Me.pnSDealVehicle3.Size = New System.Drawing.Size(792, 168)
        Me.pnSDealVehicle3.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Brown
        Me.Label3.Location = New System.Drawing.Point(8, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(776, 24)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Double Click On Any Vehicle In The List To Select It"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(486, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 24)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Limit To"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'uosLimitTo
        '
        Me.uosLimitTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.SizeInPoints = 12.0!
        Me.uosLimitTo.Appearance = Appearance6
        Me.uosLimitTo.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.uosLimitTo.CheckedIndex = 2
        Me.uosLimitTo.ItemAppearance = Appearance7
        ValueListItem1.DataValue = "InStock"
        ValueListItem1.DisplayText = "In Stock"
        ValueListItem2.DataValue = "Sold"
        ValueListItem2.DisplayText = "Sold"
        ValueListItem3.DataValue = "ALL"
        ValueListItem3.DisplayText = "ALL"
        Me.uosLimitTo.Items.Add(ValueListItem1)
        Me.uosLimitTo.Items.Add(ValueListItem2)
        Me.uosLimitTo.Items.Add(ValueListItem3)
        Me.uosLimitTo.ItemSpacingHorizontal = 5
        Me.uosLimitTo.ItemSpacingVertical = 5
        Me.uosLimitTo.Location = New System.Drawing.Point(486, 80)
        Me.uosLimitTo.Name = "uosLimitTo"
        Me.uosLimitTo.Size = New System.Drawing.Size(274, 56)
        Me.uosLimitTo.TabIndex = 41
        Me.uosLimitTo.Text = "ALL"
        '
        'uosSearchBy
        '
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.SizeInPoints = 12.0!
        Me.uosSearchBy.Appearance = Appearance8
        Me.uosSearchBy.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.uosSearchBy.CheckedIndex = 0
        Me.uosSearchBy.ItemAppearance = Appearance9
        ValueListItem4.DataValue = "StockNumber"
        ValueListItem4.DisplayText = "Stock Number"
        ValueListItem5.DataValue = "VinNumber"
        ValueListItem5.DisplayText = "VIN (Last 6)"
        ValueListItem6.DataValue = "VehicleYear"
        ValueListItem6.DisplayText = "Vehicle Year"
        ValueListItem7.DataValue = "Make"
        ValueListItem7.DisplayText = "Vehicle Make"
        ValueListItem8.DataValue = "Model"
        ValueListItem8.DisplayText = "Vehicle Model"
        ValueListItem9.DataValue = "License"
        ValueListItem9.DisplayText = "Vehicle License"
        Me.uosSearchBy.Items.Add(ValueListItem4)
        Me.uosSearchBy.Items.Add(ValueListItem5)
        Me.uosSearchBy.Items.Add(ValueListItem6)
        Me.uosSearchBy.Items.Add(ValueListItem7)
        Me.uosSearchBy.Items.Add(ValueListItem8)
        Me.uosSearchBy.Items.Add(ValueListItem9)
        Me.uosSearchBy.ItemSpacingHorizontal = 5
        Me.uosSearchBy.ItemSpacingVertical = 5
        Me.uosSearchBy.Location = New System.Drawing.Point(8, 80)
        Me.uosSearchBy.Name = "uosSearchBy"
        Me.uosSearchBy.Size = New System.Drawing.Size(472, 56)
        Me.uosSearchBy.TabIndex = 40
        Me.uosSearchBy.Text = "Stock Number"
        '
        'cmdOK
        '
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.Blue
        Me.cmdOK.Image = My.Resources.Resources.find
        Me.cmdOK.Location = New System.Drawing.Point(312, 8)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(274, 48)
        Me.cmdOK.TabIndex = 38
        Me.cmdOK.Text = "Search Inventory Database"
        Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(592, 8)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(168, 48)
        Me.cmdCancel.TabIndex = 39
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
        'pnSDealVehicle2
        '
        Me.pnSDealVehicle2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnSDealVehicle2.Location = New System.Drawing.Point(0, 529)
        Me.pnSDealVehicle2.Name = "pnSDealVehicle2"
        Me.pnSDealVehicle2.Size = New System.Drawing.Size(792, 28)
        Me.pnSDealVehicle2.TabIndex = 1
        '
        'pnSDealVehicle1
        '
        Me.pnSDealVehicle1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnSDealVehicle1.Location = New System.Drawing.Point(0, 0)
        Me.pnSDealVehicle1.Name = "pnSDealVehicle1"
        Me.pnSDealVehicle1.Size = New System.Drawing.Size(792, 40)
        Me.pnSDealVehicle1.TabIndex = 0
        '
        'frmSDealVehicle
        '
        Me.ClientSize = New System.Drawing.Size(792, 557)
        Me.Controls.Add(Me.npsDealVehicleSearch)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSDealVehicle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Search Vehicle Inventory"
        Me.npsDealVehicleSearch.ResumeLayout(False)
        Me.pnSDealVehicle4.ResumeLayout(False)
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnSDealVehicle3.ResumeLayout(False)
        Me.pnSDealVehicle3.PerformLayout()
        CType(Me.uosLimitTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uosSearchBy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
