<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWarrantyProviders
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
        MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents cmdClear As System.Windows.Forms.Button
	Friend WithEvents txtWarrantyID As System.Windows.Forms.TextBox
	Friend WithEvents txtWarrantyMileage As Infragistics.Win.UltraWinEditors.UltraNumericEditor
	Private WithEvents txtWarrantyCost As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
	Private WithEvents txtWarrantyDeductible As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
	Private WithEvents txtWarrantyRetail As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
	Friend WithEvents txtWarrantyTerm As Infragistics.Win.UltraWinEditors.UltraNumericEditor
	Friend WithEvents Label13 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    Friend WithEvents npAddEditWarranty As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnEditWarranty3 As System.Windows.Forms.Panel
    Friend WithEvents pnEditWarranty5 As System.Windows.Forms.Panel
    Friend WithEvents pnEditWarranty4 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents pnEditWarranty2 As System.Windows.Forms.Panel
    Friend WithEvents pnEditWarranty1 As System.Windows.Forms.Panel
    Friend WithEvents ugEditWarranty As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtWarrantyWebsite As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyStateTaxNum As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyFederalTaxNum As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyCompany As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyJrSr As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyMI As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyLast As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyFirst As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyPlanNum As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyNotes As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyFax As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyPostal As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyState As System.Windows.Forms.TextBox
    Friend WithEvents ttxtWarrantyCity As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantyAddr2 As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Me.npAddEditWarranty = New PureComponents.NicePanel.NicePanel
        Me.pnEditWarranty3 = New System.Windows.Forms.Panel
        Me.pnEditWarranty5 = New System.Windows.Forms.Panel
        Me.ugEditWarranty = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnEditWarranty4 = New System.Windows.Forms.Panel
        Me.txtWarrantyTerm = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtWarrantyMileage = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtWarrantyCost = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtWarrantyDeductible = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtWarrantyRetail = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtWarrantyID = New System.Windows.Forms.TextBox
        Me.cmdClear = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtWarrantyPlanNum = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtWarrantyWebsite = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtWarrantyNotes = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtWarrantyStateTaxNum = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtWarrantyFederalTaxNum = New System.Windows.Forms.TextBox
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtWarrantyCompany = New System.Windows.Forms.TextBox
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtWarrantyFax = New System.Windows.Forms.TextBox
        Me.txtWarrantyPhone = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtWarrantyJrSr = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtWarrantyMI = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtWarrantyEmail = New System.Windows.Forms.TextBox
        Me.txtWarrantyPostal = New System.Windows.Forms.TextBox
        Me.txtWarrantyState = New System.Windows.Forms.TextBox
        Me.ttxtWarrantyCity = New System.Windows.Forms.TextBox
        Me.txtWarrantyAddr2 = New System.Windows.Forms.TextBox
        Me.txtWarrantyAddr1 = New System.Windows.Forms.TextBox
        Me.txtWarrantyLast = New System.Windows.Forms.TextBox
        Me.txtWarrantyFirst = New System.Windows.Forms.TextBox
        Me.pnEditWarranty2 = New System.Windows.Forms.Panel
        Me.pnEditWarranty1 = New System.Windows.Forms.Panel
        Me.npAddEditWarranty.SuspendLayout()
        Me.pnEditWarranty3.SuspendLayout()
        Me.pnEditWarranty5.SuspendLayout()
        CType(Me.ugEditWarranty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnEditWarranty4.SuspendLayout()
        CType(Me.txtWarrantyTerm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWarrantyMileage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWarrantyCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWarrantyDeductible, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWarrantyRetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npAddEditWarranty
        '
        Me.npAddEditWarranty.BackColor = System.Drawing.Color.Transparent
        Me.npAddEditWarranty.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.npAddEditWarranty.ContainerImage = ContainerImage1
        Me.npAddEditWarranty.ContextMenuButton = False
        Me.npAddEditWarranty.Controls.Add(Me.pnEditWarranty3)
        Me.npAddEditWarranty.Controls.Add(Me.pnEditWarranty2)
        Me.npAddEditWarranty.Controls.Add(Me.pnEditWarranty1)
        Me.npAddEditWarranty.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.npAddEditWarranty.FooterImage = HeaderImage1
        Me.npAddEditWarranty.FooterText = ""
        Me.npAddEditWarranty.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(8, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.npAddEditWarranty.HeaderImage = HeaderImage2
        Me.npAddEditWarranty.HeaderText = "Add Edit Warranty Providers"
        Me.npAddEditWarranty.IsExpanded = True
        Me.npAddEditWarranty.Location = New System.Drawing.Point(0, 0)
        Me.npAddEditWarranty.Name = "npAddEditWarranty"
        Me.npAddEditWarranty.OriginalFooterVisible = True
        Me.npAddEditWarranty.OriginalHeight = 0
        Me.npAddEditWarranty.Resizable = False
        Me.npAddEditWarranty.Size = New System.Drawing.Size(720, 674)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(0, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle2.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npAddEditWarranty.Style = PanelStyle1
        Me.npAddEditWarranty.TabIndex = 1
        '
        'pnEditWarranty3
        '
        Me.pnEditWarranty3.Controls.Add(Me.pnEditWarranty5)
        Me.pnEditWarranty3.Controls.Add(Me.pnEditWarranty4)
        Me.pnEditWarranty3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnEditWarranty3.Location = New System.Drawing.Point(0, 40)
        Me.pnEditWarranty3.Name = "pnEditWarranty3"
        Me.pnEditWarranty3.Size = New System.Drawing.Size(720, 610)
        Me.pnEditWarranty3.TabIndex = 2
        '
        'pnEditWarranty5
        '
        Me.pnEditWarranty5.Controls.Add(Me.ugEditWarranty)
        Me.pnEditWarranty5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnEditWarranty5.Location = New System.Drawing.Point(0, 0)
        Me.pnEditWarranty5.Name = "pnEditWarranty5"
        Me.pnEditWarranty5.Size = New System.Drawing.Size(720, 225)
        Me.pnEditWarranty5.TabIndex = 1
        '
        'ugEditWarranty
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.ugEditWarranty.DisplayLayout.Appearance = Appearance1
        Me.ugEditWarranty.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugEditWarranty.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.ugEditWarranty.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.ugEditWarranty.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Me.ugEditWarranty.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugEditWarranty.DisplayLayout.Override.ColumnAutoSizeMode = CType(4, Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode)
        Appearance3.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance3.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.ugEditWarranty.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.ugEditWarranty.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance4.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance4.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Me.ugEditWarranty.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance5.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Me.ugEditWarranty.DisplayLayout.Override.SelectedRowAppearance = Appearance5
        Me.ugEditWarranty.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugEditWarranty.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugEditWarranty.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ugEditWarranty.DisplayLayout.ScrollBounds = CType(0, Infragistics.Win.UltraWinGrid.ScrollBounds)
        Me.ugEditWarranty.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugEditWarranty.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugEditWarranty.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugEditWarranty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugEditWarranty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugEditWarranty.Location = New System.Drawing.Point(0, 0)
        Me.ugEditWarranty.Name = "ugEditWarranty"
        Me.ugEditWarranty.Size = New System.Drawing.Size(720, 225)
        Me.ugEditWarranty.TabIndex = 3
        '
        'pnEditWarranty4
        '
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyTerm)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyMileage)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyCost)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyDeductible)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyRetail)
        Me.pnEditWarranty4.Controls.Add(Me.Label13)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyID)
        Me.pnEditWarranty4.Controls.Add(Me.cmdClear)
        Me.pnEditWarranty4.Controls.Add(Me.Label12)
        Me.pnEditWarranty4.Controls.Add(Me.Label11)
        Me.pnEditWarranty4.Controls.Add(Me.Label10)
        Me.pnEditWarranty4.Controls.Add(Me.Label9)
        Me.pnEditWarranty4.Controls.Add(Me.Label1)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyPlanNum)
        Me.pnEditWarranty4.Controls.Add(Me.Label8)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyWebsite)
        Me.pnEditWarranty4.Controls.Add(Me.Label7)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyNotes)
        Me.pnEditWarranty4.Controls.Add(Me.Label5)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyStateTaxNum)
        Me.pnEditWarranty4.Controls.Add(Me.Label4)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyFederalTaxNum)
        Me.pnEditWarranty4.Controls.Add(Me.cmdPrint)
        Me.pnEditWarranty4.Controls.Add(Me.Label3)
        Me.pnEditWarranty4.Controls.Add(Me.Label2)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyCompany)
        Me.pnEditWarranty4.Controls.Add(Me.cmdDelete)
        Me.pnEditWarranty4.Controls.Add(Me.cmdOK)
        Me.pnEditWarranty4.Controls.Add(Me.cmdCancel)
        Me.pnEditWarranty4.Controls.Add(Me.Label25)
        Me.pnEditWarranty4.Controls.Add(Me.Label26)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyFax)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyPhone)
        Me.pnEditWarranty4.Controls.Add(Me.Label44)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyJrSr)
        Me.pnEditWarranty4.Controls.Add(Me.Label18)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyMI)
        Me.pnEditWarranty4.Controls.Add(Me.Label6)
        Me.pnEditWarranty4.Controls.Add(Me.Label23)
        Me.pnEditWarranty4.Controls.Add(Me.Label29)
        Me.pnEditWarranty4.Controls.Add(Me.Label38)
        Me.pnEditWarranty4.Controls.Add(Me.Label39)
        Me.pnEditWarranty4.Controls.Add(Me.Label40)
        Me.pnEditWarranty4.Controls.Add(Me.Label42)
        Me.pnEditWarranty4.Controls.Add(Me.Label43)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyEmail)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyPostal)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyState)
        Me.pnEditWarranty4.Controls.Add(Me.ttxtWarrantyCity)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyAddr2)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyAddr1)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyLast)
        Me.pnEditWarranty4.Controls.Add(Me.txtWarrantyFirst)
        Me.pnEditWarranty4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnEditWarranty4.Location = New System.Drawing.Point(0, 225)
        Me.pnEditWarranty4.Name = "pnEditWarranty4"
        Me.pnEditWarranty4.Size = New System.Drawing.Size(720, 385)
        Me.pnEditWarranty4.TabIndex = 0
        '
        'txtWarrantyTerm
        '
        Appearance6.BorderColor = System.Drawing.Color.Black
        Me.txtWarrantyTerm.Appearance = Appearance6
        Me.txtWarrantyTerm.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtWarrantyTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyTerm.Location = New System.Drawing.Point(280, 304)
        Me.txtWarrantyTerm.MaskInput = "nn,nnn,nnn"
        Me.txtWarrantyTerm.Name = "txtWarrantyTerm"
        Me.txtWarrantyTerm.PromptChar = " "c
        Me.txtWarrantyTerm.Size = New System.Drawing.Size(136, 22)
        Me.txtWarrantyTerm.TabIndex = 18
        '
        'txtWarrantyMileage
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Me.txtWarrantyMileage.Appearance = Appearance7
        Me.txtWarrantyMileage.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtWarrantyMileage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyMileage.Location = New System.Drawing.Point(144, 304)
        Me.txtWarrantyMileage.MaskInput = "nn,nnn,nnn"
        Me.txtWarrantyMileage.Name = "txtWarrantyMileage"
        Me.txtWarrantyMileage.PromptChar = " "c
        Me.txtWarrantyMileage.Size = New System.Drawing.Size(130, 22)
        Me.txtWarrantyMileage.TabIndex = 17
        '
        'txtWarrantyCost
        '
        Me.txtWarrantyCost.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtWarrantyCost.ButtonStyle = CType(1, Infragistics.Win.UIElementButtonStyle)
        Me.txtWarrantyCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyCost.Location = New System.Drawing.Point(8, 353)
        Me.txtWarrantyCost.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWarrantyCost.MaskDisplayMode = CType(1, Infragistics.Win.UltraWinMaskedEdit.MaskMode)
        Me.txtWarrantyCost.Name = "txtWarrantyCost"
        Me.txtWarrantyCost.PromptChar = " "c
        Me.txtWarrantyCost.Size = New System.Drawing.Size(128, 22)
        Me.txtWarrantyCost.TabIndex = 19
        '
        'txtWarrantyDeductible
        '
        Me.txtWarrantyDeductible.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtWarrantyDeductible.ButtonStyle = CType(1, Infragistics.Win.UIElementButtonStyle)
        Me.txtWarrantyDeductible.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyDeductible.Location = New System.Drawing.Point(280, 353)
        Me.txtWarrantyDeductible.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWarrantyDeductible.MaskDisplayMode = CType(1, Infragistics.Win.UltraWinMaskedEdit.MaskMode)
        Me.txtWarrantyDeductible.Name = "txtWarrantyDeductible"
        Me.txtWarrantyDeductible.PromptChar = " "c
        Me.txtWarrantyDeductible.Size = New System.Drawing.Size(136, 22)
        Me.txtWarrantyDeductible.TabIndex = 21
        '
        'txtWarrantyRetail
        '
        Me.txtWarrantyRetail.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtWarrantyRetail.ButtonStyle = CType(1, Infragistics.Win.UIElementButtonStyle)
        Me.txtWarrantyRetail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyRetail.Location = New System.Drawing.Point(144, 353)
        Me.txtWarrantyRetail.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWarrantyRetail.MaskDisplayMode = CType(1, Infragistics.Win.UltraWinMaskedEdit.MaskMode)
        Me.txtWarrantyRetail.Name = "txtWarrantyRetail"
        Me.txtWarrantyRetail.PromptChar = " "c
        Me.txtWarrantyRetail.Size = New System.Drawing.Size(128, 22)
        Me.txtWarrantyRetail.TabIndex = 20
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(280, 337)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 16)
        Me.Label13.TabIndex = 199
        Me.Label13.Text = "Plan Deductible"
        '
        'txtWarrantyID
        '
        Me.txtWarrantyID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyID.Location = New System.Drawing.Point(12, 520)
        Me.txtWarrantyID.Name = "txtWarrantyID"
        Me.txtWarrantyID.Size = New System.Drawing.Size(128, 23)
        Me.txtWarrantyID.TabIndex = 197
        '
        'cmdClear
        '
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdClear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.Blue
        Me.cmdClear.Image = My.Resources.My_Documents
        Me.cmdClear.Location = New System.Drawing.Point(580, 156)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(128, 52)
        Me.cmdClear.TabIndex = 24
        Me.cmdClear.Text = "Clear Provider"
        Me.cmdClear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(144, 337)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 16)
        Me.Label12.TabIndex = 193
        Me.Label12.Text = "Plan Retail"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(8, 337)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 16)
        Me.Label11.TabIndex = 191
        Me.Label11.Text = "Plan Cost"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(280, 288)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 189
        Me.Label10.Text = "Term"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(144, 288)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 16)
        Me.Label9.TabIndex = 187
        Me.Label9.Text = "Mileage"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(8, 288)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 185
        Me.Label1.Text = "Plan #"
        '
        'txtWarrantyPlanNum
        '
        Me.txtWarrantyPlanNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyPlanNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyPlanNum.Location = New System.Drawing.Point(8, 304)
        Me.txtWarrantyPlanNum.Name = "txtWarrantyPlanNum"
        Me.txtWarrantyPlanNum.Size = New System.Drawing.Size(128, 23)
        Me.txtWarrantyPlanNum.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(424, 240)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.TabIndex = 183
        Me.Label8.Text = "WebSite"
        '
        'txtWarrantyWebsite
        '
        Me.txtWarrantyWebsite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyWebsite.Location = New System.Drawing.Point(424, 256)
        Me.txtWarrantyWebsite.Name = "txtWarrantyWebsite"
        Me.txtWarrantyWebsite.Size = New System.Drawing.Size(152, 23)
        Me.txtWarrantyWebsite.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(424, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 16)
        Me.Label7.TabIndex = 181
        Me.Label7.Text = "Notes"
        '
        'txtWarrantyNotes
        '
        Me.txtWarrantyNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyNotes.Location = New System.Drawing.Point(424, 120)
        Me.txtWarrantyNotes.Multiline = True
        Me.txtWarrantyNotes.Name = "txtWarrantyNotes"
        Me.txtWarrantyNotes.Size = New System.Drawing.Size(152, 111)
        Me.txtWarrantyNotes.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(424, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 16)
        Me.Label5.TabIndex = 179
        Me.Label5.Text = "State Tax #"
        '
        'txtWarrantyStateTaxNum
        '
        Me.txtWarrantyStateTaxNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyStateTaxNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyStateTaxNum.Location = New System.Drawing.Point(424, 72)
        Me.txtWarrantyStateTaxNum.Name = "txtWarrantyStateTaxNum"
        Me.txtWarrantyStateTaxNum.Size = New System.Drawing.Size(152, 23)
        Me.txtWarrantyStateTaxNum.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(424, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 177
        Me.Label4.Text = "Federal Tax # "
        '
        'txtWarrantyFederalTaxNum
        '
        Me.txtWarrantyFederalTaxNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyFederalTaxNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyFederalTaxNum.Location = New System.Drawing.Point(424, 24)
        Me.txtWarrantyFederalTaxNum.Name = "txtWarrantyFederalTaxNum"
        Me.txtWarrantyFederalTaxNum.Size = New System.Drawing.Size(152, 23)
        Me.txtWarrantyFederalTaxNum.TabIndex = 1
        '
        'cmdPrint
        '
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.Color.Blue
        Me.cmdPrint.Image = My.Resources.Printer
        Me.cmdPrint.Location = New System.Drawing.Point(580, 272)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(128, 56)
        Me.cmdPrint.TabIndex = 26
        Me.cmdPrint.Text = "Print Provider"
        Me.cmdPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 174
        Me.Label3.Text = "Address Cont. "
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 173
        Me.Label2.Text = "Company Name"
        '
        'txtWarrantyCompany
        '
        Me.txtWarrantyCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyCompany.Location = New System.Drawing.Point(8, 24)
        Me.txtWarrantyCompany.Name = "txtWarrantyCompany"
        Me.txtWarrantyCompany.Size = New System.Drawing.Size(408, 23)
        Me.txtWarrantyCompany.TabIndex = 0
        '
        'cmdDelete
        '
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Blue
        Me.cmdDelete.Image = My.Resources.Recycle_Bin_Full4
        Me.cmdDelete.Location = New System.Drawing.Point(580, 208)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(128, 56)
        Me.cmdDelete.TabIndex = 25
        Me.cmdDelete.Text = "Delete Provider"
        Me.cmdDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdOK
        '
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.Blue
        Me.cmdOK.Image = My.Resources.drive_disk
        Me.cmdOK.Location = New System.Drawing.Point(580, 8)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(128, 142)
        Me.cmdOK.TabIndex = 23
        Me.cmdOK.Text = "Add / Update Provider"
        Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(580, 328)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(128, 48)
        Me.cmdCancel.TabIndex = 27
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(144, 240)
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
        Me.Label26.Location = New System.Drawing.Point(8, 240)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 16)
        Me.Label26.TabIndex = 166
        Me.Label26.Text = "Office Number"
        '
        'txtWarrantyFax
        '
        Me.txtWarrantyFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyFax.Location = New System.Drawing.Point(144, 256)
        Me.txtWarrantyFax.Name = "txtWarrantyFax"
        Me.txtWarrantyFax.Size = New System.Drawing.Size(128, 23)
        Me.txtWarrantyFax.TabIndex = 13
        '
        'txtWarrantyPhone
        '
        Me.txtWarrantyPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyPhone.Location = New System.Drawing.Point(8, 256)
        Me.txtWarrantyPhone.Name = "txtWarrantyPhone"
        Me.txtWarrantyPhone.Size = New System.Drawing.Size(128, 23)
        Me.txtWarrantyPhone.TabIndex = 12
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(376, 56)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 16)
        Me.Label44.TabIndex = 163
        Me.Label44.Text = "Jr/Sr"
        '
        'txtWarrantyJrSr
        '
        Me.txtWarrantyJrSr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyJrSr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyJrSr.Location = New System.Drawing.Point(376, 72)
        Me.txtWarrantyJrSr.Name = "txtWarrantyJrSr"
        Me.txtWarrantyJrSr.Size = New System.Drawing.Size(40, 23)
        Me.txtWarrantyJrSr.TabIndex = 5
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(168, 56)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 16)
        Me.Label18.TabIndex = 161
        Me.Label18.Text = "MI"
        '
        'txtWarrantyMI
        '
        Me.txtWarrantyMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyMI.Location = New System.Drawing.Point(168, 72)
        Me.txtWarrantyMI.Name = "txtWarrantyMI"
        Me.txtWarrantyMI.Size = New System.Drawing.Size(40, 23)
        Me.txtWarrantyMI.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(8, 104)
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
        Me.Label23.Location = New System.Drawing.Point(280, 240)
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
        Me.Label29.Location = New System.Drawing.Point(328, 192)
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
        Me.Label38.Location = New System.Drawing.Point(264, 192)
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
        Me.Label39.Location = New System.Drawing.Point(8, 192)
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
        Me.Label40.Location = New System.Drawing.Point(8, 104)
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
        Me.Label42.Location = New System.Drawing.Point(216, 56)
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
        Me.Label43.Location = New System.Drawing.Point(8, 56)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(96, 16)
        Me.Label43.TabIndex = 152
        Me.Label43.Text = "First Name"
        '
        'txtWarrantyEmail
        '
        Me.txtWarrantyEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyEmail.Location = New System.Drawing.Point(280, 256)
        Me.txtWarrantyEmail.Name = "txtWarrantyEmail"
        Me.txtWarrantyEmail.Size = New System.Drawing.Size(136, 23)
        Me.txtWarrantyEmail.TabIndex = 14
        '
        'txtWarrantyPostal
        '
        Me.txtWarrantyPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyPostal.Location = New System.Drawing.Point(328, 208)
        Me.txtWarrantyPostal.Name = "txtWarrantyPostal"
        Me.txtWarrantyPostal.Size = New System.Drawing.Size(88, 23)
        Me.txtWarrantyPostal.TabIndex = 11
        '
        'txtWarrantyState
        '
        Me.txtWarrantyState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyState.Location = New System.Drawing.Point(264, 208)
        Me.txtWarrantyState.Name = "txtWarrantyState"
        Me.txtWarrantyState.Size = New System.Drawing.Size(56, 23)
        Me.txtWarrantyState.TabIndex = 10
        '
        'ttxtWarrantyCity
        '
        Me.ttxtWarrantyCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ttxtWarrantyCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttxtWarrantyCity.Location = New System.Drawing.Point(8, 208)
        Me.ttxtWarrantyCity.Name = "ttxtWarrantyCity"
        Me.ttxtWarrantyCity.Size = New System.Drawing.Size(248, 23)
        Me.ttxtWarrantyCity.TabIndex = 9
        '
        'txtWarrantyAddr2
        '
        Me.txtWarrantyAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyAddr2.Location = New System.Drawing.Point(8, 168)
        Me.txtWarrantyAddr2.Name = "txtWarrantyAddr2"
        Me.txtWarrantyAddr2.Size = New System.Drawing.Size(408, 23)
        Me.txtWarrantyAddr2.TabIndex = 8
        '
        'txtWarrantyAddr1
        '
        Me.txtWarrantyAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyAddr1.Location = New System.Drawing.Point(8, 120)
        Me.txtWarrantyAddr1.Name = "txtWarrantyAddr1"
        Me.txtWarrantyAddr1.Size = New System.Drawing.Size(408, 23)
        Me.txtWarrantyAddr1.TabIndex = 7
        '
        'txtWarrantyLast
        '
        Me.txtWarrantyLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyLast.Location = New System.Drawing.Point(216, 72)
        Me.txtWarrantyLast.Name = "txtWarrantyLast"
        Me.txtWarrantyLast.Size = New System.Drawing.Size(152, 23)
        Me.txtWarrantyLast.TabIndex = 4
        '
        'txtWarrantyFirst
        '
        Me.txtWarrantyFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyFirst.Location = New System.Drawing.Point(8, 72)
        Me.txtWarrantyFirst.Name = "txtWarrantyFirst"
        Me.txtWarrantyFirst.Size = New System.Drawing.Size(152, 23)
        Me.txtWarrantyFirst.TabIndex = 2
        '
        'pnEditWarranty2
        '
        Me.pnEditWarranty2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnEditWarranty2.Location = New System.Drawing.Point(0, 650)
        Me.pnEditWarranty2.Name = "pnEditWarranty2"
        Me.pnEditWarranty2.Size = New System.Drawing.Size(720, 24)
        Me.pnEditWarranty2.TabIndex = 1
        '
        'pnEditWarranty1
        '
        Me.pnEditWarranty1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnEditWarranty1.Location = New System.Drawing.Point(0, 0)
        Me.pnEditWarranty1.Name = "pnEditWarranty1"
        Me.pnEditWarranty1.Size = New System.Drawing.Size(720, 40)
        Me.pnEditWarranty1.TabIndex = 0
        '
        'frmWarrantyProviders
        '
        Me.ClientSize = New System.Drawing.Size(720, 674)
        Me.ControlBox = False
        Me.Controls.Add(Me.npAddEditWarranty)
        Me.Name = "frmWarrantyProviders"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Warranty Providers"
        Me.npAddEditWarranty.ResumeLayout(False)
        Me.pnEditWarranty3.ResumeLayout(False)
        Me.pnEditWarranty5.ResumeLayout(False)
        CType(Me.ugEditWarranty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnEditWarranty4.ResumeLayout(False)
        Me.pnEditWarranty4.PerformLayout()
        CType(Me.txtWarrantyTerm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWarrantyMileage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWarrantyCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWarrantyDeductible, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWarrantyRetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
