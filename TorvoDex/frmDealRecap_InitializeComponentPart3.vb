Partial Class frmDealRecap
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDealRecap))
        Dim ContainerImage7 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage11 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage12 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle7 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle7 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle13 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle14 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtACVPaidOther.ReadOnly = True
        Me.txtACVPaidOther.Size = New System.Drawing.Size(104, 23)
        Me.txtACVPaidOther.TabIndex = 24
        Me.txtACVPaidOther.TabStop = False
        Me.txtACVPaidOther.Text = "$0.00"
        Me.txtACVPaidOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 241)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 24)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Paid to Other's"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(5, 183)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 24)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "Trade In(s) 2"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtACVAcces
        '
        Me.txtACVAcces.BackColor = System.Drawing.Color.Blue
        Me.txtACVAcces.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtACVAcces.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtACVAcces.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACVAcces.ForeColor = System.Drawing.Color.White
        Me.txtACVAcces.Location = New System.Drawing.Point(133, 212)
        Me.txtACVAcces.Name = "txtACVAcces"
        Me.txtACVAcces.ReadOnly = True
        Me.txtACVAcces.Size = New System.Drawing.Size(104, 23)
        Me.txtACVAcces.TabIndex = 21
        Me.txtACVAcces.TabStop = False
        Me.txtACVAcces.Text = "$0.00"
        Me.txtACVAcces.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 212)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 24)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Accessories"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel17
        '
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(768, 26)
        Me.Panel17.TabIndex = 0
        '
        'Panel9
        '
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(768, 567)
        Me.Panel9.TabIndex = 0
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.npDealCommission)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(768, 567)
        '
        'npDealCommission
        '
        Me.npDealCommission.BackColor = System.Drawing.Color.Transparent
        Me.npDealCommission.CollapseButton = False
        ContainerImage7.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage7.Image = Nothing
        ContainerImage7.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage7.Transparency = 50
        Me.npDealCommission.ContainerImage = ContainerImage7
        Me.npDealCommission.ContextMenuButton = False
        Me.npDealCommission.Controls.Add(Me.Panel20)
        Me.npDealCommission.Controls.Add(Me.Panel19)
        Me.npDealCommission.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage11.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage11.Image = Nothing
        Me.npDealCommission.FooterImage = HeaderImage11
        Me.npDealCommission.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npDealCommission.FooterVisible = False
        Me.npDealCommission.ForeColor = System.Drawing.Color.Black
        HeaderImage12.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage12.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.npDealCommission.HeaderImage = HeaderImage12
        Me.npDealCommission.HeaderText = "Commisssion"
        Me.npDealCommission.IsExpanded = True
        Me.npDealCommission.Location = New System.Drawing.Point(0, 0)
        Me.npDealCommission.Name = "npDealCommission"
        Me.npDealCommission.OriginalFooterVisible = False
        Me.npDealCommission.OriginalHeight = 0
        Me.npDealCommission.Resizable = False
        Me.npDealCommission.Size = New System.Drawing.Size(768, 567)
        ContainerStyle7.BackColor = System.Drawing.SystemColors.ActiveBorder
        ContainerStyle7.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle7.BorderColor = System.Drawing.Color.Gray
        ContainerStyle7.BorderStyle = PureComponents.NicePanel.BorderStyle.Single
        ContainerStyle7.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle7.FadeColor = System.Drawing.SystemColors.ActiveBorder
        ContainerStyle7.FillStyle = PureComponents.NicePanel.FillStyle.TiledImage
        ContainerStyle7.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle7.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle7.ForeColor = System.Drawing.Color.Black
        ContainerStyle7.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle7.ContainerStyle = ContainerStyle7
        PanelHeaderStyle13.BackColor = System.Drawing.Color.Gray
        PanelHeaderStyle13.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle13.FadeColor = System.Drawing.Color.LightGray
        PanelHeaderStyle13.FillStyle = PureComponents.NicePanel.FillStyle.GradientBackward
        PanelHeaderStyle13.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle13.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle13.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle13.ForeColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle13.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle7.FooterStyle = PanelHeaderStyle13
        PanelHeaderStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        PanelHeaderStyle14.ButtonColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle14.FadeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        PanelHeaderStyle14.FillStyle = PureComponents.NicePanel.FillStyle.GradientForeward
        PanelHeaderStyle14.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle14.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle14.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle14.ForeColor = System.Drawing.Color.WhiteSmoke
        PanelHeaderStyle14.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle7.HeaderStyle = PanelHeaderStyle14
        Me.npDealCommission.Style = PanelStyle7
        Me.npDealCommission.TabIndex = 5
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel20.Controls.Add(Me.GroupBox2)
        Me.Panel20.Controls.Add(Me.GroupBox1)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(0, 26)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(768, 541)
        Me.Panel20.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdCalcCloser2)
        Me.GroupBox2.Controls.Add(Me.cmdCalcCloser1)
        Me.GroupBox2.Controls.Add(Me.cmdCalcSales2)
        Me.GroupBox2.Controls.Add(Me.cmdCalcSales1)
        Me.GroupBox2.Controls.Add(Me.txtCommCloser2)
        Me.GroupBox2.Controls.Add(Me.txtCommCloser1)
        Me.GroupBox2.Controls.Add(Me.txtCommSalesRep2)
        Me.GroupBox2.Controls.Add(Me.txtCommSalesRep1)
        Me.GroupBox2.Controls.Add(Me.txtCommFlatCloser2)
        Me.GroupBox2.Controls.Add(Me.txtCommFlatCloser1)
        Me.GroupBox2.Controls.Add(Me.txtCommFlatSalesRep2)
        Me.GroupBox2.Controls.Add(Me.txtCommFlatSalesRep1)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.txtCommAmtTotal)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.txtCommAmtSalesRep1)
        Me.GroupBox2.Controls.Add(Me.txtCommAmtCloser2)
        Me.GroupBox2.Controls.Add(Me.txtCommAmtCloser1)
        Me.GroupBox2.Controls.Add(Me.txtCommAmtSalesRep2)
        Me.GroupBox2.Controls.Add(Me.cboCloser2)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.cboCloser1)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.cboSalesRep2)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.cboSalesRep1)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(757, 198)
        Me.GroupBox2.TabIndex = 100
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sales Commission"
        '
        'cmdCalcCloser2
        '
        Me.cmdCalcCloser2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCalcCloser2.FlatAppearance.BorderSize = 0
        Me.cmdCalcCloser2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCalcCloser2.ForeColor = System.Drawing.Color.Blue
        Me.cmdCalcCloser2.Location = New System.Drawing.Point(375, 131)
        Me.cmdCalcCloser2.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCalcCloser2.Name = "cmdCalcCloser2"
        Me.cmdCalcCloser2.Size = New System.Drawing.Size(32, 23)
        Me.cmdCalcCloser2.TabIndex = 206
        Me.cmdCalcCloser2.Text = "$"
        '
        'cmdCalcCloser1
        '
        Me.cmdCalcCloser1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCalcCloser1.FlatAppearance.BorderSize = 0
        Me.cmdCalcCloser1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCalcCloser1.ForeColor = System.Drawing.Color.Blue
        Me.cmdCalcCloser1.Location = New System.Drawing.Point(375, 102)
        Me.cmdCalcCloser1.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCalcCloser1.Name = "cmdCalcCloser1"
        Me.cmdCalcCloser1.Size = New System.Drawing.Size(32, 23)
        Me.cmdCalcCloser1.TabIndex = 205
        Me.cmdCalcCloser1.Text = "$"
        '
        'cmdCalcSales2
        '
        Me.cmdCalcSales2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCalcSales2.FlatAppearance.BorderSize = 0
        Me.cmdCalcSales2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCalcSales2.ForeColor = System.Drawing.Color.Blue
        Me.cmdCalcSales2.Location = New System.Drawing.Point(375, 73)
        Me.cmdCalcSales2.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCalcSales2.Name = "cmdCalcSales2"
        Me.cmdCalcSales2.Size = New System.Drawing.Size(32, 23)
        Me.cmdCalcSales2.TabIndex = 204
        Me.cmdCalcSales2.Text = "$"
        '
        'cmdCalcSales1
        '
        Me.cmdCalcSales1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCalcSales1.FlatAppearance.BorderSize = 0
        Me.cmdCalcSales1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCalcSales1.ForeColor = System.Drawing.Color.Blue
        Me.cmdCalcSales1.Location = New System.Drawing.Point(375, 44)
        Me.cmdCalcSales1.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCalcSales1.Name = "cmdCalcSales1"
        Me.cmdCalcSales1.Size = New System.Drawing.Size(32, 23)
        Me.cmdCalcSales1.TabIndex = 203
        Me.cmdCalcSales1.Text = "$"
        '
        'txtCommCloser2
        '
        Me.txtCommCloser2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommCloser2.FormatString = ""
        Me.txtCommCloser2.Location = New System.Drawing.Point(410, 130)
        Me.txtCommCloser2.MaskInput = "nnn.nnn%"
        Me.txtCommCloser2.Name = "txtCommCloser2"
        Me.txtCommCloser2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCommCloser2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommCloser2.Size = New System.Drawing.Size(104, 24)
        Me.txtCommCloser2.TabIndex = 10
        '
        'txtCommCloser1
        '
        Me.txtCommCloser1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommCloser1.FormatString = ""
        Me.txtCommCloser1.Location = New System.Drawing.Point(410, 102)
        Me.txtCommCloser1.MaskInput = "nnn.nnn%"
        Me.txtCommCloser1.Name = "txtCommCloser1"
        Me.txtCommCloser1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCommCloser1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommCloser1.Size = New System.Drawing.Size(104, 24)
        Me.txtCommCloser1.TabIndex = 7
        '
        'txtCommSalesRep2
        '
        Me.txtCommSalesRep2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommSalesRep2.FormatString = ""
        Me.txtCommSalesRep2.Location = New System.Drawing.Point(410, 73)
        Me.txtCommSalesRep2.MaskInput = "nnn.nnn%"
        Me.txtCommSalesRep2.Name = "txtCommSalesRep2"
        Me.txtCommSalesRep2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCommSalesRep2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommSalesRep2.Size = New System.Drawing.Size(104, 24)
        Me.txtCommSalesRep2.TabIndex = 4
        '
        'txtCommSalesRep1
        '
        Me.txtCommSalesRep1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommSalesRep1.FormatString = ""
        Me.txtCommSalesRep1.Location = New System.Drawing.Point(410, 43)
        Me.txtCommSalesRep1.MaskInput = "nnn.nnn%"
        Me.txtCommSalesRep1.Name = "txtCommSalesRep1"
        Me.txtCommSalesRep1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCommSalesRep1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommSalesRep1.Size = New System.Drawing.Size(104, 24)
        Me.txtCommSalesRep1.TabIndex = 1
        '
        'txtCommFlatCloser2
        '
        Me.txtCommFlatCloser2.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Me.txtCommFlatCloser2.AlwaysInEditMode = True
        Me.txtCommFlatCloser2.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtCommFlatCloser2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtCommFlatCloser2.FlatMode = True
        Me.txtCommFlatCloser2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommFlatCloser2.Location = New System.Drawing.Point(520, 131)
        Me.txtCommFlatCloser2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCommFlatCloser2.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtCommFlatCloser2.Name = "txtCommFlatCloser2"
        Me.txtCommFlatCloser2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommFlatCloser2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCommFlatCloser2.Size = New System.Drawing.Size(104, 22)
        Me.txtCommFlatCloser2.TabIndex = 11
        '
        'txtCommFlatCloser1
        '
        Me.txtCommFlatCloser1.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Me.txtCommFlatCloser1.AlwaysInEditMode = True
        Me.txtCommFlatCloser1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtCommFlatCloser1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtCommFlatCloser1.FlatMode = True
        Me.txtCommFlatCloser1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommFlatCloser1.Location = New System.Drawing.Point(520, 102)
        Me.txtCommFlatCloser1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCommFlatCloser1.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtCommFlatCloser1.Name = "txtCommFlatCloser1"
        Me.txtCommFlatCloser1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommFlatCloser1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCommFlatCloser1.Size = New System.Drawing.Size(104, 22)
        Me.txtCommFlatCloser1.TabIndex = 8
        '
        'txtCommFlatSalesRep2
        '
        Me.txtCommFlatSalesRep2.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Me.txtCommFlatSalesRep2.AlwaysInEditMode = True
        Me.txtCommFlatSalesRep2.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtCommFlatSalesRep2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtCommFlatSalesRep2.FlatMode = True
        Me.txtCommFlatSalesRep2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommFlatSalesRep2.Location = New System.Drawing.Point(520, 72)
        Me.txtCommFlatSalesRep2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCommFlatSalesRep2.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtCommFlatSalesRep2.Name = "txtCommFlatSalesRep2"
        Me.txtCommFlatSalesRep2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommFlatSalesRep2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCommFlatSalesRep2.Size = New System.Drawing.Size(104, 22)
        Me.txtCommFlatSalesRep2.TabIndex = 5
        '
        'txtCommFlatSalesRep1
        '
        Me.txtCommFlatSalesRep1.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Me.txtCommFlatSalesRep1.AlwaysInEditMode = True
        Me.txtCommFlatSalesRep1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtCommFlatSalesRep1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtCommFlatSalesRep1.FlatMode = True
        Me.txtCommFlatSalesRep1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommFlatSalesRep1.Location = New System.Drawing.Point(520, 43)
        Me.txtCommFlatSalesRep1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCommFlatSalesRep1.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtCommFlatSalesRep1.Name = "txtCommFlatSalesRep1"
        Me.txtCommFlatSalesRep1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommFlatSalesRep1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCommFlatSalesRep1.Size = New System.Drawing.Size(104, 22)
        Me.txtCommFlatSalesRep1.TabIndex = 2
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(410, 169)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(214, 24)
        Me.Label55.TabIndex = 202
        Me.Label55.Text = "Total Sales Commission"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(410, 160)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(324, 5)
        Me.Label54.TabIndex = 201
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCommAmtTotal
        '
        Me.txtCommAmtTotal.BackColor = System.Drawing.Color.Blue
        Me.txtCommAmtTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCommAmtTotal.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCommAmtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommAmtTotal.ForeColor = System.Drawing.Color.White
        Me.txtCommAmtTotal.Location = New System.Drawing.Point(630, 169)
        Me.txtCommAmtTotal.Name = "txtCommAmtTotal"
        Me.txtCommAmtTotal.ReadOnly = True
        Me.txtCommAmtTotal.Size = New System.Drawing.Size(104, 23)
        Me.txtCommAmtTotal.TabIndex = 200
        Me.txtCommAmtTotal.TabStop = False
        Me.txtCommAmtTotal.Text = "$0.00"
        Me.txtCommAmtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(520, 10)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(101, 24)
        Me.Label53.TabIndex = 199
        Me.Label53.Text = "Flat Amount"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(627, 11)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(104, 24)
        Me.Label51.TabIndex = 194
        Me.Label51.Text = "Amount"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(423, 10)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(73, 24)
        Me.Label52.TabIndex = 193
        Me.Label52.Text = "Comm %"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCommAmtSalesRep1
        '
        Me.txtCommAmtSalesRep1.BackColor = System.Drawing.Color.Blue
        Me.txtCommAmtSalesRep1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCommAmtSalesRep1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCommAmtSalesRep1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommAmtSalesRep1.ForeColor = System.Drawing.Color.White
        Me.txtCommAmtSalesRep1.Location = New System.Drawing.Point(630, 44)
        Me.txtCommAmtSalesRep1.Name = "txtCommAmtSalesRep1"
        Me.txtCommAmtSalesRep1.ReadOnly = True
        Me.txtCommAmtSalesRep1.Size = New System.Drawing.Size(104, 23)
        Me.txtCommAmtSalesRep1.TabIndex = 192
        Me.txtCommAmtSalesRep1.TabStop = False
        Me.txtCommAmtSalesRep1.Text = "$0.00"
        Me.txtCommAmtSalesRep1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCommAmtCloser2
        '
        Me.txtCommAmtCloser2.BackColor = System.Drawing.Color.Blue
        Me.txtCommAmtCloser2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCommAmtCloser2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCommAmtCloser2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommAmtCloser2.ForeColor = System.Drawing.Color.White
        Me.txtCommAmtCloser2.Location = New System.Drawing.Point(630, 131)
        Me.txtCommAmtCloser2.Name = "txtCommAmtCloser2"
        Me.txtCommAmtCloser2.ReadOnly = True
        Me.txtCommAmtCloser2.Size = New System.Drawing.Size(104, 23)
        Me.txtCommAmtCloser2.TabIndex = 191
        Me.txtCommAmtCloser2.TabStop = False
        Me.txtCommAmtCloser2.Text = "$0.00"
        Me.txtCommAmtCloser2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCommAmtCloser1
        '
        Me.txtCommAmtCloser1.BackColor = System.Drawing.Color.Blue
        Me.txtCommAmtCloser1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCommAmtCloser1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCommAmtCloser1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommAmtCloser1.ForeColor = System.Drawing.Color.White
        Me.txtCommAmtCloser1.Location = New System.Drawing.Point(630, 102)
        Me.txtCommAmtCloser1.Name = "txtCommAmtCloser1"
        Me.txtCommAmtCloser1.ReadOnly = True
        Me.txtCommAmtCloser1.Size = New System.Drawing.Size(104, 23)
        Me.txtCommAmtCloser1.TabIndex = 190
        Me.txtCommAmtCloser1.TabStop = False
        Me.txtCommAmtCloser1.Text = "$0.00"
        Me.txtCommAmtCloser1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCommAmtSalesRep2
        '
        Me.txtCommAmtSalesRep2.BackColor = System.Drawing.Color.Blue
        Me.txtCommAmtSalesRep2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCommAmtSalesRep2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCommAmtSalesRep2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommAmtSalesRep2.ForeColor = System.Drawing.Color.White
        Me.txtCommAmtSalesRep2.Location = New System.Drawing.Point(630, 73)
        Me.txtCommAmtSalesRep2.Name = "txtCommAmtSalesRep2"
        Me.txtCommAmtSalesRep2.ReadOnly = True
        Me.txtCommAmtSalesRep2.Size = New System.Drawing.Size(104, 23)
        Me.txtCommAmtSalesRep2.TabIndex = 189
        Me.txtCommAmtSalesRep2.TabStop = False
        Me.txtCommAmtSalesRep2.Text = "$0.00"
        Me.txtCommAmtSalesRep2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboCloser2
        '
        Me.cboCloser2.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance70.BackColor = System.Drawing.Color.White
        Me.cboCloser2.DisplayLayout.Appearance = Appearance70
        Me.cboCloser2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboCloser2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboCloser2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance71.BackColor = System.Drawing.Color.Transparent
        Me.cboCloser2.DisplayLayout.Override.CardAreaAppearance = Appearance71
        Me.cboCloser2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboCloser2.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance72.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance72.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance72.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance72.FontData.BoldAsString = "True"
        Appearance72.FontData.Name = "Arial"
        Appearance72.FontData.SizeInPoints = 10.0!
        Appearance72.ForeColor = System.Drawing.Color.White
        Appearance72.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboCloser2.DisplayLayout.Override.HeaderAppearance = Appearance72
        Me.cboCloser2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance73.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance73.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance73.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCloser2.DisplayLayout.Override.RowSelectorAppearance = Appearance73
        Appearance74.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance74.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance74.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCloser2.DisplayLayout.Override.SelectedRowAppearance = Appearance74
        Me.cboCloser2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCloser2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCloser2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboCloser2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboCloser2.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboCloser2.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboCloser2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboCloser2.DisplayMember = ""
        Me.cboCloser2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboCloser2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCloser2.Location = New System.Drawing.Point(135, 133)
        Me.cboCloser2.Name = "cboCloser2"
        Me.cboCloser2.Size = New System.Drawing.Size(233, 24)
        Me.cboCloser2.TabIndex = 9
        Me.cboCloser2.ValueMember = ""
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(6, 133)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(121, 24)
        Me.Label50.TabIndex = 183
        Me.Label50.Text = "Closer 2"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboCloser1
        '
        Me.cboCloser1.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance75.BackColor = System.Drawing.Color.White
        Me.cboCloser1.DisplayLayout.Appearance = Appearance75
        Me.cboCloser1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboCloser1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboCloser1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance76.BackColor = System.Drawing.Color.Transparent
        Me.cboCloser1.DisplayLayout.Override.CardAreaAppearance = Appearance76
        Me.cboCloser1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboCloser1.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance77.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance77.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance77.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance77.FontData.BoldAsString = "True"
        Appearance77.FontData.Name = "Arial"
        Appearance77.FontData.SizeInPoints = 10.0!
        Appearance77.ForeColor = System.Drawing.Color.White
        Appearance77.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboCloser1.DisplayLayout.Override.HeaderAppearance = Appearance77
        Me.cboCloser1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance78.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance78.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance78.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCloser1.DisplayLayout.Override.RowSelectorAppearance = Appearance78
        Appearance67.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance67.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance67.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCloser1.DisplayLayout.Override.SelectedRowAppearance = Appearance67
        Me.cboCloser1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCloser1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCloser1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboCloser1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboCloser1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboCloser1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboCloser1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboCloser1.DisplayMember = ""
        Me.cboCloser1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboCloser1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCloser1.Location = New System.Drawing.Point(135, 103)
        Me.cboCloser1.Name = "cboCloser1"
        Me.cboCloser1.Size = New System.Drawing.Size(233, 24)
        Me.cboCloser1.TabIndex = 6
        Me.cboCloser1.ValueMember = ""
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(6, 103)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(121, 24)
        Me.Label49.TabIndex = 181
        Me.Label49.Text = "Closer 1"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSalesRep2
        '
        Me.cboSalesRep2.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance79.BackColor = System.Drawing.Color.White
        Me.cboSalesRep2.DisplayLayout.Appearance = Appearance79
        Me.cboSalesRep2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboSalesRep2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboSalesRep2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance80.BackColor = System.Drawing.Color.Transparent
        Me.cboSalesRep2.DisplayLayout.Override.CardAreaAppearance = Appearance80
        Me.cboSalesRep2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboSalesRep2.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance81.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance81.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance81.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance81.FontData.BoldAsString = "True"
        Appearance81.FontData.Name = "Arial"
        Appearance81.FontData.SizeInPoints = 10.0!
        Appearance81.ForeColor = System.Drawing.Color.White
        Appearance81.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboSalesRep2.DisplayLayout.Override.HeaderAppearance = Appearance81
        Me.cboSalesRep2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance82.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance82.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance82.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboSalesRep2.DisplayLayout.Override.RowSelectorAppearance = Appearance82
        Appearance83.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance83.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance83.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboSalesRep2.DisplayLayout.Override.SelectedRowAppearance = Appearance83
        Me.cboSalesRep2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboSalesRep2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboSalesRep2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboSalesRep2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboSalesRep2.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboSalesRep2.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboSalesRep2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboSalesRep2.DisplayMember = ""
        Me.cboSalesRep2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboSalesRep2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSalesRep2.Location = New System.Drawing.Point(135, 73)
        Me.cboSalesRep2.Name = "cboSalesRep2"
        Me.cboSalesRep2.Size = New System.Drawing.Size(233, 24)
        Me.cboSalesRep2.TabIndex = 3
        Me.cboSalesRep2.ValueMember = ""
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(6, 73)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(121, 24)
        Me.Label48.TabIndex = 179
        Me.Label48.Text = "Sales Rep 2"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSalesRep1
        '
        Me.cboSalesRep1.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance84.BackColor = System.Drawing.Color.White
        Me.cboSalesRep1.DisplayLayout.Appearance = Appearance84
        Me.cboSalesRep1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboSalesRep1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboSalesRep1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance85.BackColor = System.Drawing.Color.Transparent
        Me.cboSalesRep1.DisplayLayout.Override.CardAreaAppearance = Appearance85
        Me.cboSalesRep1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboSalesRep1.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance86.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance86.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance86.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance86.FontData.BoldAsString = "True"
        Appearance86.FontData.Name = "Arial"
        Appearance86.FontData.SizeInPoints = 10.0!
        Appearance86.ForeColor = System.Drawing.Color.White
        Appearance86.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboSalesRep1.DisplayLayout.Override.HeaderAppearance = Appearance86
        Me.cboSalesRep1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance87.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance87.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance87.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboSalesRep1.DisplayLayout.Override.RowSelectorAppearance = Appearance87
        Appearance115.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance115.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance115.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboSalesRep1.DisplayLayout.Override.SelectedRowAppearance = Appearance115
        Me.cboSalesRep1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboSalesRep1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboSalesRep1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboSalesRep1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboSalesRep1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboSalesRep1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboSalesRep1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboSalesRep1.DisplayMember = ""
        Me.cboSalesRep1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboSalesRep1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSalesRep1.Location = New System.Drawing.Point(135, 43)
    End Sub

End Class
