<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSDealAccessories
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents npDealAccessories As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents lvAccessories As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cmdUndo As System.Windows.Forms.Button
    Friend WithEvents cboItemTaxable As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents txtItemRetail As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtItemCost As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents cboDescription As Infragistics.Win.UltraWinGrid.UltraCombo
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim npContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim npContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim npHeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim npHeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim npPanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim npPanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim npPanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSDealAccessories))
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.npDealAccessories = New PureComponents.NicePanel.NicePanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cboItemTaxable = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboDescription = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmdUndo = New System.Windows.Forms.Button
        Me.lvAccessories = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtItemCost = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtItemRetail = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.npDealAccessories.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.cboItemTaxable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvAccessories, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemRetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npDealAccessories
        '
        Me.npDealAccessories.BackColor = System.Drawing.Color.Transparent
        Me.npDealAccessories.CollapseButton = False
        npContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        npContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        npContainerImage1.Image = Nothing
        npContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        npContainerImage1.Transparency = 50
        Me.npDealAccessories.ContainerImage = npContainerImage1
        Me.npDealAccessories.ContextMenuButton = False
        Me.npDealAccessories.Controls.Add(Me.Panel2)
        Me.npDealAccessories.Controls.Add(Me.Panel1)
        Me.npDealAccessories.Dock = System.Windows.Forms.DockStyle.Fill
        npHeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        npHeaderImage1.Image = Nothing
        Me.npDealAccessories.FooterImage = npHeaderImage1
        Me.npDealAccessories.FooterText = ""
        Me.npDealAccessories.ForeColor = System.Drawing.Color.Black
        npHeaderImage2.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        npHeaderImage2.Image = CType(Resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.npDealAccessories.HeaderImage = npHeaderImage2
        Me.npDealAccessories.HeaderText = "Vehicle Accessories"
        Me.npDealAccessories.IsExpanded = True
        Me.npDealAccessories.Location = New System.Drawing.Point(0, 0)
        Me.npDealAccessories.Name = "npDealAccessories"
        Me.npDealAccessories.OriginalFooterVisible = True
        Me.npDealAccessories.OriginalHeight = 0
        Me.npDealAccessories.Resizable = False
        Me.npDealAccessories.Size = New System.Drawing.Size(670, 360)
        npContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        npContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        npContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        npContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        npContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        npContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        npContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        npContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        npContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        npContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        npContainerStyle1.ForeColor = System.Drawing.Color.Black
        npContainerStyle1.Shape = CType(0, PureComponents.NicePanel.Shape)
        npPanelStyle1.ContainerStyle = npContainerStyle1
        npPanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        npPanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        npPanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        npPanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        npPanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        npPanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        npPanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        npPanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        npPanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        npPanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        npPanelStyle1.FooterStyle = npPanelHeaderStyle1
        npPanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        npPanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        npPanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        npPanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        npPanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        npPanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        npPanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        npPanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        npPanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        npPanelHeaderStyle2.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        npPanelStyle1.HeaderStyle = npPanelHeaderStyle2
        Me.npDealAccessories.Style = npPanelStyle1
        Me.npDealAccessories.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtItemRetail)
        Me.Panel2.Controls.Add(Me.txtItemCost)
        Me.Panel2.Controls.Add(Me.cboItemTaxable)
        Me.Panel2.Controls.Add(Me.cboDescription)
        Me.Panel2.Controls.Add(Me.cmdUndo)
        Me.Panel2.Controls.Add(Me.lvAccessories)
        Me.Panel2.Controls.Add(Me.cmdDelete)
        Me.Panel2.Controls.Add(Me.cmdEdit)
        Me.Panel2.Controls.Add(Me.cmdOK)
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(670, 328)
        Me.Panel2.TabIndex = 1
        '
        'cboItemTaxable
        '
        Me.cboItemTaxable.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance6.BackColor = System.Drawing.Color.White
        Me.cboItemTaxable.DisplayLayout.Appearance = Appearance6
        Me.cboItemTaxable.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboItemTaxable.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cboItemTaxable.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Me.cboItemTaxable.DisplayLayout.Override.CardAreaAppearance = Appearance14
        Me.cboItemTaxable.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboItemTaxable.DisplayLayout.Override.ColumnAutoSizeMode = CType(4, Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode)
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 10.0!
        Appearance15.ForeColor = System.Drawing.Color.White
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboItemTaxable.DisplayLayout.Override.HeaderAppearance = Appearance15
        Me.cboItemTaxable.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance16.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboItemTaxable.DisplayLayout.Override.RowSelectorAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance17.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboItemTaxable.DisplayLayout.Override.SelectedRowAppearance = Appearance17
        Me.cboItemTaxable.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboItemTaxable.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboItemTaxable.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboItemTaxable.DisplayLayout.ScrollBounds = CType(0, Infragistics.Win.UltraWinGrid.ScrollBounds)
        Me.cboItemTaxable.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboItemTaxable.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboItemTaxable.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboItemTaxable.DisplayMember = ""
        Me.cboItemTaxable.DisplayStyle = CType(3, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.cboItemTaxable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboItemTaxable.Location = New System.Drawing.Point(422, 31)
        Me.cboItemTaxable.Name = "cboItemTaxable"
        Me.cboItemTaxable.Size = New System.Drawing.Size(100, 24)
        Me.cboItemTaxable.TabIndex = 3
        Me.cboItemTaxable.ValueMember = ""
        '
        'cboDescription
        '
        Me.cboDescription.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance18.BackColor = System.Drawing.Color.White
        Me.cboDescription.DisplayLayout.Appearance = Appearance18
        Me.cboDescription.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboDescription.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cboDescription.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance19.BackColor = System.Drawing.Color.Transparent
        Me.cboDescription.DisplayLayout.Override.CardAreaAppearance = Appearance19
        Me.cboDescription.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboDescription.DisplayLayout.Override.ColumnAutoSizeMode = CType(4, Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode)
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 10.0!
        Appearance20.ForeColor = System.Drawing.Color.White
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboDescription.DisplayLayout.Override.HeaderAppearance = Appearance20
        Me.cboDescription.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance21.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDescription.DisplayLayout.Override.RowSelectorAppearance = Appearance21
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDescription.DisplayLayout.Override.SelectedRowAppearance = Appearance9
        Me.cboDescription.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDescription.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDescription.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboDescription.DisplayLayout.ScrollBounds = CType(0, Infragistics.Win.UltraWinGrid.ScrollBounds)
        Me.cboDescription.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboDescription.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboDescription.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboDescription.DisplayMember = ""
        Me.cboDescription.DisplayStyle = CType(3, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.cboDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDescription.Location = New System.Drawing.Point(16, 31)
        Me.cboDescription.Name = "cboDescription"
        Me.cboDescription.Size = New System.Drawing.Size(226, 24)
        Me.cboDescription.TabIndex = 0
        Me.cboDescription.ValueMember = ""
        '
        'cmdUndo
        '
        Me.cmdUndo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdUndo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdUndo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUndo.ForeColor = System.Drawing.Color.Blue
        Me.cmdUndo.Image = My.Resources.Resources.My_Documents
        Me.cmdUndo.Location = New System.Drawing.Point(528, 8)
        Me.cmdUndo.Name = "cmdUndo"
        Me.cmdUndo.Size = New System.Drawing.Size(128, 48)
        Me.cmdUndo.TabIndex = 4
        Me.cmdUndo.Text = "Clear Information"
        Me.cmdUndo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdUndo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'lvAccessories
        '
        Me.lvAccessories.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance7.BackColor = System.Drawing.Color.White
        Me.lvAccessories.DisplayLayout.Appearance = Appearance7
        Me.lvAccessories.DisplayLayout.AutoFitColumns = True
        Me.lvAccessories.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.lvAccessories.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.lvAccessories.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance10.BackColor = System.Drawing.Color.Transparent
        Me.lvAccessories.DisplayLayout.Override.CardAreaAppearance = Appearance10
        Me.lvAccessories.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.lvAccessories.DisplayLayout.Override.ColumnAutoSizeMode = CType(4, Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode)
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 10.0!
        Appearance11.ForeColor = System.Drawing.Color.White
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.lvAccessories.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.lvAccessories.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lvAccessories.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lvAccessories.DisplayLayout.Override.SelectedRowAppearance = Appearance13
        Me.lvAccessories.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lvAccessories.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lvAccessories.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.lvAccessories.DisplayLayout.ScrollBounds = CType(0, Infragistics.Win.UltraWinGrid.ScrollBounds)
        Me.lvAccessories.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.lvAccessories.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.lvAccessories.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.lvAccessories.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvAccessories.Location = New System.Drawing.Point(16, 64)
        Me.lvAccessories.Name = "lvAccessories"
        Me.lvAccessories.Size = New System.Drawing.Size(640, 176)
        Me.lvAccessories.TabIndex = 8
        '
        'cmdDelete
        '
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Blue
        Me.cmdDelete.Image = My.Resources.Resources.Recycle_Bin_Full4
        Me.cmdDelete.Location = New System.Drawing.Point(272, 248)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(120, 48)
        Me.cmdDelete.TabIndex = 7
        Me.cmdDelete.Text = "Delete Item"
        Me.cmdDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdEdit
        '
        Me.cmdEdit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEdit.ForeColor = System.Drawing.Color.Blue
        Me.cmdEdit.Image = My.Resources.Resources.folder_edit
        Me.cmdEdit.Location = New System.Drawing.Point(144, 248)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(120, 48)
        Me.cmdEdit.TabIndex = 6
        Me.cmdEdit.Text = "Edit Info"
        Me.cmdEdit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdOK
        '
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.Blue
        Me.cmdOK.Image = My.Resources.Resources.drive_disk
        Me.cmdOK.Location = New System.Drawing.Point(16, 248)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(120, 48)
        Me.cmdOK.TabIndex = 5
        Me.cmdOK.Text = "Add / Update"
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
        Me.cmdCancel.Location = New System.Drawing.Point(536, 248)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(120, 48)
        Me.cmdCancel.TabIndex = 9
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(320, 8)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(88, 24)
        Me.Label31.TabIndex = 83
        Me.Label31.Text = "Retail"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(424, 8)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 24)
        Me.Label32.TabIndex = 82
        Me.Label32.Text = "Taxable"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(248, 8)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(72, 24)
        Me.Label33.TabIndex = 80
        Me.Label33.Text = "Cost"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(16, 8)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 24)
        Me.Label34.TabIndex = 79
        Me.Label34.Text = "Description"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(670, 32)
        Me.Panel1.TabIndex = 0
        '
        'txtItemCost
        '
        Me.txtItemCost.BorderStyle = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.txtItemCost.ButtonStyle = CType(1, Infragistics.Win.UIElementButtonStyle)
        Me.txtItemCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtItemCost.Location = New System.Drawing.Point(251, 31)
        Me.txtItemCost.Margin = New System.Windows.Forms.Padding(0)
        Me.txtItemCost.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtItemCost.Name = "txtItemCost"
        Me.txtItemCost.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtItemCost.Size = New System.Drawing.Size(80, 22)
        Me.txtItemCost.TabIndex = 124
        '
        'txtItemRetail
        '
        Me.txtItemRetail.BorderStyle = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.txtItemRetail.ButtonStyle = CType(1, Infragistics.Win.UIElementButtonStyle)
        Me.txtItemRetail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtItemRetail.Location = New System.Drawing.Point(339, 31)
        Me.txtItemRetail.Margin = New System.Windows.Forms.Padding(0)
        Me.txtItemRetail.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtItemRetail.Name = "txtItemRetail"
        Me.txtItemRetail.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtItemRetail.Size = New System.Drawing.Size(80, 22)
        Me.txtItemRetail.TabIndex = 125
        '
        'frmSDealAccessories
        '
        Me.ClientSize = New System.Drawing.Size(670, 360)
        Me.ControlBox = False
        Me.Controls.Add(Me.npDealAccessories)
        Me.Icon = CType(Resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSDealAccessories"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vehicle Accessories"
        Me.npDealAccessories.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.cboItemTaxable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvAccessories, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemRetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
