<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSDealBuyer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pnSDealBuyer4 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents uosSearchBy As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtSearchText As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents pnSDealBuyer1 As System.Windows.Forms.Panel
    Friend WithEvents npsDealBuyerSearch As PureComponents.NicePanel.NicePanel
    Friend WithEvents lvResults As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents pnSDealBuyer3 As System.Windows.Forms.Panel
    Friend WithEvents pnSDealBuyer2 As System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.npsDealBuyerSearch = New PureComponents.NicePanel.NicePanel
        Me.pnSDealBuyer4 = New System.Windows.Forms.Panel
        Me.lvResults = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnSDealBuyer3 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.uosSearchBy = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txtSearchText = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.pnSDealBuyer2 = New System.Windows.Forms.Panel
        Me.pnSDealBuyer1 = New System.Windows.Forms.Panel
        Me.npsDealBuyerSearch.SuspendLayout()
        Me.pnSDealBuyer4.SuspendLayout()
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnSDealBuyer3.SuspendLayout()
        CType(Me.uosSearchBy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npsDealBuyerSearch
        '
        Me.npsDealBuyerSearch.BackColor = System.Drawing.Color.Transparent
        Me.npsDealBuyerSearch.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.[Default]
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.[Default]
        ContainerImage1.Transparency = 50
        Me.npsDealBuyerSearch.ContainerImage = ContainerImage1
        Me.npsDealBuyerSearch.ContextMenuButton = False
        Me.npsDealBuyerSearch.Controls.Add(Me.pnSDealBuyer4)
        Me.npsDealBuyerSearch.Controls.Add(Me.pnSDealBuyer3)
        Me.npsDealBuyerSearch.Controls.Add(Me.pnSDealBuyer2)
        Me.npsDealBuyerSearch.Controls.Add(Me.pnSDealBuyer1)
        Me.npsDealBuyerSearch.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.[Default]
        HeaderImage1.Image = Nothing
        Me.npsDealBuyerSearch.FooterImage = HeaderImage1
        Me.npsDealBuyerSearch.FooterText = ""
        Me.npsDealBuyerSearch.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.ivCorporation
        HeaderImage2.Image = Nothing
        Me.npsDealBuyerSearch.HeaderImage = HeaderImage2
        Me.npsDealBuyerSearch.HeaderText = "Search Buyer Database"
        Me.npsDealBuyerSearch.IsExpanded = True
        Me.npsDealBuyerSearch.Location = New System.Drawing.Point(0, 0)
        Me.npsDealBuyerSearch.Name = "npsDealBuyerSearch"
        Me.npsDealBuyerSearch.OriginalFooterVisible = True
        Me.npsDealBuyerSearch.OriginalHeight = 0
        Me.npsDealBuyerSearch.Resizable = False
        Me.npsDealBuyerSearch.Size = New System.Drawing.Size(776, 541)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Rounded
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.None
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Strip_Vertical_Right
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Default
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Solid_Fill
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Vertical_Solid_Fill
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npsDealBuyerSearch.Style = PanelStyle1
        Me.npsDealBuyerSearch.TabIndex = 1
        '
        'pnSDealBuyer4
        '
        Me.pnSDealBuyer4.Controls.Add(Me.lvResults)
        Me.pnSDealBuyer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnSDealBuyer4.Location = New System.Drawing.Point(0, 191)
        Me.pnSDealBuyer4.Name = "pnSDealBuyer4"
        Me.pnSDealBuyer4.Size = New System.Drawing.Size(776, 330)
        Me.pnSDealBuyer4.TabIndex = 3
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
        Me.lvResults.Size = New System.Drawing.Size(776, 330)
        Me.lvResults.TabIndex = 0
        '
        'pnSDealBuyer3
        '
        Me.pnSDealBuyer3.Controls.Add(Me.Label3)
        Me.pnSDealBuyer3.Controls.Add(Me.Label1)
        Me.pnSDealBuyer3.Controls.Add(Me.uosSearchBy)
        Me.pnSDealBuyer3.Controls.Add(Me.cmdOK)
        Me.pnSDealBuyer3.Controls.Add(Me.cmdCancel)
        Me.pnSDealBuyer3.Controls.Add(Me.txtSearchText)
        Me.pnSDealBuyer3.Controls.Add(Me.Label20)
        Me.pnSDealBuyer3.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnSDealBuyer3.Location = New System.Drawing.Point(0, 40)
        Me.pnSDealBuyer3.Name = "pnSDealBuyer3"
        Me.pnSDealBuyer3.Size = New System.Drawing.Size(776, 151)
        Me.pnSDealBuyer3.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Brown
        Me.Label3.Location = New System.Drawing.Point(8, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(752, 24)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Double Click On Any Buyer In The List To Select Them"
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
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.SizeInPoints = 12.0!
        Me.uosSearchBy.Appearance = Appearance6
        Me.uosSearchBy.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.uosSearchBy.CheckedIndex = 0
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance7.TextTrimming = Infragistics.Win.TextTrimming.EllipsisPath
        Appearance7.TextVAlign = Infragistics.Win.VAlign.Middle
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.uosSearchBy.ItemAppearance = Appearance7
        ValueListItem1.DataValue = "ContactLastName"
        ValueListItem1.DisplayText = "Last Name"
        ValueListItem2.DataValue = "PhoneNumber"
        ValueListItem2.DisplayText = "Phone Number"
        ValueListItem3.DataValue = "ContactSSN"
        ValueListItem3.DisplayText = "SSN Number"
        ValueListItem4.DataValue = "ContactDLNo"
        ValueListItem4.DisplayText = "DL Number"
        Me.uosSearchBy.Items.Add(ValueListItem1)
        Me.uosSearchBy.Items.Add(ValueListItem2)
        Me.uosSearchBy.Items.Add(ValueListItem3)
        Me.uosSearchBy.Items.Add(ValueListItem4)
        Me.uosSearchBy.Location = New System.Drawing.Point(8, 80)
        Me.uosSearchBy.Name = "uosSearchBy"
        Me.uosSearchBy.Size = New System.Drawing.Size(480, 32)
        Me.uosSearchBy.TabIndex = 40
        Me.uosSearchBy.Text = "Last Name"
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
        Me.cmdOK.Text = "Search Buyer Database"
        Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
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
        'pnSDealBuyer2
        '
        Me.pnSDealBuyer2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnSDealBuyer2.Location = New System.Drawing.Point(0, 521)
        Me.pnSDealBuyer2.Name = "pnSDealBuyer2"
        Me.pnSDealBuyer2.Size = New System.Drawing.Size(776, 20)
        Me.pnSDealBuyer2.TabIndex = 1
        '
        'pnSDealBuyer1
        '
        Me.pnSDealBuyer1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnSDealBuyer1.Location = New System.Drawing.Point(0, 0)
        Me.pnSDealBuyer1.Name = "pnSDealBuyer1"
        Me.pnSDealBuyer1.Size = New System.Drawing.Size(776, 40)
        Me.pnSDealBuyer1.TabIndex = 0
        '
        'frmSDealBuyer
        '
        Me.ClientSize = New System.Drawing.Size(776, 541)
        Me.ControlBox = False
        Me.Controls.Add(Me.npsDealBuyerSearch)
        Me.Name = "frmSDealBuyer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Search Buyer Database"
        Me.npsDealBuyerSearch.ResumeLayout(False)
        Me.pnSDealBuyer4.ResumeLayout(False)
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnSDealBuyer3.ResumeLayout(False)
        Me.pnSDealBuyer3.PerformLayout()
        CType(Me.uosSearchBy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
