<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWarrantPlans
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
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.npWarrantyPlans = New PureComponents.NicePanel.NicePanel
        Me.pnWarrantyPlans2 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.cmdClear = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.chkWarrantyService1 = New System.Windows.Forms.CheckBox
        Me.txtWarrantyDuration1 = New System.Windows.Forms.TextBox
        Me.txtWarrantySysCovered1 = New System.Windows.Forms.TextBox
        Me.osWarrantyOptions1 = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.osWarrantyBuyerGuide1 = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ugWarrantyPlans = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnWarrantyPlans1 = New System.Windows.Forms.Panel
        Me.txtWarrantyLabor1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtWarrantyParts1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.npWarrantyPlans.SuspendLayout()
        Me.pnWarrantyPlans2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.osWarrantyOptions1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.osWarrantyBuyerGuide1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ugWarrantyPlans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWarrantyLabor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWarrantyParts1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npWarrantyPlans
        '
        Me.npWarrantyPlans.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.npWarrantyPlans.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.npWarrantyPlans.ContainerImage = ContainerImage1
        Me.npWarrantyPlans.ContextMenuButton = False
        Me.npWarrantyPlans.Controls.Add(Me.pnWarrantyPlans2)
        Me.npWarrantyPlans.Controls.Add(Me.pnWarrantyPlans1)
        Me.npWarrantyPlans.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        HeaderImage1.Image = Nothing
        Me.npWarrantyPlans.FooterImage = HeaderImage1
        Me.npWarrantyPlans.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npWarrantyPlans.FooterVisible = False
        Me.npWarrantyPlans.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.NewPast
        HeaderImage2.Image = Nothing
        Me.npWarrantyPlans.HeaderImage = HeaderImage2
        Me.npWarrantyPlans.HeaderText = "Warrany Plan Editor"
        Me.npWarrantyPlans.IsExpanded = True
        Me.npWarrantyPlans.Location = New System.Drawing.Point(0, 0)
        Me.npWarrantyPlans.Name = "npWarrantyPlans"
        Me.npWarrantyPlans.OriginalFooterVisible = False
        Me.npWarrantyPlans.OriginalHeight = 0
        Me.npWarrantyPlans.Resizable = False
        Me.npWarrantyPlans.Size = New System.Drawing.Size(657, 565)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Raised
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.ForwardDiagonal
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.BackwardDiagonal
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(84, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.ForwardBiasVertical
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npWarrantyPlans.Style = PanelStyle1
        Me.npWarrantyPlans.TabIndex = 6
        '
        'pnWarrantyPlans2
        '
        Me.pnWarrantyPlans2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnWarrantyPlans2.Controls.Add(Me.Panel2)
        Me.pnWarrantyPlans2.Controls.Add(Me.Panel1)
        Me.pnWarrantyPlans2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnWarrantyPlans2.Location = New System.Drawing.Point(0, 47)
        Me.pnWarrantyPlans2.Name = "pnWarrantyPlans2"
        Me.pnWarrantyPlans2.Padding = New System.Windows.Forms.Padding(5)
        Me.pnWarrantyPlans2.Size = New System.Drawing.Size(657, 518)
        Me.pnWarrantyPlans2.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtWarrantyParts1)
        Me.Panel2.Controls.Add(Me.txtWarrantyLabor1)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label66)
        Me.Panel2.Controls.Add(Me.Label65)
        Me.Panel2.Controls.Add(Me.Label64)
        Me.Panel2.Controls.Add(Me.chkWarrantyService1)
        Me.Panel2.Controls.Add(Me.txtWarrantyDuration1)
        Me.Panel2.Controls.Add(Me.txtWarrantySysCovered1)
        Me.Panel2.Controls.Add(Me.osWarrantyOptions1)
        Me.Panel2.Controls.Add(Me.osWarrantyBuyerGuide1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(5, 173)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(647, 340)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.cmdClear)
        Me.Panel3.Controls.Add(Me.cmdPrint)
        Me.Panel3.Controls.Add(Me.cmdDelete)
        Me.Panel3.Controls.Add(Me.cmdCancel)
        Me.Panel3.Controls.Add(Me.cmdSave)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(477, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(170, 340)
        Me.Panel3.TabIndex = 47
        '
        'cmdClear
        '
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdClear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.Blue
        Me.cmdClear.Image = My.Resources.Resources.My_Documents
        Me.cmdClear.Location = New System.Drawing.Point(3, 68)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(160, 52)
        Me.cmdClear.TabIndex = 18
        Me.cmdClear.Text = "Clear Warranty"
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
        Me.cmdPrint.Location = New System.Drawing.Point(3, 188)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(160, 56)
        Me.cmdPrint.TabIndex = 20
        Me.cmdPrint.Text = "Print Warranty"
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
        Me.cmdDelete.Location = New System.Drawing.Point(3, 126)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(160, 56)
        Me.cmdDelete.TabIndex = 19
        Me.cmdDelete.Text = "Delete Warranty"
        Me.cmdDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(3, 278)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(160, 56)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "Close Warranty"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdSave
        '
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Blue
        Me.cmdSave.Image = My.Resources.Resources.drive_disk
        Me.cmdSave.Location = New System.Drawing.Point(3, 6)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(160, 56)
        Me.cmdSave.TabIndex = 0
        Me.cmdSave.Text = "Add / Update Warranty"
        Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(245, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(226, 16)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Warranty Options"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 16)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Buyers Guide Options"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 221)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(464, 16)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Duration"
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(7, 105)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(464, 16)
        Me.Label66.TabIndex = 43
        Me.Label66.Text = "Systems Covered"
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.White
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(334, 63)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(56, 16)
        Me.Label65.TabIndex = 42
        Me.Label65.Text = "Parts %"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(334, 35)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(56, 16)
        Me.Label64.TabIndex = 41
        Me.Label64.Text = "Labor %"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkWarrantyService1
        '
        Me.chkWarrantyService1.BackColor = System.Drawing.Color.White
        Me.chkWarrantyService1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWarrantyService1.Location = New System.Drawing.Point(18, 71)
        Me.chkWarrantyService1.Name = "chkWarrantyService1"
        Me.chkWarrantyService1.Size = New System.Drawing.Size(208, 26)
        Me.chkWarrantyService1.TabIndex = 35
        Me.chkWarrantyService1.Text = "There is a Service Contract"
        Me.chkWarrantyService1.UseVisualStyleBackColor = False
        '
        'txtWarrantyDuration1
        '
        Me.txtWarrantyDuration1.BackColor = System.Drawing.Color.White
        Me.txtWarrantyDuration1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyDuration1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyDuration1.Location = New System.Drawing.Point(7, 240)
        Me.txtWarrantyDuration1.Multiline = True
        Me.txtWarrantyDuration1.Name = "txtWarrantyDuration1"
        Me.txtWarrantyDuration1.Size = New System.Drawing.Size(464, 94)
        Me.txtWarrantyDuration1.TabIndex = 40
        '
        'txtWarrantySysCovered1
        '
        Me.txtWarrantySysCovered1.BackColor = System.Drawing.Color.White
        Me.txtWarrantySysCovered1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantySysCovered1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantySysCovered1.Location = New System.Drawing.Point(7, 124)
        Me.txtWarrantySysCovered1.Multiline = True
        Me.txtWarrantySysCovered1.Name = "txtWarrantySysCovered1"
        Me.txtWarrantySysCovered1.Size = New System.Drawing.Size(464, 94)
        Me.txtWarrantySysCovered1.TabIndex = 39
        '
        'osWarrantyOptions1
        '
        Appearance1.FontData.SizeInPoints = 18.0!
        Me.osWarrantyOptions1.Appearance = Appearance1
        Me.osWarrantyOptions1.BackColor = System.Drawing.Color.White
        Me.osWarrantyOptions1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.osWarrantyOptions1.CheckedIndex = 0
        Appearance2.FontData.SizeInPoints = 10.0!
        Me.osWarrantyOptions1.ItemAppearance = Appearance2
        Me.osWarrantyOptions1.ItemOrigin = New System.Drawing.Point(10, 10)
        ValueListItem1.DataValue = "Full"
        ValueListItem1.DisplayText = "FULL"
        ValueListItem2.DataValue = "Limited"
        ValueListItem2.DisplayText = "Limited"
        Me.osWarrantyOptions1.Items.Add(ValueListItem1)
        Me.osWarrantyOptions1.Items.Add(ValueListItem2)
        Me.osWarrantyOptions1.ItemSpacingHorizontal = 2
        Me.osWarrantyOptions1.ItemSpacingVertical = 8
        Me.osWarrantyOptions1.Location = New System.Drawing.Point(247, 22)
        Me.osWarrantyOptions1.Name = "osWarrantyOptions1"
        Me.osWarrantyOptions1.Size = New System.Drawing.Size(224, 80)
        Me.osWarrantyOptions1.TabIndex = 36
        Me.osWarrantyOptions1.Text = "FULL"
        '
        'osWarrantyBuyerGuide1
        '
        Appearance3.FontData.SizeInPoints = 18.0!
        Me.osWarrantyBuyerGuide1.Appearance = Appearance3
        Me.osWarrantyBuyerGuide1.BackColor = System.Drawing.Color.White
        Me.osWarrantyBuyerGuide1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.osWarrantyBuyerGuide1.CheckedIndex = 0
        Appearance4.FontData.SizeInPoints = 10.0!
        Me.osWarrantyBuyerGuide1.ItemAppearance = Appearance4
        Me.osWarrantyBuyerGuide1.ItemOrigin = New System.Drawing.Point(10, 10)
        ValueListItem3.DataValue = "ASIS"
        ValueListItem3.DisplayText = "AS-IS No Warranty"
        ValueListItem4.DataValue = "Retail Cash"
        ValueListItem4.DisplayText = "Warranty"
        Me.osWarrantyBuyerGuide1.Items.Add(ValueListItem3)
        Me.osWarrantyBuyerGuide1.Items.Add(ValueListItem4)
        Me.osWarrantyBuyerGuide1.ItemSpacingHorizontal = 2
        Me.osWarrantyBuyerGuide1.ItemSpacingVertical = 2
        Me.osWarrantyBuyerGuide1.Location = New System.Drawing.Point(7, 22)
        Me.osWarrantyBuyerGuide1.Name = "osWarrantyBuyerGuide1"
        Me.osWarrantyBuyerGuide1.Size = New System.Drawing.Size(232, 80)
        Me.osWarrantyBuyerGuide1.TabIndex = 34
        Me.osWarrantyBuyerGuide1.Tag = "Buyers Guid Options"
        Me.osWarrantyBuyerGuide1.Text = "AS-IS No Warranty"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ugWarrantyPlans)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(647, 168)
        Me.Panel1.TabIndex = 0
        '
        'ugWarrantyPlans
        '
        Me.ugWarrantyPlans.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance5.BackColor = System.Drawing.Color.White
        Me.ugWarrantyPlans.DisplayLayout.Appearance = Appearance5
        UltraGridBand1.AddButtonCaption = "DummyBand 1"
        Me.ugWarrantyPlans.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ugWarrantyPlans.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugWarrantyPlans.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugWarrantyPlans.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Me.ugWarrantyPlans.DisplayLayout.Override.CardAreaAppearance = Appearance6
        Me.ugWarrantyPlans.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugWarrantyPlans.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 10.0!
        Appearance7.ForeColor = System.Drawing.Color.White
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugWarrantyPlans.DisplayLayout.Override.HeaderAppearance = Appearance7
        Me.ugWarrantyPlans.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugWarrantyPlans.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugWarrantyPlans.DisplayLayout.Override.SelectedRowAppearance = Appearance9
        Me.ugWarrantyPlans.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugWarrantyPlans.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugWarrantyPlans.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.ugWarrantyPlans.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ugWarrantyPlans.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugWarrantyPlans.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugWarrantyPlans.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugWarrantyPlans.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugWarrantyPlans.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugWarrantyPlans.Location = New System.Drawing.Point(0, 0)
        Me.ugWarrantyPlans.Name = "ugWarrantyPlans"
        Me.ugWarrantyPlans.Size = New System.Drawing.Size(647, 168)
        Me.ugWarrantyPlans.TabIndex = 0
        '
        'pnWarrantyPlans1
        '
        Me.pnWarrantyPlans1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnWarrantyPlans1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnWarrantyPlans1.Location = New System.Drawing.Point(0, 0)
        Me.pnWarrantyPlans1.Name = "pnWarrantyPlans1"
        Me.pnWarrantyPlans1.Size = New System.Drawing.Size(657, 47)
        Me.pnWarrantyPlans1.TabIndex = 1
        '
        'txtWarrantyLabor1
        '
        Me.txtWarrantyLabor1.Location = New System.Drawing.Point(398, 33)
        Me.txtWarrantyLabor1.MaxValue = 100
        Me.txtWarrantyLabor1.MinValue = 0
        Me.txtWarrantyLabor1.Name = "txtWarrantyLabor1"
        Me.txtWarrantyLabor1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtWarrantyLabor1.Size = New System.Drawing.Size(64, 21)
        Me.txtWarrantyLabor1.TabIndex = 48
        '
        'txtWarrantyParts1
        '
        Me.txtWarrantyParts1.Location = New System.Drawing.Point(398, 60)
        Me.txtWarrantyParts1.MaxValue = 100
        Me.txtWarrantyParts1.MinValue = 0
        Me.txtWarrantyParts1.Name = "txtWarrantyParts1"
        Me.txtWarrantyParts1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtWarrantyParts1.Size = New System.Drawing.Size(64, 21)
        Me.txtWarrantyParts1.TabIndex = 49
        '
        'frmWarrantPlans
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 565)
        Me.ControlBox = False
        Me.Controls.Add(Me.npWarrantyPlans)
        Me.Name = "frmWarrantPlans"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Warranty Plan Editor"
        Me.npWarrantyPlans.ResumeLayout(False)
        Me.pnWarrantyPlans2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.osWarrantyOptions1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.osWarrantyBuyerGuide1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.ugWarrantyPlans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWarrantyLabor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWarrantyParts1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npWarrantyPlans As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnWarrantyPlans2 As System.Windows.Forms.Panel
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents pnWarrantyPlans1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents chkWarrantyService1 As System.Windows.Forms.CheckBox
    Friend WithEvents txtWarrantyDuration1 As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantySysCovered1 As System.Windows.Forms.TextBox
    Friend WithEvents osWarrantyOptions1 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents osWarrantyBuyerGuide1 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents ugWarrantyPlans As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents txtWarrantyParts1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtWarrantyLabor1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
End Class
