Partial Class frmCustomerCreditReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerCreditReport))
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        '
        'txtBuyConJrSr
        '
        Me.txtBuyConJrSr.Name = "txtBuyConJrSr"
        Me.txtBuyConJrSr.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyConJrSr.TabIndex = 3
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(168, 19)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 16)
        Me.Label18.TabIndex = 64
        Me.Label18.Text = "MI"
        '
        'txtBuyConMI
        '
        Me.txtBuyConMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyConMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyConMI.Location = New System.Drawing.Point(168, 35)
        Me.txtBuyConMI.Name = "txtBuyConMI"
        Me.txtBuyConMI.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyConMI.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(550, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 16)
        Me.Label22.TabIndex = 59
        Me.Label22.Text = "Drivers License"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(550, 59)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(96, 16)
        Me.Label29.TabIndex = 54
        Me.Label29.Text = "Postal"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(486, 59)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 16)
        Me.Label38.TabIndex = 53
        Me.Label38.Text = "State"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(326, 59)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 16)
        Me.Label39.TabIndex = 52
        Me.Label39.Text = "City"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(8, 60)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(192, 16)
        Me.Label40.TabIndex = 51
        Me.Label40.Text = "Current Address"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(216, 19)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(144, 16)
        Me.Label42.TabIndex = 49
        Me.Label42.Text = "Last Name or Company"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(8, 19)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(96, 16)
        Me.Label43.TabIndex = 48
        Me.Label43.Text = "First Name"
        '
        'txtBuyConDLNo
        '
        Me.txtBuyConDLNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyConDLNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyConDLNo.Location = New System.Drawing.Point(550, 35)
        Me.txtBuyConDLNo.Name = "txtBuyConDLNo"
        Me.txtBuyConDLNo.Size = New System.Drawing.Size(120, 23)
        Me.txtBuyConDLNo.TabIndex = 5
        '
        'txtBuyCurPostal
        '
        Me.txtBuyCurPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyCurPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyCurPostal.Location = New System.Drawing.Point(550, 75)
        Me.txtBuyCurPostal.Name = "txtBuyCurPostal"
        Me.txtBuyCurPostal.Size = New System.Drawing.Size(88, 23)
        Me.txtBuyCurPostal.TabIndex = 11
        '
        'txtBuyCurState
        '
        Me.txtBuyCurState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyCurState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyCurState.Location = New System.Drawing.Point(486, 75)
        Me.txtBuyCurState.Name = "txtBuyCurState"
        Me.txtBuyCurState.Size = New System.Drawing.Size(56, 23)
        Me.txtBuyCurState.TabIndex = 10
        '
        'txtBuyCurCity
        '
        Me.txtBuyCurCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyCurCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyCurCity.Location = New System.Drawing.Point(326, 75)
        Me.txtBuyCurCity.Name = "txtBuyCurCity"
        Me.txtBuyCurCity.Size = New System.Drawing.Size(152, 23)
        Me.txtBuyCurCity.TabIndex = 9
        '
        'txtBuyCurAddr1
        '
        Me.txtBuyCurAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyCurAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyCurAddr1.Location = New System.Drawing.Point(8, 76)
        Me.txtBuyCurAddr1.Name = "txtBuyCurAddr1"
        Me.txtBuyCurAddr1.Size = New System.Drawing.Size(312, 23)
        Me.txtBuyCurAddr1.TabIndex = 8
        '
        'txtBuyConLast
        '
        Me.txtBuyConLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyConLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyConLast.Location = New System.Drawing.Point(216, 35)
        Me.txtBuyConLast.Name = "txtBuyConLast"
        Me.txtBuyConLast.Size = New System.Drawing.Size(152, 23)
        Me.txtBuyConLast.TabIndex = 2
        '
        'txtBuyConFirst
        '
        Me.txtBuyConFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyConFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyConFirst.Location = New System.Drawing.Point(8, 35)
        Me.txtBuyConFirst.Name = "txtBuyConFirst"
        Me.txtBuyConFirst.Size = New System.Drawing.Size(152, 23)
        Me.txtBuyConFirst.TabIndex = 0
        '
        'Panel17
        '
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(863, 32)
        Me.Panel17.TabIndex = 0
        '
        'Panel9
        '
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(863, 568)
        Me.Panel9.TabIndex = 0
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.npCoBuyer)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(863, 568)
        '
        'npCoBuyer
        '
        Me.npCoBuyer.BackColor = System.Drawing.Color.Transparent
        Me.npCoBuyer.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Actual
        ContainerImage1.Transparency = 50
        Me.npCoBuyer.ContainerImage = ContainerImage1
        Me.npCoBuyer.ContextMenuButton = False
        Me.npCoBuyer.Controls.Add(Me.Panel20)
        Me.npCoBuyer.Controls.Add(Me.Panel19)
        Me.npCoBuyer.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = Nothing
        Me.npCoBuyer.FooterImage = HeaderImage2
        Me.npCoBuyer.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npCoBuyer.FooterVisible = False
        Me.npCoBuyer.ForeColor = System.Drawing.Color.Black
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.npCoBuyer.HeaderImage = HeaderImage1
        Me.npCoBuyer.HeaderText = "Co-Buyer Information"
        Me.npCoBuyer.IsExpanded = True
        Me.npCoBuyer.Location = New System.Drawing.Point(0, 0)
        Me.npCoBuyer.Name = "npCoBuyer"
        Me.npCoBuyer.OriginalFooterVisible = False
        Me.npCoBuyer.OriginalHeight = 0
        Me.npCoBuyer.Resizable = False
        Me.npCoBuyer.Size = New System.Drawing.Size(863, 568)
        ContainerStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.Gray
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle4.FadeColor = System.Drawing.SystemColors.ActiveBorder
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.ForwardDiagonal
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.Rectangular
        PanelStyle1.ContainerStyle = ContainerStyle4
        PanelHeaderStyle2.BackColor = System.Drawing.Color.Gray
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.LightGray
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle1.FooterStyle = PanelHeaderStyle2
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.WhiteSmoke
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Thick
        PanelStyle1.HeaderStyle = PanelHeaderStyle1
        Me.npCoBuyer.Style = PanelStyle1
        Me.npCoBuyer.TabIndex = 5
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.GroupBox12)
        Me.Panel20.Controls.Add(Me.GroupBox3)
        Me.Panel20.Controls.Add(Me.GroupBox4)
        Me.Panel20.Controls.Add(Me.GroupBox6)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(0, 32)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(863, 536)
        Me.Panel20.TabIndex = 1
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.Label171)
        Me.GroupBox12.Controls.Add(Me.txtCoBuyMonthlyTotalIncome)
        Me.GroupBox12.Controls.Add(Me.txtCoBuyMonthlyOtherIncome)
        Me.GroupBox12.Controls.Add(Me.txtCoBuyMonthlyAlimonyIncome)
        Me.GroupBox12.Controls.Add(Me.txtCoBuyMonthlyGrossIncome)
        Me.GroupBox12.Controls.Add(Me.txtCoBuyBankruptcy)
        Me.GroupBox12.Controls.Add(Me.Label172)
        Me.GroupBox12.Controls.Add(Me.Label173)
        Me.GroupBox12.Controls.Add(Me.Label174)
        Me.GroupBox12.Controls.Add(Me.Label175)
        Me.GroupBox12.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.Black
        Me.GroupBox12.Location = New System.Drawing.Point(0, 389)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(863, 159)
        Me.GroupBox12.TabIndex = 41
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Other Information "
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Black
        Me.Label171.Location = New System.Drawing.Point(240, 121)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(274, 16)
        Me.Label171.TabIndex = 138
        Me.Label171.Text = "Total Monthly Income"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCoBuyMonthlyTotalIncome
        '
        Me.txtCoBuyMonthlyTotalIncome.BackColor = System.Drawing.Color.Blue
        Me.txtCoBuyMonthlyTotalIncome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyMonthlyTotalIncome.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCoBuyMonthlyTotalIncome.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyMonthlyTotalIncome.ForeColor = System.Drawing.Color.White
        Me.txtCoBuyMonthlyTotalIncome.Location = New System.Drawing.Point(520, 119)
        Me.txtCoBuyMonthlyTotalIncome.Name = "txtCoBuyMonthlyTotalIncome"
        Me.txtCoBuyMonthlyTotalIncome.Size = New System.Drawing.Size(109, 23)
        Me.txtCoBuyMonthlyTotalIncome.TabIndex = 4
        Me.txtCoBuyMonthlyTotalIncome.Text = "$0.00"
        Me.txtCoBuyMonthlyTotalIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCoBuyMonthlyOtherIncome
        '
        Me.txtCoBuyMonthlyOtherIncome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyMonthlyOtherIncome.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyMonthlyOtherIncome.Location = New System.Drawing.Point(520, 93)
        Me.txtCoBuyMonthlyOtherIncome.Name = "txtCoBuyMonthlyOtherIncome"
        Me.txtCoBuyMonthlyOtherIncome.Size = New System.Drawing.Size(109, 23)
        Me.txtCoBuyMonthlyOtherIncome.TabIndex = 3
        Me.txtCoBuyMonthlyOtherIncome.Text = "$0.00"
        Me.txtCoBuyMonthlyOtherIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCoBuyMonthlyAlimonyIncome
        '
        Me.txtCoBuyMonthlyAlimonyIncome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyMonthlyAlimonyIncome.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyMonthlyAlimonyIncome.Location = New System.Drawing.Point(520, 66)
        Me.txtCoBuyMonthlyAlimonyIncome.Name = "txtCoBuyMonthlyAlimonyIncome"
        Me.txtCoBuyMonthlyAlimonyIncome.Size = New System.Drawing.Size(109, 23)
        Me.txtCoBuyMonthlyAlimonyIncome.TabIndex = 2
        Me.txtCoBuyMonthlyAlimonyIncome.Text = "$0.00"
        Me.txtCoBuyMonthlyAlimonyIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCoBuyMonthlyGrossIncome
        '
        Me.txtCoBuyMonthlyGrossIncome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyMonthlyGrossIncome.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyMonthlyGrossIncome.Location = New System.Drawing.Point(520, 40)
        Me.txtCoBuyMonthlyGrossIncome.Name = "txtCoBuyMonthlyGrossIncome"
        Me.txtCoBuyMonthlyGrossIncome.Size = New System.Drawing.Size(109, 23)
        Me.txtCoBuyMonthlyGrossIncome.TabIndex = 1
        Me.txtCoBuyMonthlyGrossIncome.Text = "$0.00"
        Me.txtCoBuyMonthlyGrossIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCoBuyBankruptcy
        '
        Me.txtCoBuyBankruptcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyBankruptcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyBankruptcy.Location = New System.Drawing.Point(520, 14)
        Me.txtCoBuyBankruptcy.Name = "txtCoBuyBankruptcy"
        Me.txtCoBuyBankruptcy.Size = New System.Drawing.Size(109, 23)
        Me.txtCoBuyBankruptcy.TabIndex = 0
        Me.txtCoBuyBankruptcy.Text = "No"
        Me.txtCoBuyBankruptcy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Black
        Me.Label172.Location = New System.Drawing.Point(240, 97)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(274, 16)
        Me.Label172.TabIndex = 132
        Me.Label172.Text = "Amount of other monthly income and source(s)"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Black
        Me.Label173.Location = New System.Drawing.Point(287, 70)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(227, 16)
        Me.Label173.TabIndex = 131
        Me.Label173.Text = "Alimony, child support monthly income"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.Location = New System.Drawing.Point(219, 44)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(295, 16)
        Me.Label174.TabIndex = 130
        Me.Label174.Text = "Applicants gross monthly income from employment"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Black
        Me.Label175.Location = New System.Drawing.Point(78, 18)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(436, 16)
        Me.Label175.TabIndex = 129
        Me.Label175.Text = "Have you ever filed bankruptcy or is a proceeding in progress or expected ................................................................................."
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Controls.Add(Me.txtCoBuyNearRel)
        Me.GroupBox3.Controls.Add(Me.txtCoBuyNearState)
        Me.GroupBox3.Controls.Add(Me.Label52)
        Me.GroupBox3.Controls.Add(Me.txtCoBuyNearPhone)
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.Label54)
        Me.GroupBox3.Controls.Add(Me.Label55)
        Me.GroupBox3.Controls.Add(Me.Label57)
        Me.GroupBox3.Controls.Add(Me.txtCoBuyNearZip)
        Me.GroupBox3.Controls.Add(Me.txtCoBuyNearCity)
        Me.GroupBox3.Controls.Add(Me.txtCoBuyNearAddr)
        Me.GroupBox3.Controls.Add(Me.Label58)
        Me.GroupBox3.Controls.Add(Me.txtCoBuyNearName)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(0, 327)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(863, 62)
        Me.GroupBox3.TabIndex = 40
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Nearest Reletive"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(750, 19)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(96, 16)
        Me.Label47.TabIndex = 123
        Me.Label47.Text = "Relationship"
        '
        'txtCoBuyNearRel
        '
        Me.txtCoBuyNearRel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyNearRel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyNearRel.Location = New System.Drawing.Point(750, 35)
        Me.txtCoBuyNearRel.Name = "txtCoBuyNearRel"
        Me.txtCoBuyNearRel.Size = New System.Drawing.Size(109, 23)
        Me.txtCoBuyNearRel.TabIndex = 6
        '
        'txtCoBuyNearState
        '
        Me.txtCoBuyNearState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyNearState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyNearState.Location = New System.Drawing.Point(513, 35)
        Me.txtCoBuyNearState.Name = "txtCoBuyNearState"
        Me.txtCoBuyNearState.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyNearState.TabIndex = 3
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(635, 19)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(96, 16)
        Me.Label52.TabIndex = 120
        Me.Label52.Text = "Phone Number"
        '
        'txtCoBuyNearPhone
        '
        Me.txtCoBuyNearPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyNearPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyNearPhone.Location = New System.Drawing.Point(635, 35)
        Me.txtCoBuyNearPhone.Name = "txtCoBuyNearPhone"
        Me.txtCoBuyNearPhone.Size = New System.Drawing.Size(109, 23)
        Me.txtCoBuyNearPhone.TabIndex = 5
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(559, 19)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(96, 16)
        Me.Label53.TabIndex = 118
        Me.Label53.Text = "Postal"
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(513, 19)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(40, 16)
        Me.Label54.TabIndex = 117
        Me.Label54.Text = "State"
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(401, 19)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(96, 16)
        Me.Label55.TabIndex = 116
        Me.Label55.Text = "City"
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(168, 19)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(192, 16)
        Me.Label57.TabIndex = 115
        Me.Label57.Text = "Address"
        '
        'txtCoBuyNearZip
        '
        Me.txtCoBuyNearZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyNearZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyNearZip.Location = New System.Drawing.Point(559, 35)
        Me.txtCoBuyNearZip.Name = "txtCoBuyNearZip"
        Me.txtCoBuyNearZip.Size = New System.Drawing.Size(70, 23)
        Me.txtCoBuyNearZip.TabIndex = 4
        '
        'txtCoBuyNearCity
        '
        Me.txtCoBuyNearCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyNearCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyNearCity.Location = New System.Drawing.Point(401, 35)
        Me.txtCoBuyNearCity.Name = "txtCoBuyNearCity"
        Me.txtCoBuyNearCity.Size = New System.Drawing.Size(104, 23)
        Me.txtCoBuyNearCity.TabIndex = 2
        '
        'txtCoBuyNearAddr
        '
        Me.txtCoBuyNearAddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyNearAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyNearAddr.Location = New System.Drawing.Point(166, 35)
        Me.txtCoBuyNearAddr.Name = "txtCoBuyNearAddr"
        Me.txtCoBuyNearAddr.Size = New System.Drawing.Size(229, 23)
        Me.txtCoBuyNearAddr.TabIndex = 1
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(8, 19)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(96, 16)
        Me.Label58.TabIndex = 48
        Me.Label58.Text = "First Name"
        '
        'txtCoBuyNearName
        '
        Me.txtCoBuyNearName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyNearName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyNearName.Location = New System.Drawing.Point(8, 35)
        Me.txtCoBuyNearName.Name = "txtCoBuyNearName"
        Me.txtCoBuyNearName.Size = New System.Drawing.Size(152, 23)
        Me.txtCoBuyNearName.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployerHLMonths2)
        Me.GroupBox4.Controls.Add(Me.Label59)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployerHLYears2)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployerHLMonths1)
        Me.GroupBox4.Controls.Add(Me.Label60)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployerHLYears1)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyCurEmployerHLMonths)
        Me.GroupBox4.Controls.Add(Me.Label61)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyCurEmployerHLYears)
        Me.GroupBox4.Controls.Add(Me.Label62)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployerPhone2)
        Me.GroupBox4.Controls.Add(Me.Label63)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployer2)
        Me.GroupBox4.Controls.Add(Me.Label64)
        Me.GroupBox4.Controls.Add(Me.Label65)
        Me.GroupBox4.Controls.Add(Me.Label66)
        Me.GroupBox4.Controls.Add(Me.Label67)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployerZip2)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployerState2)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployerCity2)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployerAddr2)
        Me.GroupBox4.Controls.Add(Me.Label68)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployerPhone1)
        Me.GroupBox4.Controls.Add(Me.Label69)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployer1)
        Me.GroupBox4.Controls.Add(Me.Label70)
        Me.GroupBox4.Controls.Add(Me.Label71)
        Me.GroupBox4.Controls.Add(Me.Label72)
        Me.GroupBox4.Controls.Add(Me.Label73)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployerZip1)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployerState1)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployerCity1)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyPrevEmployerAddr1)
        Me.GroupBox4.Controls.Add(Me.Label74)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyCurEmployerPhone)
        Me.GroupBox4.Controls.Add(Me.Label75)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyCurEmployer)
        Me.GroupBox4.Controls.Add(Me.Label76)
        Me.GroupBox4.Controls.Add(Me.Label77)
        Me.GroupBox4.Controls.Add(Me.Label78)
        Me.GroupBox4.Controls.Add(Me.Label79)
        Me.GroupBox4.Controls.Add(Me.Label80)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyCurEmployerZip)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyCurEmployerState)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyCurEmployerCity)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyCurEmployerAddr)
        Me.GroupBox4.Controls.Add(Me.txtCoBuyOccupation)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(0, 184)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(863, 143)
        Me.GroupBox4.TabIndex = 39
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Employment Information "
        '
        'txtCoBuyPrevEmployerHLMonths2
        '
        Me.txtCoBuyPrevEmployerHLMonths2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployerHLMonths2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployerHLMonths2.Location = New System.Drawing.Point(819, 117)
        Me.txtCoBuyPrevEmployerHLMonths2.Name = "txtCoBuyPrevEmployerHLMonths2"
        Me.txtCoBuyPrevEmployerHLMonths2.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyPrevEmployerHLMonths2.TabIndex = 24
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(778, 101)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(78, 16)
        Me.Label59.TabIndex = 119
        Me.Label59.Text = "How Long"
        '
        'txtCoBuyPrevEmployerHLYears2
        '
        Me.txtCoBuyPrevEmployerHLYears2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployerHLYears2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployerHLYears2.Location = New System.Drawing.Point(778, 117)
        Me.txtCoBuyPrevEmployerHLYears2.Name = "txtCoBuyPrevEmployerHLYears2"
        Me.txtCoBuyPrevEmployerHLYears2.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyPrevEmployerHLYears2.TabIndex = 23
        '
        'txtCoBuyPrevEmployerHLMonths1
        '
        Me.txtCoBuyPrevEmployerHLMonths1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployerHLMonths1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployerHLMonths1.Location = New System.Drawing.Point(819, 76)
        Me.txtCoBuyPrevEmployerHLMonths1.Name = "txtCoBuyPrevEmployerHLMonths1"
        Me.txtCoBuyPrevEmployerHLMonths1.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyPrevEmployerHLMonths1.TabIndex = 16
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(778, 60)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(78, 16)
        Me.Label60.TabIndex = 116
        Me.Label60.Text = "How Long"
        '
        'txtCoBuyPrevEmployerHLYears1
        '
        Me.txtCoBuyPrevEmployerHLYears1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployerHLYears1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployerHLYears1.Location = New System.Drawing.Point(778, 76)
        Me.txtCoBuyPrevEmployerHLYears1.Name = "txtCoBuyPrevEmployerHLYears1"
        Me.txtCoBuyPrevEmployerHLYears1.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyPrevEmployerHLYears1.TabIndex = 15
        '
        'txtCoBuyCurEmployerHLMonths
        '
        Me.txtCoBuyCurEmployerHLMonths.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyCurEmployerHLMonths.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyCurEmployerHLMonths.Location = New System.Drawing.Point(819, 35)
        Me.txtCoBuyCurEmployerHLMonths.Name = "txtCoBuyCurEmployerHLMonths"
        Me.txtCoBuyCurEmployerHLMonths.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyCurEmployerHLMonths.TabIndex = 8
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(778, 19)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(78, 16)
        Me.Label61.TabIndex = 113
        Me.Label61.Text = "How Long"
        '
        'txtCoBuyCurEmployerHLYears
        '
        Me.txtCoBuyCurEmployerHLYears.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyCurEmployerHLYears.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyCurEmployerHLYears.Location = New System.Drawing.Point(778, 35)
        Me.txtCoBuyCurEmployerHLYears.Name = "txtCoBuyCurEmployerHLYears"
        Me.txtCoBuyCurEmployerHLYears.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyCurEmployerHLYears.TabIndex = 7
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(663, 101)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(96, 16)
        Me.Label62.TabIndex = 111
        Me.Label62.Text = "Phone Number"
        '
        'txtCoBuyPrevEmployerPhone2
        '
        Me.txtCoBuyPrevEmployerPhone2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployerPhone2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployerPhone2.Location = New System.Drawing.Point(663, 117)
        Me.txtCoBuyPrevEmployerPhone2.Name = "txtCoBuyPrevEmployerPhone2"
        Me.txtCoBuyPrevEmployerPhone2.Size = New System.Drawing.Size(109, 23)
        Me.txtCoBuyPrevEmployerPhone2.TabIndex = 22
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(8, 101)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(152, 16)
        Me.Label63.TabIndex = 109
        Me.Label63.Text = "Previous Employer"
        '
        'txtCoBuyPrevEmployer2
        '
        Me.txtCoBuyPrevEmployer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployer2.Location = New System.Drawing.Point(8, 117)
        Me.txtCoBuyPrevEmployer2.Name = "txtCoBuyPrevEmployer2"
        Me.txtCoBuyPrevEmployer2.Size = New System.Drawing.Size(202, 23)
        Me.txtCoBuyPrevEmployer2.TabIndex = 17
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(587, 101)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(96, 16)
        Me.Label64.TabIndex = 107
        Me.Label64.Text = "Postal"
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(541, 101)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(40, 16)
        Me.Label65.TabIndex = 106
        Me.Label65.Text = "State"
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(429, 101)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(96, 16)
        Me.Label66.TabIndex = 105
        Me.Label66.Text = "City"
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(216, 101)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(192, 16)
        Me.Label67.TabIndex = 104
        Me.Label67.Text = "Address"
        '
        'txtCoBuyPrevEmployerZip2
        '
        Me.txtCoBuyPrevEmployerZip2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployerZip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployerZip2.Location = New System.Drawing.Point(587, 117)
        Me.txtCoBuyPrevEmployerZip2.Name = "txtCoBuyPrevEmployerZip2"
        Me.txtCoBuyPrevEmployerZip2.Size = New System.Drawing.Size(70, 23)
        Me.txtCoBuyPrevEmployerZip2.TabIndex = 21
        '
        'txtCoBuyPrevEmployerState2
        '
        Me.txtCoBuyPrevEmployerState2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployerState2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployerState2.Location = New System.Drawing.Point(541, 117)
        Me.txtCoBuyPrevEmployerState2.Name = "txtCoBuyPrevEmployerState2"
        Me.txtCoBuyPrevEmployerState2.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyPrevEmployerState2.TabIndex = 20
        '
        'txtCoBuyPrevEmployerCity2
        '
        Me.txtCoBuyPrevEmployerCity2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployerCity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployerCity2.Location = New System.Drawing.Point(429, 117)
        Me.txtCoBuyPrevEmployerCity2.Name = "txtCoBuyPrevEmployerCity2"
        Me.txtCoBuyPrevEmployerCity2.Size = New System.Drawing.Size(104, 23)
        Me.txtCoBuyPrevEmployerCity2.TabIndex = 19
        '
        'txtCoBuyPrevEmployerAddr2
        '
        Me.txtCoBuyPrevEmployerAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployerAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployerAddr2.Location = New System.Drawing.Point(216, 117)
        Me.txtCoBuyPrevEmployerAddr2.Name = "txtCoBuyPrevEmployerAddr2"
        Me.txtCoBuyPrevEmployerAddr2.Size = New System.Drawing.Size(207, 23)
        Me.txtCoBuyPrevEmployerAddr2.TabIndex = 18
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(663, 60)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(96, 16)
        Me.Label68.TabIndex = 99
        Me.Label68.Text = "Phone Number"
        '
        'txtCoBuyPrevEmployerPhone1
        '
        Me.txtCoBuyPrevEmployerPhone1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployerPhone1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployerPhone1.Location = New System.Drawing.Point(663, 76)
        Me.txtCoBuyPrevEmployerPhone1.Name = "txtCoBuyPrevEmployerPhone1"
        Me.txtCoBuyPrevEmployerPhone1.Size = New System.Drawing.Size(109, 23)
        Me.txtCoBuyPrevEmployerPhone1.TabIndex = 14
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(8, 60)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(152, 16)
        Me.Label69.TabIndex = 97
        Me.Label69.Text = "Previous Employer"
        '
        'txtCoBuyPrevEmployer1
        '
        Me.txtCoBuyPrevEmployer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployer1.Location = New System.Drawing.Point(8, 76)
        Me.txtCoBuyPrevEmployer1.Name = "txtCoBuyPrevEmployer1"
        Me.txtCoBuyPrevEmployer1.Size = New System.Drawing.Size(202, 23)
        Me.txtCoBuyPrevEmployer1.TabIndex = 9
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(587, 60)
    End Sub

End Class
