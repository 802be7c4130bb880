<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSDealTradeIns
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ilSDealType As System.Windows.Forms.ImageList
    Friend WithEvents npSTradeIns As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnSOffialFees2 As System.Windows.Forms.Panel
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents pnSOffialFees1 As System.Windows.Forms.Panel
    Friend WithEvents gbTradeIn1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdTrade1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdTrade2 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents txtACV2 As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtPayOff2 As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtTradeAllow2 As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtACV1 As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtPayOff1 As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtTradeAllow1 As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSDealTradeIns))
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.ilSDealType = New System.Windows.Forms.ImageList(Me.components)
        Me.npSTradeIns = New PureComponents.NicePanel.NicePanel()
        Me.pnSOffialFees2 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtACV2 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.txtPayOff2 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.txtTradeAllow2 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.cmdTrade2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.gbTradeIn1 = New System.Windows.Forms.GroupBox()
        Me.txtACV1 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.txtPayOff1 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.txtTradeAllow1 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.cmdTrade1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.pnSOffialFees1 = New System.Windows.Forms.Panel()
        Me.npSTradeIns.SuspendLayout()
        Me.pnSOffialFees2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtACV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayOff2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTradeAllow2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbTradeIn1.SuspendLayout()
        CType(Me.txtACV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayOff1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTradeAllow1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ilSDealType
        '
        Me.ilSDealType.ImageStream = CType(resources.GetObject("ilSDealType.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilSDealType.TransparentColor = System.Drawing.Color.Transparent
        Me.ilSDealType.Images.SetKeyName(0, "")
        Me.ilSDealType.Images.SetKeyName(1, "")
        '
        'npSTradeIns
        '
        Me.npSTradeIns.BackColor = System.Drawing.Color.Transparent
        Me.npSTradeIns.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.NoImage
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage3.Transparency = 50
        Me.npSTradeIns.ContainerImage = ContainerImage3
        Me.npSTradeIns.ContextMenuButton = False
        Me.npSTradeIns.Controls.Add(Me.pnSOffialFees2)
        Me.npSTradeIns.Controls.Add(Me.pnSOffialFees1)
        Me.npSTradeIns.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.NoImage
        HeaderImage4.Image = Nothing
        Me.npSTradeIns.FooterImage = HeaderImage4
        Me.npSTradeIns.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npSTradeIns.FooterVisible = False
        Me.npSTradeIns.ForeColor = System.Drawing.Color.Black
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.Briefcase
        HeaderImage1.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.npSTradeIns.HeaderImage = HeaderImage1
        Me.npSTradeIns.HeaderText = "Trade In (s)"
        Me.npSTradeIns.IsExpanded = True
        Me.npSTradeIns.Location = New System.Drawing.Point(0, 0)
        Me.npSTradeIns.Name = "npSTradeIns"
        Me.npSTradeIns.OriginalFooterVisible = False
        Me.npSTradeIns.OriginalHeight = 0
        Me.npSTradeIns.Resizable = False
        Me.npSTradeIns.Size = New System.Drawing.Size(462, 322)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Double
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Fill
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.LeftRight
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Cascade
        PanelStyle3.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.FullMiddle
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle3.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.TopBottom
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle3.HeaderStyle = PanelHeaderStyle2
        Me.npSTradeIns.Style = PanelStyle3
        Me.npSTradeIns.TabIndex = 3
        '
        'pnSOffialFees2
        '
        Me.pnSOffialFees2.Controls.Add(Me.GroupBox1)
        Me.pnSOffialFees2.Controls.Add(Me.gbTradeIn1)
        Me.pnSOffialFees2.Controls.Add(Me.cmdOK)
        Me.pnSOffialFees2.Controls.Add(Me.cmdCancel)
        Me.pnSOffialFees2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnSOffialFees2.Location = New System.Drawing.Point(0, 24)
        Me.pnSOffialFees2.Name = "pnSOffialFees2"
        Me.pnSOffialFees2.Size = New System.Drawing.Size(462, 298)
        Me.pnSOffialFees2.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtACV2)
        Me.GroupBox1.Controls.Add(Me.txtPayOff2)
        Me.GroupBox1.Controls.Add(Me.txtTradeAllow2)
        Me.GroupBox1.Controls.Add(Me.cmdTrade2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 128)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 104)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Trade In 2"
        '
        'txtACV2
        '
        Me.txtACV2.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtACV2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.txtACV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACV2.Location = New System.Drawing.Point(176, 72)
        Me.txtACV2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtACV2.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtACV2.Name = "txtACV2"
        Me.txtACV2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtACV2.Size = New System.Drawing.Size(112, 22)
        Me.txtACV2.TabIndex = 106
        '
        'txtPayOff2
        '
        Me.txtPayOff2.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtPayOff2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.txtPayOff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPayOff2.Location = New System.Drawing.Point(176, 48)
        Me.txtPayOff2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPayOff2.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtPayOff2.Name = "txtPayOff2"
        Me.txtPayOff2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPayOff2.Size = New System.Drawing.Size(112, 22)
        Me.txtPayOff2.TabIndex = 105
        '
        'txtTradeAllow2
        '
        Me.txtTradeAllow2.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTradeAllow2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.txtTradeAllow2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTradeAllow2.Location = New System.Drawing.Point(176, 24)
        Me.txtTradeAllow2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTradeAllow2.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtTradeAllow2.Name = "txtTradeAllow2"
        Me.txtTradeAllow2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTradeAllow2.Size = New System.Drawing.Size(112, 22)
        Me.txtTradeAllow2.TabIndex = 104
        '
        'cmdTrade2
        '
        Me.cmdTrade2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdTrade2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdTrade2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTrade2.ForeColor = System.Drawing.Color.Blue
        Me.cmdTrade2.Image = My.Resources.Resources.folder_edit
        Me.cmdTrade2.Location = New System.Drawing.Point(296, 24)
        Me.cmdTrade2.Name = "cmdTrade2"
        Me.cmdTrade2.Size = New System.Drawing.Size(128, 72)
        Me.cmdTrade2.TabIndex = 3
        Me.cmdTrade2.Text = "Add / Edit Trade In #2"
        Me.cmdTrade2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdTrade2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 24)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "ACV"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 24)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "PayOff"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 24)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Trade Allowance"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbTradeIn1
        '
        Me.gbTradeIn1.Controls.Add(Me.txtACV1)
        Me.gbTradeIn1.Controls.Add(Me.txtPayOff1)
        Me.gbTradeIn1.Controls.Add(Me.txtTradeAllow1)
        Me.gbTradeIn1.Controls.Add(Me.cmdTrade1)
        Me.gbTradeIn1.Controls.Add(Me.Label3)
        Me.gbTradeIn1.Controls.Add(Me.Label2)
        Me.gbTradeIn1.Controls.Add(Me.Label1)
        Me.gbTradeIn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTradeIn1.Location = New System.Drawing.Point(16, 16)
        Me.gbTradeIn1.Name = "gbTradeIn1"
        Me.gbTradeIn1.Size = New System.Drawing.Size(432, 104)
        Me.gbTradeIn1.TabIndex = 0
        Me.gbTradeIn1.TabStop = False
        Me.gbTradeIn1.Text = "Trade In 1"
        '
        'txtACV1
        '
        Me.txtACV1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtACV1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.txtACV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACV1.Location = New System.Drawing.Point(176, 72)
        Me.txtACV1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtACV1.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtACV1.Name = "txtACV1"
        Me.txtACV1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtACV1.Size = New System.Drawing.Size(112, 22)
        Me.txtACV1.TabIndex = 106
        '
        'txtPayOff1
        '
        Me.txtPayOff1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtPayOff1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.txtPayOff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPayOff1.Location = New System.Drawing.Point(176, 48)
        Me.txtPayOff1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPayOff1.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtPayOff1.Name = "txtPayOff1"
        Me.txtPayOff1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPayOff1.Size = New System.Drawing.Size(112, 22)
        Me.txtPayOff1.TabIndex = 105
        '
        'txtTradeAllow1
        '
        Me.txtTradeAllow1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTradeAllow1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.txtTradeAllow1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTradeAllow1.Location = New System.Drawing.Point(176, 24)
        Me.txtTradeAllow1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTradeAllow1.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtTradeAllow1.Name = "txtTradeAllow1"
        Me.txtTradeAllow1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTradeAllow1.Size = New System.Drawing.Size(112, 22)
        Me.txtTradeAllow1.TabIndex = 104
        '
        'cmdTrade1
        '
        Me.cmdTrade1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdTrade1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdTrade1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTrade1.ForeColor = System.Drawing.Color.Blue
        Me.cmdTrade1.Image = My.Resources.Resources.folder_edit
        Me.cmdTrade1.Location = New System.Drawing.Point(296, 24)
        Me.cmdTrade1.Name = "cmdTrade1"
        Me.cmdTrade1.Size = New System.Drawing.Size(128, 72)
        Me.cmdTrade1.TabIndex = 3
        Me.cmdTrade1.Text = "Add / Edit Trade In #1"
        Me.cmdTrade1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdTrade1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 24)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "ACV"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 24)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "PayOff"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Trade Allowance"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdOK
        '
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.Blue
        Me.cmdOK.Image = My.Resources.Resources.drive_disk
        Me.cmdOK.Location = New System.Drawing.Point(168, 240)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(128, 48)
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "Save Trade In"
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
        Me.cmdCancel.Location = New System.Drawing.Point(312, 240)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(128, 48)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'pnSOffialFees1
        '
        Me.pnSOffialFees1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnSOffialFees1.Location = New System.Drawing.Point(0, 0)
        Me.pnSOffialFees1.Name = "pnSOffialFees1"
        Me.pnSOffialFees1.Size = New System.Drawing.Size(462, 24)
        Me.pnSOffialFees1.TabIndex = 1
        '
        'frmSDealTradeIns
        '
        Me.ClientSize = New System.Drawing.Size(462, 322)
        Me.ControlBox = False
        Me.Controls.Add(Me.npSTradeIns)
        Me.Name = "frmSDealTradeIns"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Trade In (s)"
        Me.npSTradeIns.ResumeLayout(False)
        Me.pnSOffialFees2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.txtACV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayOff2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTradeAllow2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbTradeIn1.ResumeLayout(False)
        CType(Me.txtACV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayOff1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTradeAllow1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
