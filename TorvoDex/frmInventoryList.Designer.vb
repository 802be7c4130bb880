<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInventoryList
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.npsDealVehicleSearch = New PureComponents.NicePanel.NicePanel
        Me.pnInventoryList4 = New System.Windows.Forms.Panel
        Me.lvResults = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnInventoryList3 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.uosLimitTo = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.uosSearchBy = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.pnInventoryList2 = New System.Windows.Forms.Panel
        Me.txtVehicle = New System.Windows.Forms.TextBox
        Me.txtStock = New System.Windows.Forms.TextBox
        Me.pnInventoryList1 = New System.Windows.Forms.Panel
        Me.npsDealVehicleSearch.SuspendLayout()
        Me.pnInventoryList4.SuspendLayout()
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnInventoryList3.SuspendLayout()
        CType(Me.uosLimitTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uosSearchBy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnInventoryList2.SuspendLayout()
        Me.SuspendLayout()
        '
        'npsDealVehicleSearch
        '
        Me.npsDealVehicleSearch.BackColor = System.Drawing.Color.Transparent
        Me.npsDealVehicleSearch.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.npsDealVehicleSearch.ContainerImage = ContainerImage1
        Me.npsDealVehicleSearch.ContextMenuButton = False
        Me.npsDealVehicleSearch.Controls.Add(Me.pnInventoryList4)
        Me.npsDealVehicleSearch.Controls.Add(Me.pnInventoryList3)
        Me.npsDealVehicleSearch.Controls.Add(Me.pnInventoryList2)
        Me.npsDealVehicleSearch.Controls.Add(Me.pnInventoryList1)
        Me.npsDealVehicleSearch.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.npsDealVehicleSearch.FooterImage = HeaderImage1
        Me.npsDealVehicleSearch.FooterText = ""
        Me.npsDealVehicleSearch.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(37, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.npsDealVehicleSearch.HeaderImage = HeaderImage2
        Me.npsDealVehicleSearch.HeaderText = "Complete Inventory List"
        Me.npsDealVehicleSearch.IsExpanded = True
        Me.npsDealVehicleSearch.Location = New System.Drawing.Point(0, 0)
        Me.npsDealVehicleSearch.Name = "npsDealVehicleSearch"
        Me.npsDealVehicleSearch.OriginalFooterVisible = True
        Me.npsDealVehicleSearch.OriginalHeight = 0
        Me.npsDealVehicleSearch.Resizable = False
        Me.npsDealVehicleSearch.Size = New System.Drawing.Size(876, 618)
        ContainerStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.Gray
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.Gainsboro
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(0, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.Gray
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.LightGray
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle1.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.Silver
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.WhiteSmoke
        PanelHeaderStyle2.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npsDealVehicleSearch.Style = PanelStyle1
        Me.npsDealVehicleSearch.TabIndex = 2
        '
        'pnInventoryList4
        '
        Me.pnInventoryList4.Controls.Add(Me.lvResults)
        Me.pnInventoryList4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnInventoryList4.Location = New System.Drawing.Point(0, 168)
        Me.pnInventoryList4.Name = "pnInventoryList4"
        Me.pnInventoryList4.Size = New System.Drawing.Size(876, 426)
        Me.pnInventoryList4.TabIndex = 3
        '
        'lvResults
        '
        Me.lvResults.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance2.BackColor = System.Drawing.Color.White
        Me.lvResults.DisplayLayout.Appearance = Appearance2
        Me.lvResults.DisplayLayout.AutoFitColumns = True
        UltraGridBand1.AddButtonCaption = "DummyBand 1"
        Me.lvResults.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.lvResults.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.lvResults.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.lvResults.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.lvResults.DisplayLayout.Override.CardAreaAppearance = Appearance1
        Me.lvResults.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.lvResults.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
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
        Me.lvResults.Size = New System.Drawing.Size(876, 426)
        Me.lvResults.TabIndex = 0
        '
        'pnInventoryList3
        '
        Me.pnInventoryList3.Controls.Add(Me.Label3)
        Me.pnInventoryList3.Controls.Add(Me.Label2)
        Me.pnInventoryList3.Controls.Add(Me.Label1)
        Me.pnInventoryList3.Controls.Add(Me.uosLimitTo)
        Me.pnInventoryList3.Controls.Add(Me.uosSearchBy)
        Me.pnInventoryList3.Controls.Add(Me.cmdCancel)
        Me.pnInventoryList3.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnInventoryList3.Location = New System.Drawing.Point(0, 40)
        Me.pnInventoryList3.Name = "pnInventoryList3"
        Me.pnInventoryList3.Size = New System.Drawing.Size(876, 128)
        Me.pnInventoryList3.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Brown
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(856, 24)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Double Click On Any Vehicle In The List To Select It"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(424, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 24)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Limit To"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 24)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "Sort By"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'uosLimitTo
        '
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.SizeInPoints = 12.0!
        Me.uosLimitTo.Appearance = Appearance7
        Me.uosLimitTo.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dashed
        Me.uosLimitTo.CheckedIndex = 2
        Me.uosLimitTo.ItemAppearance = Appearance8
        ValueListItem1.DataValue = "InStock"
        ValueListItem1.DisplayText = "In Stock"
        ValueListItem2.DataValue = "Sold"
        ValueListItem2.DisplayText = "Sold"
        ValueListItem3.DataValue = "ALL"
        ValueListItem3.DisplayText = "ALL"
        Me.uosLimitTo.Items.Add(ValueListItem1)
        Me.uosLimitTo.Items.Add(ValueListItem2)
        Me.uosLimitTo.Items.Add(ValueListItem3)
        Me.uosLimitTo.Location = New System.Drawing.Point(424, 32)
        Me.uosLimitTo.Name = "uosLimitTo"
        Me.uosLimitTo.Size = New System.Drawing.Size(145, 56)
        Me.uosLimitTo.TabIndex = 41
        Me.uosLimitTo.Text = "ALL"
        '
        'uosSearchBy
        '
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.SizeInPoints = 12.0!
        Appearance9.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance9.TextVAlign = Infragistics.Win.VAlign.Middle
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.uosSearchBy.Appearance = Appearance9
        Me.uosSearchBy.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dashed
        Me.uosSearchBy.CheckedIndex = 0
        Appearance6.ImageHAlign = Infragistics.Win.HAlign.Left
        Appearance6.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.uosSearchBy.ItemAppearance = Appearance6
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
        Me.uosSearchBy.Location = New System.Drawing.Point(8, 32)
        Me.uosSearchBy.Name = "uosSearchBy"
        Me.uosSearchBy.Size = New System.Drawing.Size(408, 56)
        Me.uosSearchBy.TabIndex = 40
        Me.uosSearchBy.Text = "Stock Number"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(651, 8)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(217, 80)
        Me.cmdCancel.TabIndex = 45
        Me.cmdCancel.Text = "Close Inventory List"
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'pnInventoryList2
        '
        Me.pnInventoryList2.Controls.Add(Me.txtVehicle)
        Me.pnInventoryList2.Controls.Add(Me.txtStock)
        Me.pnInventoryList2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnInventoryList2.Location = New System.Drawing.Point(0, 594)
        Me.pnInventoryList2.Name = "pnInventoryList2"
        Me.pnInventoryList2.Size = New System.Drawing.Size(876, 24)
        Me.pnInventoryList2.TabIndex = 1
        '
        'txtVehicle
        '
        Me.txtVehicle.Location = New System.Drawing.Point(352, 48)
        Me.txtVehicle.Name = "txtVehicle"
        Me.txtVehicle.Size = New System.Drawing.Size(168, 20)
        Me.txtVehicle.TabIndex = 1
        Me.txtVehicle.Text = "txtVehicle"
        '
        'txtStock
        '
        Me.txtStock.Location = New System.Drawing.Point(176, 48)
        Me.txtStock.Name = "txtStock"
        Me.txtStock.Size = New System.Drawing.Size(168, 20)
        Me.txtStock.TabIndex = 0
        Me.txtStock.Text = "txtStock"
        '
        'pnInventoryList1
        '
        Me.pnInventoryList1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnInventoryList1.Location = New System.Drawing.Point(0, 0)
        Me.pnInventoryList1.Name = "pnInventoryList1"
        Me.pnInventoryList1.Size = New System.Drawing.Size(876, 40)
        Me.pnInventoryList1.TabIndex = 0
        '
        'frmInventoryList
        '
        Me.ClientSize = New System.Drawing.Size(876, 618)
        Me.Controls.Add(Me.npsDealVehicleSearch)
        Me.Name = "frmInventoryList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Complete Inventory List"
        Me.npsDealVehicleSearch.ResumeLayout(False)
        Me.pnInventoryList4.ResumeLayout(False)
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnInventoryList3.ResumeLayout(False)
        CType(Me.uosLimitTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uosSearchBy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnInventoryList2.ResumeLayout(False)
        Me.pnInventoryList2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npsDealVehicleSearch As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnInventoryList4 As System.Windows.Forms.Panel
    Friend WithEvents lvResults As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents pnInventoryList3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents uosLimitTo As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents uosSearchBy As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents pnInventoryList2 As System.Windows.Forms.Panel
    Friend WithEvents txtVehicle As System.Windows.Forms.TextBox
    Friend WithEvents txtStock As System.Windows.Forms.TextBox
    Friend WithEvents pnInventoryList1 As System.Windows.Forms.Panel
End Class
