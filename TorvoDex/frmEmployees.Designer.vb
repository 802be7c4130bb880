<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployees
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents txtEmployeeID As System.Windows.Forms.TextBox
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents txtEmployeesFax As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtEmployeesPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtEmployeesCommission As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents cboTitle As Infragistics.Win.UltraWinGrid.UltraCombo

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance18 As Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        ContainerStyle1 = New PureComponents.NicePanel.ContainerStyle
        PanelHeaderStyle4 = New PureComponents.NicePanel.PanelHeaderStyle
        PanelHeaderStyle5 = New PureComponents.NicePanel.PanelHeaderStyle
        Appearance18 = New Infragistics.Win.Appearance
        Appearance19 = New Infragistics.Win.Appearance
        Appearance20 = New Infragistics.Win.Appearance
        Appearance21 = New Infragistics.Win.Appearance
        Appearance22 = New Infragistics.Win.Appearance
        Me.npAddEditEmployees = New PureComponents.NicePanel.NicePanel
        Me.pnEditEmployees3 = New System.Windows.Forms.Panel
        Me.pnEditEmployees5 = New System.Windows.Forms.Panel
        Me.ugEditEmployees = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnEditEmployees4 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboTitle = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtEmployeesFax = New System.Windows.Forms.MaskedTextBox
        Me.txtEmployeesPhone = New System.Windows.Forms.MaskedTextBox
        Me.cmdClear = New System.Windows.Forms.Button
        Me.txtEmployeeID = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtEmployeesPassword = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtEmployeesUserName = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtEmployeesSecLevel = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtEmployeesSalesLic = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtEmployeesNotes = New System.Windows.Forms.TextBox
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtEmployeesJrSr = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtEmployeesMI = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtEmployeesEmail = New System.Windows.Forms.TextBox
        Me.txtEmployeesPostal = New System.Windows.Forms.TextBox
        Me.txtEmployeesState = New System.Windows.Forms.TextBox
        Me.txtEmployeesCity = New System.Windows.Forms.TextBox
        Me.txtEmployeesAddr2 = New System.Windows.Forms.TextBox
        Me.txtEmployeesAddr1 = New System.Windows.Forms.TextBox
        Me.txtEmployeesLast = New System.Windows.Forms.TextBox
        Me.txtEmployeesFirst = New System.Windows.Forms.TextBox
        Me.pnEditEmployees2 = New System.Windows.Forms.Panel
        Me.pnEditEmployees1 = New System.Windows.Forms.Panel
        Me.txtEmployeesCommission = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.npAddEditEmployees.SuspendLayout()
        Me.pnEditEmployees3.SuspendLayout()
        Me.pnEditEmployees5.SuspendLayout()
        CType(Me.ugEditEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnEditEmployees4.SuspendLayout()
        CType(Me.cboTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmployeesCommission, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npAddEditEmployees
        '
        Me.npAddEditEmployees.BackColor = System.Drawing.Color.Transparent
        Me.npAddEditEmployees.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Automatic
        ContainerImage1.Transparency = 50
        Me.npAddEditEmployees.ContainerImage = ContainerImage1
        Me.npAddEditEmployees.ContextMenuButton = False
        Me.npAddEditEmployees.Controls.Add(Me.pnEditEmployees3)
        Me.npAddEditEmployees.Controls.Add(Me.pnEditEmployees2)
        Me.npAddEditEmployees.Controls.Add(Me.pnEditEmployees1)
        Me.npAddEditEmployees.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.npAddEditEmployees.FooterImage = HeaderImage1
        Me.npAddEditEmployees.FooterText = ""
        Me.npAddEditEmployees.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Previous
        HeaderImage2.Image = Nothing
        Me.npAddEditEmployees.HeaderImage = HeaderImage2
        Me.npAddEditEmployees.HeaderText = "Add Edit Employees"
        Me.npAddEditEmployees.IsExpanded = True
        Me.npAddEditEmployees.Location = New System.Drawing.Point(0, 0)
        Me.npAddEditEmployees.Name = "npAddEditEmployees"
        Me.npAddEditEmployees.OriginalFooterVisible = True
        Me.npAddEditEmployees.OriginalHeight = 0
        Me.npAddEditEmployees.Resizable = False
        Me.npAddEditEmployees.Size = New System.Drawing.Size(720, 589)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.RaisedOuter
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.NearLeft
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalBackward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.None
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.FadeVertical
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle4
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.FadeHorizontal
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle1.HeaderStyle = PanelHeaderStyle5
        Me.npAddEditEmployees.Style = PanelStyle1
        Me.npAddEditEmployees.TabIndex = 2
        '
        'pnEditEmployees3
        '
        Me.pnEditEmployees3.Controls.Add(Me.pnEditEmployees5)
        Me.pnEditEmployees3.Controls.Add(Me.pnEditEmployees4)
        Me.pnEditEmployees3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnEditEmployees3.Location = New System.Drawing.Point(0, 40)
        Me.pnEditEmployees3.Name = "pnEditEmployees3"
        Me.pnEditEmployees3.Size = New System.Drawing.Size(720, 525)
        Me.pnEditEmployees3.TabIndex = 2
        '
        'pnEditEmployees5
        '
        Me.pnEditEmployees5.Controls.Add(Me.ugEditEmployees)
        Me.pnEditEmployees5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnEditEmployees5.Location = New System.Drawing.Point(0, 0)
        Me.pnEditEmployees5.Name = "pnEditEmployees5"
        Me.pnEditEmployees5.Size = New System.Drawing.Size(720, 188)
        Me.pnEditEmployees5.TabIndex = 1
        '
        'ugEditEmployees
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Me.ugEditEmployees.DisplayLayout.Appearance = Appearance18
        Me.ugEditEmployees.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugEditEmployees.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.ugEditEmployees.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance19.BackColor = System.Drawing.Color.Transparent
        Me.ugEditEmployees.DisplayLayout.Override.CardAreaAppearance = Appearance19
        Me.ugEditEmployees.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugEditEmployees.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 10.0!
        Appearance20.ForeColor = System.Drawing.Color.White
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugEditEmployees.DisplayLayout.Override.HeaderAppearance = Appearance20
        Me.ugEditEmployees.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance21.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugEditEmployees.DisplayLayout.Override.RowSelectorAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance22.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugEditEmployees.DisplayLayout.Override.SelectedRowAppearance = Appearance22
        Me.ugEditEmployees.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugEditEmployees.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugEditEmployees.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ugEditEmployees.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ugEditEmployees.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugEditEmployees.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugEditEmployees.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugEditEmployees.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugEditEmployees.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugEditEmployees.Location = New System.Drawing.Point(0, 0)
        Me.ugEditEmployees.Name = "ugEditEmployees"
        Me.ugEditEmployees.Size = New System.Drawing.Size(720, 188)
        Me.ugEditEmployees.TabIndex = 3
        '
        'pnEditEmployees4
        '
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesCommission)
        Me.pnEditEmployees4.Controls.Add(Me.Label2)
        Me.pnEditEmployees4.Controls.Add(Me.cboTitle)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesFax)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesPhone)
        Me.pnEditEmployees4.Controls.Add(Me.cmdClear)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeeID)
        Me.pnEditEmployees4.Controls.Add(Me.Label12)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesPassword)
        Me.pnEditEmployees4.Controls.Add(Me.Label11)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesUserName)
        Me.pnEditEmployees4.Controls.Add(Me.Label10)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesSecLevel)
        Me.pnEditEmployees4.Controls.Add(Me.Label9)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesSalesLic)
        Me.pnEditEmployees4.Controls.Add(Me.Label1)
        Me.pnEditEmployees4.Controls.Add(Me.Label7)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesNotes)
        Me.pnEditEmployees4.Controls.Add(Me.cmdPrint)
        Me.pnEditEmployees4.Controls.Add(Me.Label3)
        Me.pnEditEmployees4.Controls.Add(Me.cmdDelete)
        Me.pnEditEmployees4.Controls.Add(Me.cmdOK)
        Me.pnEditEmployees4.Controls.Add(Me.cmdCancel)
        Me.pnEditEmployees4.Controls.Add(Me.Label25)
        Me.pnEditEmployees4.Controls.Add(Me.Label26)
        Me.pnEditEmployees4.Controls.Add(Me.Label44)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesJrSr)
        Me.pnEditEmployees4.Controls.Add(Me.Label18)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesMI)
        Me.pnEditEmployees4.Controls.Add(Me.Label6)
        Me.pnEditEmployees4.Controls.Add(Me.Label23)
        Me.pnEditEmployees4.Controls.Add(Me.Label29)
        Me.pnEditEmployees4.Controls.Add(Me.Label38)
        Me.pnEditEmployees4.Controls.Add(Me.Label39)
        Me.pnEditEmployees4.Controls.Add(Me.Label40)
        Me.pnEditEmployees4.Controls.Add(Me.Label42)
        Me.pnEditEmployees4.Controls.Add(Me.Label43)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesEmail)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesPostal)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesState)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesCity)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesAddr2)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesAddr1)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesLast)
        Me.pnEditEmployees4.Controls.Add(Me.txtEmployeesFirst)
        Me.pnEditEmployees4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnEditEmployees4.Location = New System.Drawing.Point(0, 188)
        Me.pnEditEmployees4.Name = "pnEditEmployees4"
        Me.pnEditEmployees4.Size = New System.Drawing.Size(720, 337)
        Me.pnEditEmployees4.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(280, 241)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 16)
        Me.Label2.TabIndex = 196
        Me.Label2.Text = "Title"
        '
        'cboTitle
        '
        Me.cboTitle.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboTitle.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTitle.DisplayMember = ""
        Me.cboTitle.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTitle.Location = New System.Drawing.Point(278, 258)
        Me.cboTitle.Name = "cboTitle"
        Me.cboTitle.Size = New System.Drawing.Size(135, 22)
        Me.cboTitle.TabIndex = 14
        Me.cboTitle.ValueMember = ""
        '
        'txtEmployeesFax
        '
        Me.txtEmployeesFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesFax.Location = New System.Drawing.Point(146, 208)
        Me.txtEmployeesFax.Mask = "(999) 000-0000"
        Me.txtEmployeesFax.Name = "txtEmployeesFax"
        Me.txtEmployeesFax.Size = New System.Drawing.Size(132, 23)
        Me.txtEmployeesFax.TabIndex = 10
        '
        'txtEmployeesPhone
        '
        Me.txtEmployeesPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesPhone.Location = New System.Drawing.Point(8, 208)
        Me.txtEmployeesPhone.Mask = "(999) 000-0000"
        Me.txtEmployeesPhone.Name = "txtEmployeesPhone"
        Me.txtEmployeesPhone.Size = New System.Drawing.Size(132, 23)
        Me.txtEmployeesPhone.TabIndex = 9
        '
        'cmdClear
        '
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdClear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.Blue
        Me.cmdClear.Image = My.Resources.Resources.My_Documents
        Me.cmdClear.Location = New System.Drawing.Point(582, 117)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(128, 52)
        Me.cmdClear.TabIndex = 20
        Me.cmdClear.Text = "Clear Employee"
        Me.cmdClear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'txtEmployeeID
        '
        Me.txtEmployeeID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeeID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeeID.Location = New System.Drawing.Point(11, 432)
        Me.txtEmployeeID.Name = "txtEmployeeID"
        Me.txtEmployeeID.Size = New System.Drawing.Size(128, 23)
        Me.txtEmployeeID.TabIndex = 194
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(280, 289)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 16)
        Me.Label12.TabIndex = 193
        Me.Label12.Text = "Password"
        '
        'txtEmployeesPassword
        '
        Me.txtEmployeesPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesPassword.Location = New System.Drawing.Point(280, 305)
        Me.txtEmployeesPassword.Name = "txtEmployeesPassword"
        Me.txtEmployeesPassword.Size = New System.Drawing.Size(136, 23)
        Me.txtEmployeesPassword.TabIndex = 17
        Me.txtEmployeesPassword.UseSystemPasswordChar = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(144, 289)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 16)
        Me.Label11.TabIndex = 191
        Me.Label11.Text = "User Name"
        '
        'txtEmployeesUserName
        '
        Me.txtEmployeesUserName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesUserName.Location = New System.Drawing.Point(144, 305)
        Me.txtEmployeesUserName.Name = "txtEmployeesUserName"
        Me.txtEmployeesUserName.Size = New System.Drawing.Size(128, 23)
        Me.txtEmployeesUserName.TabIndex = 16
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(8, 289)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 189
        Me.Label10.Text = "Security Level"
        '
        'txtEmployeesSecLevel
        '
        Me.txtEmployeesSecLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesSecLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesSecLevel.Location = New System.Drawing.Point(8, 305)
        Me.txtEmployeesSecLevel.Name = "txtEmployeesSecLevel"
        Me.txtEmployeesSecLevel.Size = New System.Drawing.Size(128, 23)
        Me.txtEmployeesSecLevel.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(144, 241)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 16)
        Me.Label9.TabIndex = 187
        Me.Label9.Text = "Sales License"
        '
        'txtEmployeesSalesLic
        '
        Me.txtEmployeesSalesLic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesSalesLic.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesSalesLic.Location = New System.Drawing.Point(144, 257)
        Me.txtEmployeesSalesLic.Name = "txtEmployeesSalesLic"
        Me.txtEmployeesSalesLic.Size = New System.Drawing.Size(128, 23)
        Me.txtEmployeesSalesLic.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(8, 241)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 185
        Me.Label1.Text = "Commission %"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(424, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 16)
        Me.Label7.TabIndex = 181
        Me.Label7.Text = "Notes"
        '
        'txtEmployeesNotes
        '
        Me.txtEmployeesNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesNotes.Location = New System.Drawing.Point(424, 24)
        Me.txtEmployeesNotes.Multiline = True
        Me.txtEmployeesNotes.Name = "txtEmployeesNotes"
        Me.txtEmployeesNotes.Size = New System.Drawing.Size(152, 304)
        Me.txtEmployeesNotes.TabIndex = 18
        '
        'cmdPrint
        '
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.Color.Blue
        Me.cmdPrint.Image = My.Resources.Resources.Printer
        Me.cmdPrint.Location = New System.Drawing.Point(582, 225)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(128, 56)
        Me.cmdPrint.TabIndex = 22
        Me.cmdPrint.Text = "Print Employee"
        Me.cmdPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 174
        Me.Label3.Text = "Address Cont. "
        '
        'cmdDelete
        '
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Blue
        Me.cmdDelete.Image = My.Resources.Resources.Recycle_Bin_Full4
        Me.cmdDelete.Location = New System.Drawing.Point(582, 169)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(128, 56)
        Me.cmdDelete.TabIndex = 21
        Me.cmdDelete.Text = "Delete Employee"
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
        Me.cmdOK.Location = New System.Drawing.Point(582, 11)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(128, 106)
        Me.cmdOK.TabIndex = 19
        Me.cmdOK.Text = "Add / Update Employee Information"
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
        Me.cmdCancel.Location = New System.Drawing.Point(582, 281)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(128, 48)
        Me.cmdCancel.TabIndex = 23
        Me.cmdCancel.Text = "Close Employee"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(144, 192)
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
        Me.Label26.Location = New System.Drawing.Point(8, 192)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 16)
        Me.Label26.TabIndex = 166
        Me.Label26.Text = "Phone Number"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(376, 8)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 16)
        Me.Label44.TabIndex = 163
        Me.Label44.Text = "Jr/Sr"
        '
        'txtEmployeesJrSr
        '
        Me.txtEmployeesJrSr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesJrSr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesJrSr.Location = New System.Drawing.Point(376, 24)
        Me.txtEmployeesJrSr.Name = "txtEmployeesJrSr"
        Me.txtEmployeesJrSr.Size = New System.Drawing.Size(40, 23)
        Me.txtEmployeesJrSr.TabIndex = 3
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(168, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 16)
        Me.Label18.TabIndex = 161
        Me.Label18.Text = "MI"
        '
        'txtEmployeesMI
        '
        Me.txtEmployeesMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesMI.Location = New System.Drawing.Point(168, 24)
        Me.txtEmployeesMI.Name = "txtEmployeesMI"
        Me.txtEmployeesMI.Size = New System.Drawing.Size(40, 23)
        Me.txtEmployeesMI.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(8, 56)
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
        Me.Label23.Location = New System.Drawing.Point(280, 192)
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
        Me.Label29.Location = New System.Drawing.Point(328, 144)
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
        Me.Label38.Location = New System.Drawing.Point(264, 144)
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
        Me.Label39.Location = New System.Drawing.Point(8, 144)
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
        Me.Label40.Location = New System.Drawing.Point(8, 56)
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
        Me.Label42.Location = New System.Drawing.Point(216, 8)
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
        Me.Label43.Location = New System.Drawing.Point(8, 8)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(96, 16)
        Me.Label43.TabIndex = 152
        Me.Label43.Text = "First Name"
        '
        'txtEmployeesEmail
        '
        Me.txtEmployeesEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesEmail.Location = New System.Drawing.Point(280, 208)
        Me.txtEmployeesEmail.Name = "txtEmployeesEmail"
        Me.txtEmployeesEmail.Size = New System.Drawing.Size(136, 23)
        Me.txtEmployeesEmail.TabIndex = 11
        '
        'txtEmployeesPostal
        '
        Me.txtEmployeesPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesPostal.Location = New System.Drawing.Point(328, 160)
        Me.txtEmployeesPostal.Name = "txtEmployeesPostal"
        Me.txtEmployeesPostal.Size = New System.Drawing.Size(88, 23)
        Me.txtEmployeesPostal.TabIndex = 8
        '
        'txtEmployeesState
        '
        Me.txtEmployeesState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesState.Location = New System.Drawing.Point(264, 160)
        Me.txtEmployeesState.Name = "txtEmployeesState"
        Me.txtEmployeesState.Size = New System.Drawing.Size(56, 23)
        Me.txtEmployeesState.TabIndex = 7
        '
        'txtEmployeesCity
        '
        Me.txtEmployeesCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesCity.Location = New System.Drawing.Point(8, 160)
        Me.txtEmployeesCity.Name = "txtEmployeesCity"
        Me.txtEmployeesCity.Size = New System.Drawing.Size(248, 23)
        Me.txtEmployeesCity.TabIndex = 6
        '
        'txtEmployeesAddr2
        '
        Me.txtEmployeesAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesAddr2.Location = New System.Drawing.Point(8, 120)
        Me.txtEmployeesAddr2.Name = "txtEmployeesAddr2"
        Me.txtEmployeesAddr2.Size = New System.Drawing.Size(408, 23)
        Me.txtEmployeesAddr2.TabIndex = 5
        '
        'txtEmployeesAddr1
        '
        Me.txtEmployeesAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesAddr1.Location = New System.Drawing.Point(8, 72)
        Me.txtEmployeesAddr1.Name = "txtEmployeesAddr1"
        Me.txtEmployeesAddr1.Size = New System.Drawing.Size(408, 23)
        Me.txtEmployeesAddr1.TabIndex = 4
        '
        'txtEmployeesLast
        '
        Me.txtEmployeesLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesLast.Location = New System.Drawing.Point(216, 24)
        Me.txtEmployeesLast.Name = "txtEmployeesLast"
        Me.txtEmployeesLast.Size = New System.Drawing.Size(152, 23)
        Me.txtEmployeesLast.TabIndex = 2
        '
        'txtEmployeesFirst
        '
        Me.txtEmployeesFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeesFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesFirst.Location = New System.Drawing.Point(8, 24)
        Me.txtEmployeesFirst.Name = "txtEmployeesFirst"
        Me.txtEmployeesFirst.Size = New System.Drawing.Size(152, 23)
        Me.txtEmployeesFirst.TabIndex = 0
        '
        'pnEditEmployees2
        '
        Me.pnEditEmployees2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnEditEmployees2.Location = New System.Drawing.Point(0, 565)
        Me.pnEditEmployees2.Name = "pnEditEmployees2"
        Me.pnEditEmployees2.Size = New System.Drawing.Size(720, 24)
        Me.pnEditEmployees2.TabIndex = 1
        '
        'pnEditEmployees1
        '
        Me.pnEditEmployees1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnEditEmployees1.Location = New System.Drawing.Point(0, 0)
        Me.pnEditEmployees1.Name = "pnEditEmployees1"
        Me.pnEditEmployees1.Size = New System.Drawing.Size(720, 40)
        Me.pnEditEmployees1.TabIndex = 0
        '
        'txtEmployeesCommission
        '
        Me.txtEmployeesCommission.FlatMode = True
        Me.txtEmployeesCommission.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeesCommission.Location = New System.Drawing.Point(8, 257)
        Me.txtEmployeesCommission.Name = "txtEmployeesCommission"
        Me.txtEmployeesCommission.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtEmployeesCommission.Size = New System.Drawing.Size(128, 22)
        Me.txtEmployeesCommission.TabIndex = 12
        '
        'frmEmployees
        '
        Me.ClientSize = New System.Drawing.Size(720, 589)
        Me.ControlBox = False
        Me.Controls.Add(Me.npAddEditEmployees)
        Me.Name = "frmEmployees"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add / Edit Employees"
        Me.npAddEditEmployees.ResumeLayout(False)
        Me.pnEditEmployees3.ResumeLayout(False)
        Me.pnEditEmployees5.ResumeLayout(False)
        CType(Me.ugEditEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnEditEmployees4.ResumeLayout(False)
        Me.pnEditEmployees4.PerformLayout()
        CType(Me.cboTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmployeesCommission, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npAddEditEmployees As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnEditEmployees3 As System.Windows.Forms.Panel
    Friend WithEvents pnEditEmployees5 As System.Windows.Forms.Panel
    Friend WithEvents ugEditEmployees As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents pnEditEmployees4 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtEmployeesPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtEmployeesUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtEmployeesSecLevel As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtEmployeesSalesLic As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtEmployeesNotes As System.Windows.Forms.TextBox
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtEmployeesJrSr As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtEmployeesMI As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtEmployeesEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtEmployeesPostal As System.Windows.Forms.TextBox
    Friend WithEvents txtEmployeesState As System.Windows.Forms.TextBox
    Friend WithEvents txtEmployeesCity As System.Windows.Forms.TextBox
    Friend WithEvents txtEmployeesAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents txtEmployeesAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtEmployeesLast As System.Windows.Forms.TextBox
    Friend WithEvents txtEmployeesFirst As System.Windows.Forms.TextBox
    Friend WithEvents pnEditEmployees2 As System.Windows.Forms.Panel
    Friend WithEvents pnEditEmployees1 As System.Windows.Forms.Panel
End Class
