Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDealRecon
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDealRecon))
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.npDealRecon = New PureComponents.NicePanel.NicePanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtvdReconCost = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.dtvdReconDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.cmdReconPrint = New System.Windows.Forms.Button()
        Me.cmdReconDelete = New System.Windows.Forms.Button()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtvdReconCheckNumber = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.cbovdReconSupplier = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cbovdReconDesc = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmdReconAdd = New System.Windows.Forms.Button()
        Me.cmdReconEdit = New System.Windows.Forms.Button()
        Me.lvRecon = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.cbovdReconPayMethod = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtvdReconInvNumber = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.npDealRecon.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.txtvdReconCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdReconSupplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdReconDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvRecon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdReconPayMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npDealRecon
        '
        Me.npDealRecon.BackColor = System.Drawing.Color.Transparent
        Me.npDealRecon.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.npDealRecon.ContainerImage = ContainerImage1
        Me.npDealRecon.ContextMenuButton = False
        Me.npDealRecon.Controls.Add(Me.Panel2)
        Me.npDealRecon.Controls.Add(Me.Panel1)
        Me.npDealRecon.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = Nothing
        Me.npDealRecon.FooterImage = HeaderImage2
        Me.npDealRecon.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npDealRecon.FooterVisible = False
        Me.npDealRecon.ForeColor = System.Drawing.Color.Black
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.Fence
        HeaderImage1.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.npDealRecon.HeaderImage = HeaderImage1
        Me.npDealRecon.HeaderText = "Add / Edit Vehicle Recons and Costs"
        Me.npDealRecon.IsExpanded = True
        Me.npDealRecon.Location = New System.Drawing.Point(0, 0)
        Me.npDealRecon.Name = "npDealRecon"
        Me.npDealRecon.OriginalFooterVisible = False
        Me.npDealRecon.OriginalHeight = 0
        Me.npDealRecon.Resizable = False
        Me.npDealRecon.Size = New System.Drawing.Size(802, 529)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.Gray
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Beveled
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.Gainsboro
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Flat
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.Gray
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.LightGray
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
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
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npDealRecon.Style = PanelStyle1
        Me.npDealRecon.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.AutoScrollMargin = New System.Drawing.Size(5, 5)
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.txtvdReconCost)
        Me.Panel2.Controls.Add(Me.dtvdReconDatePaid)
        Me.Panel2.Controls.Add(Me.cmdReconPrint)
        Me.Panel2.Controls.Add(Me.cmdReconDelete)
        Me.Panel2.Controls.Add(Me.Label55)
        Me.Panel2.Controls.Add(Me.Label57)
        Me.Panel2.Controls.Add(Me.txtvdReconCheckNumber)
        Me.Panel2.Controls.Add(Me.Label56)
        Me.Panel2.Controls.Add(Me.Label53)
        Me.Panel2.Controls.Add(Me.cbovdReconSupplier)
        Me.Panel2.Controls.Add(Me.cbovdReconDesc)
        Me.Panel2.Controls.Add(Me.cmdReconAdd)
        Me.Panel2.Controls.Add(Me.cmdReconEdit)
        Me.Panel2.Controls.Add(Me.lvRecon)
        Me.Panel2.Controls.Add(Me.cbovdReconPayMethod)
        Me.Panel2.Controls.Add(Me.Label58)
        Me.Panel2.Controls.Add(Me.Label61)
        Me.Panel2.Controls.Add(Me.txtvdReconInvNumber)
        Me.Panel2.Controls.Add(Me.Label54)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel2.Size = New System.Drawing.Size(802, 489)
        Me.Panel2.TabIndex = 1
        '
        'cmdCancel
        '
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.Location = New System.Drawing.Point(638, 426)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(154, 56)
        Me.cmdCancel.TabIndex = 144
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Brown
        Me.Label3.Location = New System.Drawing.Point(7, 180)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(785, 24)
        Me.Label3.TabIndex = 143
        Me.Label3.Text = "Double Click On Any Recon Item to Edit It"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvdReconCost
        '
        Me.txtvdReconCost.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdReconCost.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvdReconCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdReconCost.Location = New System.Drawing.Point(552, 27)
        Me.txtvdReconCost.Margin = New System.Windows.Forms.Padding(0)
        Me.txtvdReconCost.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvdReconCost.Name = "txtvdReconCost"
        Me.txtvdReconCost.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtvdReconCost.Size = New System.Drawing.Size(112, 22)
        Me.txtvdReconCost.TabIndex = 2
        '
        'dtvdReconDatePaid
        '
        Me.dtvdReconDatePaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtvdReconDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtvdReconDatePaid.Location = New System.Drawing.Point(552, 71)
        Me.dtvdReconDatePaid.Name = "dtvdReconDatePaid"
        Me.dtvdReconDatePaid.Size = New System.Drawing.Size(112, 23)
        Me.dtvdReconDatePaid.TabIndex = 6
        '
        'cmdReconPrint
        '
        Me.cmdReconPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdReconPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdReconPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReconPrint.ForeColor = System.Drawing.Color.Blue
        Me.cmdReconPrint.Image = CType(resources.GetObject("cmdReconPrint.Image"), System.Drawing.Image)
        Me.cmdReconPrint.Location = New System.Drawing.Point(672, 8)
        Me.cmdReconPrint.Name = "cmdReconPrint"
        Me.cmdReconPrint.Size = New System.Drawing.Size(120, 88)
        Me.cmdReconPrint.TabIndex = 10
        Me.cmdReconPrint.Text = "Print Recon"
        Me.cmdReconPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdReconPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdReconDelete
        '
        Me.cmdReconDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdReconDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdReconDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReconDelete.ForeColor = System.Drawing.Color.Blue
        Me.cmdReconDelete.Image = CType(resources.GetObject("cmdReconDelete.Image"), System.Drawing.Image)
        Me.cmdReconDelete.Location = New System.Drawing.Point(472, 104)
        Me.cmdReconDelete.Name = "cmdReconDelete"
        Me.cmdReconDelete.Size = New System.Drawing.Size(192, 56)
        Me.cmdReconDelete.TabIndex = 9
        Me.cmdReconDelete.Text = "Delete Recon"
        Me.cmdReconDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdReconDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(552, 56)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(112, 16)
        Me.Label55.TabIndex = 138
        Me.Label55.Text = "Date Performed"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(440, 56)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(104, 16)
        Me.Label57.TabIndex = 136
        Me.Label57.Text = "Check Number"
        '
        'txtvdReconCheckNumber
        '
        Me.txtvdReconCheckNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdReconCheckNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdReconCheckNumber.Location = New System.Drawing.Point(440, 72)
        Me.txtvdReconCheckNumber.Name = "txtvdReconCheckNumber"
        Me.txtvdReconCheckNumber.Size = New System.Drawing.Size(104, 23)
        Me.txtvdReconCheckNumber.TabIndex = 5
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(552, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(112, 16)
        Me.Label56.TabIndex = 134
        Me.Label56.Text = "Cost"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(280, 8)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(136, 16)
        Me.Label53.TabIndex = 132
        Me.Label53.Text = "Supplier"
        '
        'cbovdReconSupplier
        '
        Me.cbovdReconSupplier.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdReconSupplier.Cursor = System.Windows.Forms.Cursors.Default
        Appearance9.BackColor = System.Drawing.Color.White
        Me.cbovdReconSupplier.DisplayLayout.Appearance = Appearance9
        Me.cbovdReconSupplier.DisplayLayout.AutoFitColumns = True
        Me.cbovdReconSupplier.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cbovdReconSupplier.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cbovdReconSupplier.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Me.cbovdReconSupplier.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Me.cbovdReconSupplier.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdReconSupplier.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColor = System.Drawing.Color.White
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cbovdReconSupplier.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.cbovdReconSupplier.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdReconSupplier.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdReconSupplier.DisplayLayout.Override.SelectedRowAppearance = Appearance15
        Me.cbovdReconSupplier.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdReconSupplier.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdReconSupplier.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdReconSupplier.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cbovdReconSupplier.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cbovdReconSupplier.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cbovdReconSupplier.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdReconSupplier.DisplayMember = ""
        Me.cbovdReconSupplier.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdReconSupplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdReconSupplier.Location = New System.Drawing.Point(280, 27)
        Me.cbovdReconSupplier.Name = "cbovdReconSupplier"
        Me.cbovdReconSupplier.Size = New System.Drawing.Size(264, 24)
        Me.cbovdReconSupplier.TabIndex = 1
        Me.cbovdReconSupplier.ValueMember = ""
        '
        'cbovdReconDesc
        '
        Me.cbovdReconDesc.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdReconDesc.Cursor = System.Windows.Forms.Cursors.Default
        Appearance16.BackColor = System.Drawing.Color.White
        Me.cbovdReconDesc.DisplayLayout.Appearance = Appearance16
        Me.cbovdReconDesc.DisplayLayout.AutoFitColumns = True
        Me.cbovdReconDesc.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cbovdReconDesc.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cbovdReconDesc.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Me.cbovdReconDesc.DisplayLayout.Override.CardAreaAppearance = Appearance17
        Me.cbovdReconDesc.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdReconDesc.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance18.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 10.0!
        Appearance18.ForeColor = System.Drawing.Color.White
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cbovdReconDesc.DisplayLayout.Override.HeaderAppearance = Appearance18
        Me.cbovdReconDesc.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdReconDesc.DisplayLayout.Override.RowSelectorAppearance = Appearance1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdReconDesc.DisplayLayout.Override.SelectedRowAppearance = Appearance2
        Me.cbovdReconDesc.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdReconDesc.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdReconDesc.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdReconDesc.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cbovdReconDesc.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cbovdReconDesc.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cbovdReconDesc.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdReconDesc.DisplayMember = ""
        Me.cbovdReconDesc.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdReconDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdReconDesc.Location = New System.Drawing.Point(8, 27)
        Me.cbovdReconDesc.Name = "cbovdReconDesc"
        Me.cbovdReconDesc.Size = New System.Drawing.Size(264, 24)
        Me.cbovdReconDesc.TabIndex = 0
        Me.cbovdReconDesc.ValueMember = ""
        '
        'cmdReconAdd
        '
        Me.cmdReconAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdReconAdd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdReconAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReconAdd.ForeColor = System.Drawing.Color.Blue
        Me.cmdReconAdd.Image = CType(resources.GetObject("cmdReconAdd.Image"), System.Drawing.Image)
        Me.cmdReconAdd.Location = New System.Drawing.Point(8, 104)
        Me.cmdReconAdd.Name = "cmdReconAdd"
        Me.cmdReconAdd.Size = New System.Drawing.Size(224, 56)
        Me.cmdReconAdd.TabIndex = 7
        Me.cmdReconAdd.Text = "Add / Update Recon"
        Me.cmdReconAdd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdReconAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdReconEdit
        '
        Me.cmdReconEdit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdReconEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdReconEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReconEdit.ForeColor = System.Drawing.Color.Blue
        Me.cmdReconEdit.Image = CType(resources.GetObject("cmdReconEdit.Image"), System.Drawing.Image)
        Me.cmdReconEdit.Location = New System.Drawing.Point(240, 104)
        Me.cmdReconEdit.Name = "cmdReconEdit"
        Me.cmdReconEdit.Size = New System.Drawing.Size(224, 56)
        Me.cmdReconEdit.TabIndex = 8
        Me.cmdReconEdit.Text = "Edit Recon"
        Me.cmdReconEdit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdReconEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'lvRecon
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Me.lvRecon.DisplayLayout.Appearance = Appearance3
        Me.lvRecon.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.lvRecon.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.lvRecon.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Me.lvRecon.DisplayLayout.Override.CardAreaAppearance = Appearance4
        Me.lvRecon.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.lvRecon.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 10.0!
        Appearance5.ForeColor = System.Drawing.Color.White
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.lvRecon.DisplayLayout.Override.HeaderAppearance = Appearance5
        Me.lvRecon.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lvRecon.DisplayLayout.Override.RowSelectorAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lvRecon.DisplayLayout.Override.SelectedRowAppearance = Appearance12
        Me.lvRecon.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lvRecon.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lvRecon.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.lvRecon.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.lvRecon.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.lvRecon.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.lvRecon.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.lvRecon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvRecon.Location = New System.Drawing.Point(8, 207)
        Me.lvRecon.Name = "lvRecon"
        Me.lvRecon.Size = New System.Drawing.Size(784, 213)
        Me.lvRecon.TabIndex = 11
        '
        'cbovdReconPayMethod
        '
        Me.cbovdReconPayMethod.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdReconPayMethod.Cursor = System.Windows.Forms.Cursors.Default
        Appearance13.BackColor = System.Drawing.Color.White
        Me.cbovdReconPayMethod.DisplayLayout.Appearance = Appearance13
        Me.cbovdReconPayMethod.DisplayLayout.AutoFitColumns = True
        Me.cbovdReconPayMethod.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cbovdReconPayMethod.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cbovdReconPayMethod.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Me.cbovdReconPayMethod.DisplayLayout.Override.CardAreaAppearance = Appearance14
        Me.cbovdReconPayMethod.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdReconPayMethod.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance19.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance19.FontData.BoldAsString = "True"
        Appearance19.FontData.Name = "Arial"
        Appearance19.FontData.SizeInPoints = 10.0!
        Appearance19.ForeColor = System.Drawing.Color.White
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cbovdReconPayMethod.DisplayLayout.Override.HeaderAppearance = Appearance19
        Me.cbovdReconPayMethod.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdReconPayMethod.DisplayLayout.Override.RowSelectorAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance21.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdReconPayMethod.DisplayLayout.Override.SelectedRowAppearance = Appearance21
        Me.cbovdReconPayMethod.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdReconPayMethod.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdReconPayMethod.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdReconPayMethod.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cbovdReconPayMethod.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cbovdReconPayMethod.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cbovdReconPayMethod.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdReconPayMethod.DisplayMember = ""
        Me.cbovdReconPayMethod.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdReconPayMethod.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdReconPayMethod.Location = New System.Drawing.Point(168, 72)
        Me.cbovdReconPayMethod.Name = "cbovdReconPayMethod"
        Me.cbovdReconPayMethod.Size = New System.Drawing.Size(264, 24)
        Me.cbovdReconPayMethod.TabIndex = 4
        Me.cbovdReconPayMethod.ValueMember = ""
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(168, 56)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(136, 16)
        Me.Label58.TabIndex = 137
        Me.Label58.Text = "Payment Method"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(8, 56)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(144, 16)
        Me.Label61.TabIndex = 135
        Me.Label61.Text = "Invoice Number"
        '
        'txtvdReconInvNumber
        '
        Me.txtvdReconInvNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdReconInvNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdReconInvNumber.Location = New System.Drawing.Point(8, 72)
        Me.txtvdReconInvNumber.Name = "txtvdReconInvNumber"
        Me.txtvdReconInvNumber.Size = New System.Drawing.Size(152, 23)
        Me.txtvdReconInvNumber.TabIndex = 3
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(8, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(136, 16)
        Me.Label54.TabIndex = 133
        Me.Label54.Text = "Description"
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(802, 40)
        Me.Panel1.TabIndex = 0
        '
        'frmDealRecon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 529)
        Me.ControlBox = False
        Me.Controls.Add(Me.npDealRecon)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmDealRecon"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add / Edit Vehicle Recons and Costs"
        Me.npDealRecon.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.txtvdReconCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdReconSupplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdReconDesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvRecon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdReconPayMethod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npDealRecon As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents txtvdReconCost As UltraCurrencyEditor
    Friend WithEvents dtvdReconDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdReconPrint As System.Windows.Forms.Button
    Friend WithEvents cmdReconDelete As System.Windows.Forms.Button
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txtvdReconCheckNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Private WithEvents cbovdReconSupplier As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdReconDesc As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmdReconAdd As System.Windows.Forms.Button
    Friend WithEvents cmdReconEdit As System.Windows.Forms.Button
    Friend WithEvents lvRecon As Infragistics.Win.UltraWinGrid.UltraGrid
    Private WithEvents cbovdReconPayMethod As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtvdReconInvNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
