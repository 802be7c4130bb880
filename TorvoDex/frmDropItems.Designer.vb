<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDropItems
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents npsEditDropItems As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnDropItems2 As System.Windows.Forms.Panel
    Friend WithEvents txtBuyer As System.Windows.Forms.TextBox
    Friend WithEvents txtStock As System.Windows.Forms.TextBox
    Friend WithEvents pnDropItems1 As System.Windows.Forms.Panel
    Friend WithEvents pnDropItems3 As System.Windows.Forms.Panel
    Friend WithEvents pnDropItems4 As System.Windows.Forms.Panel
    Friend WithEvents pnDropItems5 As System.Windows.Forms.Panel
    Friend WithEvents pnDropItems6 As System.Windows.Forms.Panel
    Friend WithEvents pnDropItems7 As System.Windows.Forms.Panel
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents pnDropItems8 As System.Windows.Forms.Panel
    Friend WithEvents pnDropItems9 As System.Windows.Forms.Panel
    Friend WithEvents pnDropItems10 As System.Windows.Forms.Panel
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ugEditDrops As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents uosDropItems As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents txtCurrentID As System.Windows.Forms.TextBox
    Friend WithEvents cbovdMake As Infragistics.Win.UltraWinGrid.UltraCombo
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim FooterImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.npsEditDropItems = New PureComponents.NicePanel.NicePanel
        Me.pnDropItems3 = New System.Windows.Forms.Panel
        Me.pnDropItems5 = New System.Windows.Forms.Panel
        Me.pnDropItems7 = New System.Windows.Forms.Panel
        Me.pnDropItems8 = New System.Windows.Forms.Panel
        Me.pnDropItems10 = New System.Windows.Forms.Panel
        Me.ugEditDrops = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnDropItems9 = New System.Windows.Forms.Panel
        Me.cmdClear = New System.Windows.Forms.Button
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.pnDropItems6 = New System.Windows.Forms.Panel
        Me.txtCurrentID = New System.Windows.Forms.TextBox
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.pnDropItems4 = New System.Windows.Forms.Panel
        Me.cbovdMake = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.uosDropItems = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.pnDropItems2 = New System.Windows.Forms.Panel
        Me.txtBuyer = New System.Windows.Forms.TextBox
        Me.txtStock = New System.Windows.Forms.TextBox
        Me.pnDropItems1 = New System.Windows.Forms.Panel
        Me.npsEditDropItems.SuspendLayout()
        Me.pnDropItems3.SuspendLayout()
        Me.pnDropItems5.SuspendLayout()
        Me.pnDropItems7.SuspendLayout()
        Me.pnDropItems8.SuspendLayout()
        Me.pnDropItems10.SuspendLayout()
        CType(Me.ugEditDrops, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnDropItems9.SuspendLayout()
        Me.pnDropItems6.SuspendLayout()
        Me.pnDropItems4.SuspendLayout()
        CType(Me.cbovdMake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uosDropItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnDropItems2.SuspendLayout()
        Me.SuspendLayout()
        '
        'npsEditDropItems
        '
        Me.npsEditDropItems.BackColor = System.Drawing.Color.Transparent
        Me.npsEditDropItems.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.npsEditDropItems.ContainerImage = ContainerImage1
        Me.npsEditDropItems.ContextMenuButton = False
        Me.npsEditDropItems.Controls.Add(Me.pnDropItems3)
        Me.npsEditDropItems.Controls.Add(Me.pnDropItems2)
        Me.npsEditDropItems.Controls.Add(Me.pnDropItems1)
        Me.npsEditDropItems.Dock = System.Windows.Forms.DockStyle.Fill
        FooterImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        FooterImage1.Image = Nothing
        Me.npsEditDropItems.FooterImage = FooterImage1
        Me.npsEditDropItems.FooterText = ""
        Me.npsEditDropItems.ForeColor = System.Drawing.Color.Black
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.Controls
        HeaderImage1.Image = Nothing
        Me.npsEditDropItems.HeaderImage = HeaderImage1
        Me.npsEditDropItems.HeaderText = "Edit Drop Down Items"
        Me.npsEditDropItems.IsExpanded = True
        Me.npsEditDropItems.Location = New System.Drawing.Point(0, 0)
        Me.npsEditDropItems.Name = "npsEditDropItems"
        Me.npsEditDropItems.OriginalFooterVisible = True
        Me.npsEditDropItems.OriginalHeight = 0
        Me.npsEditDropItems.Resizable = False
        Me.npsEditDropItems.Size = New System.Drawing.Size(728, 446)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.ItemContainer
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Normal
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npsEditDropItems.Style = PanelStyle1
        Me.npsEditDropItems.TabIndex = 2
        '
        'pnDropItems3
        '
        Me.pnDropItems3.Controls.Add(Me.pnDropItems5)
        Me.pnDropItems3.Controls.Add(Me.pnDropItems4)
        Me.pnDropItems3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnDropItems3.Location = New System.Drawing.Point(0, 40)
        Me.pnDropItems3.Name = "pnDropItems3"
        Me.pnDropItems3.Size = New System.Drawing.Size(728, 382)
        Me.pnDropItems3.TabIndex = 2
        '
        'pnDropItems5
        '
        Me.pnDropItems5.Controls.Add(Me.pnDropItems7)
        Me.pnDropItems5.Controls.Add(Me.pnDropItems6)
        Me.pnDropItems5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnDropItems5.Location = New System.Drawing.Point(240, 0)
        Me.pnDropItems5.Name = "pnDropItems5"
        Me.pnDropItems5.Size = New System.Drawing.Size(488, 382)
        Me.pnDropItems5.TabIndex = 1
        '
        'pnDropItems7
        '
        Me.pnDropItems7.Controls.Add(Me.pnDropItems8)
        Me.pnDropItems7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnDropItems7.Location = New System.Drawing.Point(0, 0)
        Me.pnDropItems7.Name = "pnDropItems7"
        Me.pnDropItems7.Size = New System.Drawing.Size(488, 320)
        Me.pnDropItems7.TabIndex = 4
        '
        'pnDropItems8
        '
        Me.pnDropItems8.Controls.Add(Me.pnDropItems10)
        Me.pnDropItems8.Controls.Add(Me.pnDropItems9)
        Me.pnDropItems8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnDropItems8.Location = New System.Drawing.Point(0, 0)
        Me.pnDropItems8.Name = "pnDropItems8"
        Me.pnDropItems8.Size = New System.Drawing.Size(488, 320)
        Me.pnDropItems8.TabIndex = 0
        '
        'pnDropItems10
        '
        Me.pnDropItems10.Controls.Add(Me.ugEditDrops)
        Me.pnDropItems10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnDropItems10.Location = New System.Drawing.Point(0, 64)
        Me.pnDropItems10.Name = "pnDropItems10"
        Me.pnDropItems10.Size = New System.Drawing.Size(488, 256)
        Me.pnDropItems10.TabIndex = 1
        '
        'ugEditDrops
        '
        Me.ugEditDrops.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance2.BackColor = System.Drawing.Color.White
        Me.ugEditDrops.DisplayLayout.Appearance = Appearance2
        UltraGridBand1.AddButtonCaption = "DummyBand 1"
        Me.ugEditDrops.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ugEditDrops.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugEditDrops.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugEditDrops.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance9.BackColor = System.Drawing.Color.Transparent
        Me.ugEditDrops.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Me.ugEditDrops.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugEditDrops.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 10.0!
        Appearance10.ForeColor = System.Drawing.Color.White
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ugEditDrops.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.ugEditDrops.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugEditDrops.DisplayLayout.Override.RowSelectorAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugEditDrops.DisplayLayout.Override.SelectedRowAppearance = Appearance12
        Me.ugEditDrops.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugEditDrops.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugEditDrops.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ugEditDrops.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ugEditDrops.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugEditDrops.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugEditDrops.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugEditDrops.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugEditDrops.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugEditDrops.Location = New System.Drawing.Point(0, 0)
        Me.ugEditDrops.Name = "ugEditDrops"
        Me.ugEditDrops.Size = New System.Drawing.Size(488, 256)
        Me.ugEditDrops.TabIndex = 0
        '
        'pnDropItems9
        '
        Me.pnDropItems9.Controls.Add(Me.cmdClear)
        Me.pnDropItems9.Controls.Add(Me.txtDescription)
        Me.pnDropItems9.Controls.Add(Me.Label20)
        Me.pnDropItems9.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnDropItems9.Location = New System.Drawing.Point(0, 0)
        Me.pnDropItems9.Name = "pnDropItems9"
        Me.pnDropItems9.Size = New System.Drawing.Size(488, 64)
        Me.pnDropItems9.TabIndex = 0
        '
        'cmdClear
        '
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdClear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.Blue
        Me.cmdClear.Image = My.Resources.Resources.My_Documents
        Me.cmdClear.Location = New System.Drawing.Point(324, 3)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(152, 52)
        Me.cmdClear.TabIndex = 201
        Me.cmdClear.Text = "Clear Item"
        Me.cmdClear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'txtDescription
        '
        Me.txtDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Location = New System.Drawing.Point(8, 32)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(304, 23)
        Me.txtDescription.TabIndex = 39
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Brown
        Me.Label20.Location = New System.Drawing.Point(8, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(144, 24)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Description"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnDropItems6
        '
        Me.pnDropItems6.Controls.Add(Me.txtCurrentID)
        Me.pnDropItems6.Controls.Add(Me.cmdDelete)
        Me.pnDropItems6.Controls.Add(Me.cmdOK)
        Me.pnDropItems6.Controls.Add(Me.cmdCancel)
        Me.pnDropItems6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnDropItems6.Location = New System.Drawing.Point(0, 320)
        Me.pnDropItems6.Name = "pnDropItems6"
        Me.pnDropItems6.Size = New System.Drawing.Size(488, 62)
        Me.pnDropItems6.TabIndex = 3
        '
        'txtCurrentID
        '
        Me.txtCurrentID.Location = New System.Drawing.Point(46, 259)
        Me.txtCurrentID.Name = "txtCurrentID"
        Me.txtCurrentID.Size = New System.Drawing.Size(75, 20)
        Me.txtCurrentID.TabIndex = 96
        '
        'cmdDelete
        '
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Blue
        Me.cmdDelete.Image = My.Resources.Resources.Recycle_Bin_Full4
        Me.cmdDelete.Location = New System.Drawing.Point(248, 8)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(112, 48)
        Me.cmdDelete.TabIndex = 95
        Me.cmdDelete.Text = "Delete Item"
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
        Me.cmdOK.Location = New System.Drawing.Point(8, 8)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(234, 48)
        Me.cmdOK.TabIndex = 93
        Me.cmdOK.Text = "Save / Update item"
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
        Me.cmdCancel.Location = New System.Drawing.Point(368, 8)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(112, 48)
        Me.cmdCancel.TabIndex = 92
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'pnDropItems4
        '
        Me.pnDropItems4.Controls.Add(Me.cbovdMake)
        Me.pnDropItems4.Controls.Add(Me.Label1)
        Me.pnDropItems4.Controls.Add(Me.uosDropItems)
        Me.pnDropItems4.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnDropItems4.Location = New System.Drawing.Point(0, 0)
        Me.pnDropItems4.Name = "pnDropItems4"
        Me.pnDropItems4.Size = New System.Drawing.Size(240, 382)
        Me.pnDropItems4.TabIndex = 0
        '
        'cbovdMake
        '
        Me.cbovdMake.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance3.BackColor = System.Drawing.Color.White
        Me.cbovdMake.DisplayLayout.Appearance = Appearance3
        UltraGridBand2.AddButtonCaption = "DummyBand 1"
        Me.cbovdMake.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.cbovdMake.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cbovdMake.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cbovdMake.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Me.cbovdMake.DisplayLayout.Override.CardAreaAppearance = Appearance4
        Me.cbovdMake.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdMake.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 10.0!
        Appearance5.ForeColor = System.Drawing.Color.White
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cbovdMake.DisplayLayout.Override.HeaderAppearance = Appearance5
        Me.cbovdMake.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdMake.DisplayLayout.Override.RowSelectorAppearance = Appearance6
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdMake.DisplayLayout.Override.SelectedRowAppearance = Appearance15
        Me.cbovdMake.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdMake.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdMake.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdMake.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cbovdMake.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cbovdMake.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cbovdMake.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdMake.DisplayMember = ""
        Me.cbovdMake.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdMake.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdMake.Location = New System.Drawing.Point(102, 64)
        Me.cbovdMake.Name = "cbovdMake"
        Me.cbovdMake.Size = New System.Drawing.Size(132, 24)
        Me.cbovdMake.TabIndex = 115
        Me.cbovdMake.ValueMember = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Brown
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 24)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "Select Drop Down Item"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'uosDropItems
        '
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.SizeInPoints = 12.0!
        Appearance8.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.None
        Appearance8.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.uosDropItems.Appearance = Appearance8
        Me.uosDropItems.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.uosDropItems.Dock = System.Windows.Forms.DockStyle.Fill
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance13.TextTrimming = Infragistics.Win.TextTrimming.EllipsisPath
        Appearance13.TextVAlign = Infragistics.Win.VAlign.Middle
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.uosDropItems.ItemAppearance = Appearance13
        Me.uosDropItems.ItemOrigin = New System.Drawing.Point(10, 35)
        ValueListItem1.DataValue = "Makes"
        ValueListItem1.DisplayText = "Makes"
        ValueListItem2.DataValue = "Models"
        ValueListItem2.DisplayText = "Models"
        ValueListItem3.DataValue = "Colors1"
        ValueListItem3.DisplayText = "Colors          "
        ValueListItem4.DataValue = "Trim Colors"
        ValueListItem4.DisplayText = "Trim Colors"
        ValueListItem5.DataValue = "BodyStyles"
        ValueListItem5.DisplayText = "Body Styles"
        Appearance7.ImageHAlign = Infragistics.Win.HAlign.Left
        ValueListItem6.Appearance = Appearance7
        ValueListItem6.DataValue = "Cylinders"
        ValueListItem6.DisplayText = "Cylinders  "
        ValueListItem7.DataValue = "Transmissions"
        ValueListItem7.DisplayText = "Transmissions"
        ValueListItem8.DataValue = "FuelTypes"
        ValueListItem8.DisplayText = "Fuel Types"
        ValueListItem9.DataValue = "AfterMarket"
        ValueListItem9.DisplayText = "Aftermarket Items"
        ValueListItem10.DataValue = "LotLocations"
        ValueListItem10.DisplayText = "Lot Locations"
        ValueListItem11.DataValue = "RepairItems"
        ValueListItem11.DisplayText = "Repair Items"
        ValueListItem12.DataValue = "VehicleTypes"
        ValueListItem12.DisplayText = "Vehicle Types"
        ValueListItem13.DataValue = "InvType"
        ValueListItem13.DisplayText = "Inventory Type"
        Me.uosDropItems.Items.Add(ValueListItem1)
        Me.uosDropItems.Items.Add(ValueListItem2)
        Me.uosDropItems.Items.Add(ValueListItem3)
        Me.uosDropItems.Items.Add(ValueListItem4)
        Me.uosDropItems.Items.Add(ValueListItem5)
        Me.uosDropItems.Items.Add(ValueListItem6)
        Me.uosDropItems.Items.Add(ValueListItem7)
        Me.uosDropItems.Items.Add(ValueListItem8)
        Me.uosDropItems.Items.Add(ValueListItem9)
        Me.uosDropItems.Items.Add(ValueListItem10)
        Me.uosDropItems.Items.Add(ValueListItem11)
        Me.uosDropItems.Items.Add(ValueListItem12)
        Me.uosDropItems.Items.Add(ValueListItem13)
        Me.uosDropItems.ItemSpacingVertical = 5
        Me.uosDropItems.Location = New System.Drawing.Point(0, 0)
        Me.uosDropItems.Name = "uosDropItems"
        Me.uosDropItems.Size = New System.Drawing.Size(240, 382)
        Me.uosDropItems.TabIndex = 41
        Me.uosDropItems.TextIndentation = 2
        '
        'pnDropItems2
        '
        Me.pnDropItems2.Controls.Add(Me.txtBuyer)
        Me.pnDropItems2.Controls.Add(Me.txtStock)
        Me.pnDropItems2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnDropItems2.Location = New System.Drawing.Point(0, 422)
        Me.pnDropItems2.Name = "pnDropItems2"
        Me.pnDropItems2.Size = New System.Drawing.Size(728, 24)
        Me.pnDropItems2.TabIndex = 1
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
        'pnDropItems1
        '
        Me.pnDropItems1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnDropItems1.Location = New System.Drawing.Point(0, 0)
        Me.pnDropItems1.Name = "pnDropItems1"
        Me.pnDropItems1.Size = New System.Drawing.Size(728, 40)
        Me.pnDropItems1.TabIndex = 0
        '
        'frmDropItems
        '
        Me.ClientSize = New System.Drawing.Size(728, 446)
        Me.ControlBox = False
        Me.Controls.Add(Me.npsEditDropItems)
        Me.Name = "frmDropItems"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Drop Down Items"
        Me.npsEditDropItems.ResumeLayout(False)
        Me.pnDropItems3.ResumeLayout(False)
        Me.pnDropItems5.ResumeLayout(False)
        Me.pnDropItems7.ResumeLayout(False)
        Me.pnDropItems8.ResumeLayout(False)
        Me.pnDropItems10.ResumeLayout(False)
        CType(Me.ugEditDrops, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnDropItems9.ResumeLayout(False)
        Me.pnDropItems9.PerformLayout()
        Me.pnDropItems6.ResumeLayout(False)
        Me.pnDropItems6.PerformLayout()
        Me.pnDropItems4.ResumeLayout(False)
        CType(Me.cbovdMake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uosDropItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnDropItems2.ResumeLayout(False)
        Me.pnDropItems2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
