<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDealSold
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
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton3 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.npDealSold = New PureComponents.NicePanel.NicePanel
        Me.pnNewDeal2 = New System.Windows.Forms.Panel
        Me.ucCalcMethod = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.label15 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAccountNumber = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.udFundingDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.udClosingdate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.Label2 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.uosLimitTo = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.cmdSaveSold = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.pnNewDeal1 = New System.Windows.Forms.Panel
        Me.npDealSold.SuspendLayout()
        Me.pnNewDeal2.SuspendLayout()
        CType(Me.ucCalcMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udFundingDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udClosingdate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uosLimitTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npDealSold
        '
        Me.npDealSold.BackColor = System.Drawing.Color.Transparent
        Me.npDealSold.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage1.Transparency = 50
        Me.npDealSold.ContainerImage = ContainerImage1
        Me.npDealSold.ContextMenuButton = False
        Me.npDealSold.Controls.Add(Me.pnNewDeal2)
        Me.npDealSold.Controls.Add(Me.pnNewDeal1)
        Me.npDealSold.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.npDealSold.FooterImage = HeaderImage1
        Me.npDealSold.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npDealSold.FooterVisible = False
        Me.npDealSold.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.DriveDisk
        HeaderImage2.Image = My.Resources.drive_disk
        Me.npDealSold.HeaderImage = HeaderImage2
        Me.npDealSold.HeaderText = "Transfer Deal To Sold"
        Me.npDealSold.IsExpanded = True
        Me.npDealSold.Location = New System.Drawing.Point(0, 0)
        Me.npDealSold.Name = "npDealSold"
        Me.npDealSold.OriginalFooterVisible = False
        Me.npDealSold.OriginalHeight = 0
        Me.npDealSold.Resizable = False
        Me.npDealSold.Size = New System.Drawing.Size(508, 290)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Flat
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalRight
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.ForwardSlash
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.SizeNormal
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.BackwardSlash
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.SizeLarge
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npDealSold.Style = PanelStyle1
        Me.npDealSold.TabIndex = 2
        '
        'pnNewDeal2
        '
        Me.pnNewDeal2.Controls.Add(Me.ucCalcMethod)
        Me.pnNewDeal2.Controls.Add(Me.label15)
        Me.pnNewDeal2.Controls.Add(Me.Label4)
        Me.pnNewDeal2.Controls.Add(Me.txtAccountNumber)
        Me.pnNewDeal2.Controls.Add(Me.Label3)
        Me.pnNewDeal2.Controls.Add(Me.udFundingDate)
        Me.pnNewDeal2.Controls.Add(Me.udClosingdate)
        Me.pnNewDeal2.Controls.Add(Me.Label2)
        Me.pnNewDeal2.Controls.Add(Me.label1)
        Me.pnNewDeal2.Controls.Add(Me.uosLimitTo)
        Me.pnNewDeal2.Controls.Add(Me.cmdSaveSold)
        Me.pnNewDeal2.Controls.Add(Me.cmdCancel)
        Me.pnNewDeal2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnNewDeal2.Location = New System.Drawing.Point(0, 40)
        Me.pnNewDeal2.Name = "pnNewDeal2"
        Me.pnNewDeal2.Size = New System.Drawing.Size(508, 250)
        Me.pnNewDeal2.TabIndex = 1
        '
        'ucCalcMethod
        '
        Me.ucCalcMethod.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ucCalcMethod.Cursor = System.Windows.Forms.Cursors.Default
        Appearance1.BackColor = System.Drawing.Color.White
        Me.ucCalcMethod.DisplayLayout.Appearance = Appearance1
        Me.ucCalcMethod.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ucCalcMethod.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.ucCalcMethod.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.ucCalcMethod.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Me.ucCalcMethod.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ucCalcMethod.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ucCalcMethod.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.ucCalcMethod.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ucCalcMethod.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ucCalcMethod.DisplayLayout.Override.SelectedRowAppearance = Appearance5
        Me.ucCalcMethod.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ucCalcMethod.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ucCalcMethod.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ucCalcMethod.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ucCalcMethod.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ucCalcMethod.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ucCalcMethod.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ucCalcMethod.DisplayMember = ""
        Me.ucCalcMethod.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ucCalcMethod.Location = New System.Drawing.Point(305, 148)
        Me.ucCalcMethod.Name = "ucCalcMethod"
        Me.ucCalcMethod.Size = New System.Drawing.Size(191, 24)
        Me.ucCalcMethod.TabIndex = 128
        Me.ucCalcMethod.Text = "Rule of 78"
        Me.ucCalcMethod.ValueMember = ""
        '
        'label15
        '
        Me.label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label15.Location = New System.Drawing.Point(305, 122)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(126, 24)
        Me.label15.TabIndex = 129
        Me.label15.Text = "Calc Method"
        Me.label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(191, 23)
        Me.Label4.TabIndex = 127
        Me.Label4.Text = "Financing Options"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BackColor = System.Drawing.Color.White
        Me.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccountNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountNumber.ForeColor = System.Drawing.Color.Black
        Me.txtAccountNumber.Location = New System.Drawing.Point(12, 149)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(287, 23)
        Me.txtAccountNumber.TabIndex = 125
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 24)
        Me.Label3.TabIndex = 126
        Me.Label3.Text = "Account Number"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'udFundingDate
        '
        DateButton1.Caption = "Today"
        DateButton2.Caption = "Today"
        Me.udFundingDate.DateButtons.Add(DateButton1)
        Me.udFundingDate.DateButtons.Add(DateButton2)
        Me.udFundingDate.Location = New System.Drawing.Point(305, 93)
        Me.udFundingDate.Name = "udFundingDate"
        Me.udFundingDate.NonAutoSizeHeight = 21
        Me.udFundingDate.Size = New System.Drawing.Size(191, 21)
        Me.udFundingDate.TabIndex = 124
        '
        'udClosingdate
        '
        DateButton3.Caption = "Today"
        Me.udClosingdate.DateButtons.Add(DateButton3)
        Me.udClosingdate.Location = New System.Drawing.Point(305, 43)
        Me.udClosingdate.Name = "udClosingdate"
        Me.udClosingdate.NonAutoSizeHeight = 21
        Me.udClosingdate.Size = New System.Drawing.Size(191, 21)
        Me.udClosingdate.TabIndex = 123
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(305, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(191, 23)
        Me.Label2.TabIndex = 121
        Me.Label2.Text = "Funding Date"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label1
        '
        Me.label1.BackColor = System.Drawing.Color.Transparent
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(305, 17)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(191, 23)
        Me.label1.TabIndex = 119
        Me.label1.Text = "Sales / Closing Date"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'uosLimitTo
        '
        Me.uosLimitTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.SizeInPoints = 10.0!
        Me.uosLimitTo.Appearance = Appearance6
        Me.uosLimitTo.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.uosLimitTo.CheckedIndex = 0
        Me.uosLimitTo.ItemAppearance = Appearance7
        ValueListItem1.DataValue = "OutSide"
        ValueListItem1.DisplayText = "Out Side Financing / Cash Deal"
        ValueListItem2.DataValue = "InhouseDeferred"
        ValueListItem2.DisplayText = "Buy Here / Pay Here (Deferred Only)"
        ValueListItem3.DataValue = "InHouseALL"
        ValueListItem3.DisplayText = "Buy Here / Pay Here (Loan & Deferred)"
        Me.uosLimitTo.Items.Add(ValueListItem1)
        Me.uosLimitTo.Items.Add(ValueListItem2)
        Me.uosLimitTo.Items.Add(ValueListItem3)
        Me.uosLimitTo.ItemSpacingHorizontal = 5
        Me.uosLimitTo.ItemSpacingVertical = 5
        Me.uosLimitTo.Location = New System.Drawing.Point(12, 43)
        Me.uosLimitTo.Name = "uosLimitTo"
        Me.uosLimitTo.Size = New System.Drawing.Size(287, 71)
        Me.uosLimitTo.TabIndex = 42
        Me.uosLimitTo.Text = "Out Side Financing / Cash Deal"
        '
        'cmdSaveSold
        '
        Me.cmdSaveSold.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSaveSold.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSaveSold.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveSold.ForeColor = System.Drawing.Color.Blue
        Me.cmdSaveSold.Image = My.Resources.folder_lock
        Me.cmdSaveSold.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSaveSold.Location = New System.Drawing.Point(12, 183)
        Me.cmdSaveSold.Name = "cmdSaveSold"
        Me.cmdSaveSold.Size = New System.Drawing.Size(287, 56)
        Me.cmdSaveSold.TabIndex = 8
        Me.cmdSaveSold.Text = "Transfer to SOLD"
        Me.cmdSaveSold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSaveSold.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Log_Off
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.Location = New System.Drawing.Point(305, 183)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(191, 56)
        Me.cmdCancel.TabIndex = 7
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'pnNewDeal1
        '
        Me.pnNewDeal1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnNewDeal1.Location = New System.Drawing.Point(0, 0)
        Me.pnNewDeal1.Name = "pnNewDeal1"
        Me.pnNewDeal1.Size = New System.Drawing.Size(508, 40)
        Me.pnNewDeal1.TabIndex = 0
        '
        'frmDealSold
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(508, 290)
        Me.Controls.Add(Me.npDealSold)
        Me.Name = "frmDealSold"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transfer Deal To Sold"
        Me.npDealSold.ResumeLayout(False)
        Me.pnNewDeal2.ResumeLayout(False)
        Me.pnNewDeal2.PerformLayout()
        CType(Me.ucCalcMethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udFundingDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udClosingdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uosLimitTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npDealSold As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnNewDeal2 As System.Windows.Forms.Panel
    Friend WithEvents pnNewDeal1 As System.Windows.Forms.Panel
    Friend WithEvents cmdSaveSold As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents uosLimitTo As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents udFundingDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents udClosingdate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents ucCalcMethod As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents label15 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
