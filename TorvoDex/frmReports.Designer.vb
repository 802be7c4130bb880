<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReports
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
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.cmdRunReport = New System.Windows.Forms.Button
        Me.npReports = New PureComponents.NicePanel.NicePanel
        Me.pnCompany1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.ucSortOrder = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.dtTo = New System.Windows.Forms.DateTimePicker
        Me.Label46 = New System.Windows.Forms.Label
        Me.dtFrom = New System.Windows.Forms.DateTimePicker
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lvResults = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.ugReportGroups = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txCompanyID = New System.Windows.Forms.TextBox
        Me.pnCompany2 = New System.Windows.Forms.Panel
        Me.npReports.SuspendLayout()
        Me.pnCompany1.SuspendLayout()
        CType(Me.ucSortOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.ugReportGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdRunReport
        '
        Me.cmdRunReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdRunReport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdRunReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRunReport.ForeColor = System.Drawing.Color.Blue
        Me.cmdRunReport.Image = My.Resources.Resources.Printer
        Me.cmdRunReport.Location = New System.Drawing.Point(226, 159)
        Me.cmdRunReport.Name = "cmdRunReport"
        Me.cmdRunReport.Size = New System.Drawing.Size(198, 56)
        Me.cmdRunReport.TabIndex = 109
        Me.cmdRunReport.Text = "Run Report"
        Me.cmdRunReport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'npReports
        '
        Me.npReports.BackColor = System.Drawing.Color.Transparent
        Me.npReports.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Actual
        ContainerImage1.Transparency = 50
        Me.npReports.ContainerImage = ContainerImage1
        Me.npReports.ContextMenuButton = False
        Me.npReports.Controls.Add(Me.pnCompany1)
        Me.npReports.Controls.Add(Me.pnCompany2)
        Me.npReports.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.npReports.FooterImage = HeaderImage1
        Me.npReports.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npReports.FooterVisible = False
        Me.npReports.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = Nothing
        Me.npReports.HeaderImage = HeaderImage2
        Me.npReports.HeaderText = "Dealership Director Reporting"
        Me.npReports.IsExpanded = True
        Me.npReports.Location = New System.Drawing.Point(0, 0)
        Me.npReports.Name = "npReports"
        Me.npReports.OriginalFooterVisible = False
        Me.npReports.OriginalHeight = 0
        Me.npReports.Resizable = False
        Me.npReports.Size = New System.Drawing.Size(438, 317)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.DarkRed
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.ThreeD
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Far
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rectangle
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.RightToLeftGradient
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npReports.Style = PanelStyle1
        Me.npReports.TabIndex = 6
        '
        'pnCompany1
        '
        Me.pnCompany1.Controls.Add(Me.Label2)
        Me.pnCompany1.Controls.Add(Me.ucSortOrder)
        Me.pnCompany1.Controls.Add(Me.Label1)
        Me.pnCompany1.Controls.Add(Me.dtTo)
        Me.pnCompany1.Controls.Add(Me.Label46)
        Me.pnCompany1.Controls.Add(Me.dtFrom)
        Me.pnCompany1.Controls.Add(Me.Panel1)
        Me.pnCompany1.Controls.Add(Me.cmdRunReport)
        Me.pnCompany1.Controls.Add(Me.cmdCancel)
        Me.pnCompany1.Controls.Add(Me.txCompanyID)
        Me.pnCompany1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnCompany1.Location = New System.Drawing.Point(0, 32)
        Me.pnCompany1.Name = "pnCompany1"
        Me.pnCompany1.Size = New System.Drawing.Size(438, 285)
        Me.pnCompany1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(226, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 117
        Me.Label2.Text = "Sort Order"
        '
        'ucSortOrder
        '
        Me.ucSortOrder.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ucSortOrder.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ucSortOrder.Cursor = System.Windows.Forms.Cursors.IBeam
        appearance8.BackColor = System.Drawing.Color.White
        Me.ucSortOrder.DisplayLayout.Appearance = appearance8
        Me.ucSortOrder.DisplayLayout.AutoFitColumns = True
        Me.ucSortOrder.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ucSortOrder.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.ucSortOrder.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        appearance9.BackColor = System.Drawing.Color.Transparent
        Me.ucSortOrder.DisplayLayout.Override.CardAreaAppearance = appearance9
        Me.ucSortOrder.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ucSortOrder.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance10.FontData.BoldAsString = "True"
        appearance10.FontData.Name = "Arial"
        appearance10.FontData.SizeInPoints = 10.0!
        appearance10.ForeColor = System.Drawing.Color.White
        appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ucSortOrder.DisplayLayout.Override.HeaderAppearance = appearance10
        Me.ucSortOrder.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ucSortOrder.DisplayLayout.Override.RowSelectorAppearance = appearance11
        appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ucSortOrder.DisplayLayout.Override.SelectedRowAppearance = appearance12
        Me.ucSortOrder.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ucSortOrder.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ucSortOrder.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ucSortOrder.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ucSortOrder.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ucSortOrder.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ucSortOrder.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ucSortOrder.DisplayMember = ""
        Me.ucSortOrder.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.ucSortOrder.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ucSortOrder.Location = New System.Drawing.Point(226, 95)
        Me.ucSortOrder.Name = "ucSortOrder"
        Me.ucSortOrder.Size = New System.Drawing.Size(198, 22)
        Me.ucSortOrder.TabIndex = 116
        Me.ucSortOrder.ValueMember = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(328, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 115
        Me.Label1.Text = "To Date"
        '
        'dtTo
        '
        Me.dtTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtTo.Location = New System.Drawing.Point(328, 30)
        Me.dtTo.Name = "dtTo"
        Me.dtTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dtTo.Size = New System.Drawing.Size(96, 23)
        Me.dtTo.TabIndex = 114
        Me.dtTo.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(226, 7)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(96, 16)
        Me.Label46.TabIndex = 113
        Me.Label46.Text = "From Date"
        '
        'dtFrom
        '
        Me.dtFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFrom.Location = New System.Drawing.Point(226, 30)
        Me.dtFrom.Name = "dtFrom"
        Me.dtFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dtFrom.Size = New System.Drawing.Size(96, 23)
        Me.dtFrom.TabIndex = 112
        Me.dtFrom.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(206, 285)
        Me.Panel1.TabIndex = 111
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lvResults)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 62)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(206, 223)
        Me.Panel3.TabIndex = 1
        '
        'lvResults
        '
        Me.lvResults.Cursor = System.Windows.Forms.Cursors.Hand
        appearance13.BackColor = System.Drawing.Color.White
        Me.lvResults.DisplayLayout.Appearance = appearance13
        Me.lvResults.DisplayLayout.AutoFitColumns = True
        UltraGridBand1.AddButtonCaption = "DummyBand 1"
        Me.lvResults.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.lvResults.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.lvResults.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.lvResults.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        appearance14.BackColor = System.Drawing.Color.Transparent
        Me.lvResults.DisplayLayout.Override.CardAreaAppearance = appearance14
        Me.lvResults.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.lvResults.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance15.FontData.BoldAsString = "True"
        appearance15.FontData.Name = "Arial"
        appearance15.FontData.SizeInPoints = 10.0!
        appearance15.ForeColor = System.Drawing.Color.White
        appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.lvResults.DisplayLayout.Override.HeaderAppearance = appearance15
        Me.lvResults.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        appearance16.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lvResults.DisplayLayout.Override.RowSelectorAppearance = appearance16
        appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        appearance.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lvResults.DisplayLayout.Override.SelectedRowAppearance = appearance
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
        Me.lvResults.Size = New System.Drawing.Size(206, 223)
        Me.lvResults.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.ugReportGroups)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(206, 62)
        Me.Panel2.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(3, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(144, 24)
        Me.Label17.TabIndex = 51
        Me.Label17.Text = "Report Groups"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ugReportGroups
        '
        Me.ugReportGroups.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugReportGroups.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ugReportGroups.Cursor = System.Windows.Forms.Cursors.Hand
        appearance1.BackColor = System.Drawing.Color.White
        Me.ugReportGroups.DisplayLayout.Appearance = appearance1
        Me.ugReportGroups.DisplayLayout.AutoFitColumns = True
        UltraGridBand.AddButtonCaption = "DummyBand 1"
        Me.ugReportGroups.DisplayLayout.BandsSerializer.Add(UltraGridBand)
        Me.ugReportGroups.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugReportGroups.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.ugReportGroups.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        appearance2.BackColor = System.Drawing.Color.Transparent
        Me.ugReportGroups.DisplayLayout.Override.CardAreaAppearance = appearance2
        Me.ugReportGroups.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugReportGroups.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance3.FontData.BoldAsString = "True"
        appearance3.FontData.Name = "Arial"
        appearance3.FontData.SizeInPoints = 10.0!
        appearance3.ForeColor = System.Drawing.Color.White
        appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ugReportGroups.DisplayLayout.Override.HeaderAppearance = appearance3
        Me.ugReportGroups.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugReportGroups.DisplayLayout.Override.RowSelectorAppearance = appearance4
        appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugReportGroups.DisplayLayout.Override.SelectedRowAppearance = appearance5
        Me.ugReportGroups.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugReportGroups.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugReportGroups.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ugReportGroups.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ugReportGroups.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugReportGroups.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugReportGroups.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugReportGroups.DisplayMember = ""
        Me.ugReportGroups.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.ugReportGroups.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugReportGroups.Location = New System.Drawing.Point(3, 30)
        Me.ugReportGroups.Name = "ugReportGroups"
        Me.ugReportGroups.Size = New System.Drawing.Size(200, 22)
        Me.ugReportGroups.TabIndex = 0
        Me.ugReportGroups.ValueMember = ""
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(226, 221)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(198, 56)
        Me.cmdCancel.TabIndex = 110
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'txCompanyID
        '
        Me.txCompanyID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txCompanyID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCompanyID.Location = New System.Drawing.Point(319, 384)
        Me.txCompanyID.Name = "txCompanyID"
        Me.txCompanyID.Size = New System.Drawing.Size(120, 23)
        Me.txCompanyID.TabIndex = 47
        '
        'pnCompany2
        '
        Me.pnCompany2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnCompany2.Location = New System.Drawing.Point(0, 0)
        Me.pnCompany2.Name = "pnCompany2"
        Me.pnCompany2.Size = New System.Drawing.Size(438, 32)
        Me.pnCompany2.TabIndex = 0
        '
        'frmReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(438, 317)
        Me.Controls.Add(Me.npReports)
        Me.Name = "frmReports"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dealership Director Reporting"
        Me.npReports.ResumeLayout(False)
        Me.pnCompany1.ResumeLayout(False)
        Me.pnCompany1.PerformLayout()
        CType(Me.ucSortOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.ugReportGroups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdRunReport As System.Windows.Forms.Button
    Friend WithEvents npReports As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnCompany1 As System.Windows.Forms.Panel
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txCompanyID As System.Windows.Forms.TextBox
    Friend WithEvents pnCompany2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lvResults As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ugReportGroups As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents dtFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ucSortOrder As Infragistics.Win.UltraWinGrid.UltraCombo
End Class
