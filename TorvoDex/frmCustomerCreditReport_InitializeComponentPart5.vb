Partial Class frmCustomerCreditReport
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
		Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
		Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
		Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		ContainerStyle1.BackColor = System.Drawing.Color.WhiteSmoke
		ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
		ContainerStyle1.BorderColor = System.Drawing.Color.Gray
		ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
		ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
		ContainerStyle1.FadeColor = System.Drawing.SystemColors.ActiveBorder
		ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
		ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
		ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ContainerStyle1.ForeColor = System.Drawing.Color.Black
		ContainerStyle1.Shape = CType(0, PureComponents.NicePanel.Shape)
		PanelStyle1.ContainerStyle = ContainerStyle1
		PanelHeaderStyle1.BackColor = System.Drawing.Color.Gray
		PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
		PanelHeaderStyle1.FadeColor = System.Drawing.Color.LightGray
		PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
		PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
		PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
		PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
		PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		PanelHeaderStyle1.ForeColor = System.Drawing.Color.Gainsboro
		PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
		PanelStyle1.FooterStyle = PanelHeaderStyle1
		PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		PanelHeaderStyle2.ButtonColor = System.Drawing.Color.Gainsboro
		PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
		PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
		PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
		PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
		PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		PanelHeaderStyle2.ForeColor = System.Drawing.Color.WhiteSmoke
		PanelHeaderStyle2.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
		PanelStyle1.HeaderStyle = PanelHeaderStyle2
		Me.npAssetsDebts.Style = PanelStyle1
		Me.npAssetsDebts.TabIndex = 6
		Me.Panel22.Controls.Add(Me.GroupBox10)
		Me.Panel22.Controls.Add(Me.GroupBox9)
		Me.Panel22.Controls.Add(Me.GroupBox8)
		Me.Panel22.Controls.Add(Me.GroupBox7)
		Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Panel22.Location = New System.Drawing.Point(0, 32)
		Me.Panel22.Name = "Panel22"
		Me.Panel22.Size = New System.Drawing.Size(863, 536)
		Me.Panel22.TabIndex = 1
		Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefMo2)
		Me.GroupBox10.Controls.Add(Me.Label155)
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefYrs2)
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefMo1)
		Me.GroupBox10.Controls.Add(Me.Label156)
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefYrs1)
		Me.GroupBox10.Controls.Add(Me.Label157)
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefPhone2)
		Me.GroupBox10.Controls.Add(Me.Label158)
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefName2)
		Me.GroupBox10.Controls.Add(Me.Label159)
		Me.GroupBox10.Controls.Add(Me.Label160)
		Me.GroupBox10.Controls.Add(Me.Label161)
		Me.GroupBox10.Controls.Add(Me.Label162)
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefZip2)
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefState2)
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefCity2)
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefAddr2)
		Me.GroupBox10.Controls.Add(Me.Label163)
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefPhone1)
		Me.GroupBox10.Controls.Add(Me.Label164)
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefName1)
		Me.GroupBox10.Controls.Add(Me.Label165)
		Me.GroupBox10.Controls.Add(Me.Label166)
		Me.GroupBox10.Controls.Add(Me.Label167)
		Me.GroupBox10.Controls.Add(Me.Label168)
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefZip1)
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefState1)
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefCity1)
		Me.GroupBox10.Controls.Add(Me.txtBuyPerRefAddr1)
		Me.GroupBox10.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox10.ForeColor = System.Drawing.Color.Black
		Me.GroupBox10.Location = New System.Drawing.Point(0, 342)
		Me.GroupBox10.Name = "GroupBox10"
		Me.GroupBox10.Size = New System.Drawing.Size(863, 101)
		Me.GroupBox10.TabIndex = 40
		Me.GroupBox10.TabStop = False
		Me.GroupBox10.Text = "Personal References"
		Me.txtBuyPerRefMo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefMo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefMo2.Location = New System.Drawing.Point(764, 76)
		Me.txtBuyPerRefMo2.Name = "txtBuyPerRefMo2"
		Me.txtBuyPerRefMo2.Size = New System.Drawing.Size(40, 23)
		Me.txtBuyPerRefMo2.TabIndex = 15
		Me.Label155.BackColor = System.Drawing.Color.Transparent
		Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label155.ForeColor = System.Drawing.Color.Black
		Me.Label155.Location = New System.Drawing.Point(723, 60)
		Me.Label155.Name = "Label155"
		Me.Label155.Size = New System.Drawing.Size(78, 16)
		Me.Label155.TabIndex = 116
		Me.Label155.Text = "How Long"
		Me.txtBuyPerRefYrs2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefYrs2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefYrs2.Location = New System.Drawing.Point(723, 76)
		Me.txtBuyPerRefYrs2.Name = "txtBuyPerRefYrs2"
		Me.txtBuyPerRefYrs2.Size = New System.Drawing.Size(40, 23)
		Me.txtBuyPerRefYrs2.TabIndex = 14
		Me.txtBuyPerRefMo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefMo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefMo1.Location = New System.Drawing.Point(764, 35)
		Me.txtBuyPerRefMo1.Name = "txtBuyPerRefMo1"
		Me.txtBuyPerRefMo1.Size = New System.Drawing.Size(40, 23)
		Me.txtBuyPerRefMo1.TabIndex = 7
		Me.Label156.BackColor = System.Drawing.Color.Transparent
		Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label156.ForeColor = System.Drawing.Color.Black
		Me.Label156.Location = New System.Drawing.Point(723, 19)
		Me.Label156.Name = "Label156"
		Me.Label156.Size = New System.Drawing.Size(78, 16)
		Me.Label156.TabIndex = 113
		Me.Label156.Text = "How Long"
		Me.txtBuyPerRefYrs1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefYrs1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefYrs1.Location = New System.Drawing.Point(723, 35)
		Me.txtBuyPerRefYrs1.Name = "txtBuyPerRefYrs1"
		Me.txtBuyPerRefYrs1.Size = New System.Drawing.Size(40, 23)
		Me.txtBuyPerRefYrs1.TabIndex = 6
		Me.Label157.BackColor = System.Drawing.Color.Transparent
		Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label157.ForeColor = System.Drawing.Color.Black
		Me.Label157.Location = New System.Drawing.Point(608, 60)
		Me.Label157.Name = "Label157"
		Me.Label157.Size = New System.Drawing.Size(96, 16)
		Me.Label157.TabIndex = 99
		Me.Label157.Text = "Phone Number"
		Me.txtBuyPerRefPhone2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefPhone2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefPhone2.Location = New System.Drawing.Point(608, 76)
		Me.txtBuyPerRefPhone2.Name = "txtBuyPerRefPhone2"
		Me.txtBuyPerRefPhone2.Size = New System.Drawing.Size(109, 23)
		Me.txtBuyPerRefPhone2.TabIndex = 13
		Me.Label158.BackColor = System.Drawing.Color.Transparent
		Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label158.ForeColor = System.Drawing.Color.Black
		Me.Label158.Location = New System.Drawing.Point(3, 60)
		Me.Label158.Name = "Label158"
		Me.Label158.Size = New System.Drawing.Size(157, 16)
		Me.Label158.TabIndex = 97
		Me.Label158.Text = "Personal Ref. Over 1 Year"
		Me.txtBuyPerRefName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefName2.Location = New System.Drawing.Point(3, 76)
		Me.txtBuyPerRefName2.Name = "txtBuyPerRefName2"
		Me.txtBuyPerRefName2.Size = New System.Drawing.Size(207, 23)
		Me.txtBuyPerRefName2.TabIndex = 8
		Me.Label159.BackColor = System.Drawing.Color.Transparent
		Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label159.ForeColor = System.Drawing.Color.Black
		Me.Label159.Location = New System.Drawing.Point(532, 60)
		Me.Label159.Name = "Label159"
		Me.Label159.Size = New System.Drawing.Size(96, 16)
		Me.Label159.TabIndex = 95
		Me.Label159.Text = "Postal"
		Me.Label160.BackColor = System.Drawing.Color.Transparent
		Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label160.ForeColor = System.Drawing.Color.Black
		Me.Label160.Location = New System.Drawing.Point(486, 60)
		Me.Label160.Name = "Label160"
		Me.Label160.Size = New System.Drawing.Size(40, 16)
		Me.Label160.TabIndex = 94
		Me.Label160.Text = "State"
		Me.Label161.BackColor = System.Drawing.Color.Transparent
		Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label161.ForeColor = System.Drawing.Color.Black
		Me.Label161.Location = New System.Drawing.Point(374, 60)
		Me.Label161.Name = "Label161"
		Me.Label161.Size = New System.Drawing.Size(96, 16)
		Me.Label161.TabIndex = 93
		Me.Label161.Text = "City"
		Me.Label162.BackColor = System.Drawing.Color.Transparent
		Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label162.ForeColor = System.Drawing.Color.Black
		Me.Label162.Location = New System.Drawing.Point(216, 60)
		Me.Label162.Name = "Label162"
		Me.Label162.Size = New System.Drawing.Size(192, 16)
		Me.Label162.TabIndex = 92
		Me.Label162.Text = "Address"
		Me.txtBuyPerRefZip2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefZip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefZip2.Location = New System.Drawing.Point(532, 76)
		Me.txtBuyPerRefZip2.Name = "txtBuyPerRefZip2"
		Me.txtBuyPerRefZip2.Size = New System.Drawing.Size(70, 23)
		Me.txtBuyPerRefZip2.TabIndex = 12
		Me.txtBuyPerRefState2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefState2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefState2.Location = New System.Drawing.Point(486, 76)
		Me.txtBuyPerRefState2.Name = "txtBuyPerRefState2"
		Me.txtBuyPerRefState2.Size = New System.Drawing.Size(40, 23)
		Me.txtBuyPerRefState2.TabIndex = 11
		Me.txtBuyPerRefCity2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefCity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefCity2.Location = New System.Drawing.Point(374, 76)
		Me.txtBuyPerRefCity2.Name = "txtBuyPerRefCity2"
		Me.txtBuyPerRefCity2.Size = New System.Drawing.Size(104, 23)
		Me.txtBuyPerRefCity2.TabIndex = 10
		Me.txtBuyPerRefAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefAddr2.Location = New System.Drawing.Point(216, 76)
		Me.txtBuyPerRefAddr2.Name = "txtBuyPerRefAddr2"
		Me.txtBuyPerRefAddr2.Size = New System.Drawing.Size(152, 23)
		Me.txtBuyPerRefAddr2.TabIndex = 9
		Me.Label163.BackColor = System.Drawing.Color.Transparent
		Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label163.ForeColor = System.Drawing.Color.Black
		Me.Label163.Location = New System.Drawing.Point(608, 19)
		Me.Label163.Name = "Label163"
		Me.Label163.Size = New System.Drawing.Size(96, 16)
		Me.Label163.TabIndex = 87
		Me.Label163.Text = "Phone Number"
		Me.txtBuyPerRefPhone1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefPhone1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefPhone1.Location = New System.Drawing.Point(608, 35)
		Me.txtBuyPerRefPhone1.Name = "txtBuyPerRefPhone1"
		Me.txtBuyPerRefPhone1.Size = New System.Drawing.Size(109, 23)
		Me.txtBuyPerRefPhone1.TabIndex = 5
		Me.Label164.BackColor = System.Drawing.Color.Transparent
		Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label164.ForeColor = System.Drawing.Color.Black
		Me.Label164.Location = New System.Drawing.Point(3, 19)
		Me.Label164.Name = "Label164"
		Me.Label164.Size = New System.Drawing.Size(205, 16)
		Me.Label164.TabIndex = 64
		Me.Label164.Text = "Personal Ref. Over 1 Year"
		Me.txtBuyPerRefName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefName1.Location = New System.Drawing.Point(3, 35)
		Me.txtBuyPerRefName1.Name = "txtBuyPerRefName1"
		Me.txtBuyPerRefName1.Size = New System.Drawing.Size(207, 23)
		Me.txtBuyPerRefName1.TabIndex = 0
		Me.Label165.BackColor = System.Drawing.Color.Transparent
		Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label165.ForeColor = System.Drawing.Color.Black
		Me.Label165.Location = New System.Drawing.Point(532, 19)
		Me.Label165.Name = "Label165"
		Me.Label165.Size = New System.Drawing.Size(96, 16)
		Me.Label165.TabIndex = 54
		Me.Label165.Text = "Postal"
		Me.Label166.BackColor = System.Drawing.Color.Transparent
		Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label166.ForeColor = System.Drawing.Color.Black
		Me.Label166.Location = New System.Drawing.Point(486, 19)
		Me.Label166.Name = "Label166"
		Me.Label166.Size = New System.Drawing.Size(40, 16)
		Me.Label166.TabIndex = 53
		Me.Label166.Text = "State"
		Me.Label167.BackColor = System.Drawing.Color.Transparent
		Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label167.ForeColor = System.Drawing.Color.Black
		Me.Label167.Location = New System.Drawing.Point(374, 19)
		Me.Label167.Name = "Label167"
		Me.Label167.Size = New System.Drawing.Size(96, 16)
		Me.Label167.TabIndex = 52
		Me.Label167.Text = "City"
		Me.Label168.BackColor = System.Drawing.Color.Transparent
		Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label168.ForeColor = System.Drawing.Color.Black
		Me.Label168.Location = New System.Drawing.Point(216, 19)
		Me.Label168.Name = "Label168"
		Me.Label168.Size = New System.Drawing.Size(192, 16)
		Me.Label168.TabIndex = 51
		Me.Label168.Text = "Address"
		Me.txtBuyPerRefZip1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefZip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefZip1.Location = New System.Drawing.Point(532, 35)
		Me.txtBuyPerRefZip1.Name = "txtBuyPerRefZip1"
		Me.txtBuyPerRefZip1.Size = New System.Drawing.Size(70, 23)
		Me.txtBuyPerRefZip1.TabIndex = 4
		Me.txtBuyPerRefState1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefState1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefState1.Location = New System.Drawing.Point(486, 35)
		Me.txtBuyPerRefState1.Name = "txtBuyPerRefState1"
		Me.txtBuyPerRefState1.Size = New System.Drawing.Size(40, 23)
		Me.txtBuyPerRefState1.TabIndex = 3
		Me.txtBuyPerRefCity1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefCity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefCity1.Location = New System.Drawing.Point(374, 35)
		Me.txtBuyPerRefCity1.Name = "txtBuyPerRefCity1"
		Me.txtBuyPerRefCity1.Size = New System.Drawing.Size(104, 23)
		Me.txtBuyPerRefCity1.TabIndex = 2
		Me.txtBuyPerRefAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyPerRefAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyPerRefAddr1.Location = New System.Drawing.Point(216, 35)
		Me.txtBuyPerRefAddr1.Name = "txtBuyPerRefAddr1"
		Me.txtBuyPerRefAddr1.Size = New System.Drawing.Size(152, 23)
		Me.txtBuyPerRefAddr1.TabIndex = 1
		Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
		Me.GroupBox9.Controls.Add(Me.Label140)
		Me.GroupBox9.Controls.Add(Me.txtBuyCurVehFinPmt2)
		Me.GroupBox9.Controls.Add(Me.Label141)
		Me.GroupBox9.Controls.Add(Me.txtBuyCurVehFinName2)
		Me.GroupBox9.Controls.Add(Me.Label142)
		Me.GroupBox9.Controls.Add(Me.Label143)
		Me.GroupBox9.Controls.Add(Me.txtBuyCurVehFinAcct2)
		Me.GroupBox9.Controls.Add(Me.txtBuyCurVehFinAddr2)
		Me.GroupBox9.Controls.Add(Me.Label136)
		Me.GroupBox9.Controls.Add(Me.txtBuyCurVehFinPmt1)
		Me.GroupBox9.Controls.Add(Me.Label137)
		Me.GroupBox9.Controls.Add(Me.txtBuyCurVehFinName1)
		Me.GroupBox9.Controls.Add(Me.Label138)
		Me.GroupBox9.Controls.Add(Me.Label139)
		Me.GroupBox9.Controls.Add(Me.txtBuyCurVehFinAcct1)
		Me.GroupBox9.Controls.Add(Me.txtBuyCurVehFinAddr1)
		Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox9.ForeColor = System.Drawing.Color.Black
		Me.GroupBox9.Location = New System.Drawing.Point(0, 241)
		Me.GroupBox9.Name = "GroupBox9"
		Me.GroupBox9.Size = New System.Drawing.Size(863, 101)
		Me.GroupBox9.TabIndex = 39
		Me.GroupBox9.TabStop = False
		Me.GroupBox9.Text = "Current Vehicles Financed / Leased"
		Me.Label140.BackColor = System.Drawing.Color.Transparent
		Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label140.ForeColor = System.Drawing.Color.Black
		Me.Label140.Location = New System.Drawing.Point(514, 58)
		Me.Label140.Name = "Label140"
		Me.Label140.Size = New System.Drawing.Size(96, 16)
		Me.Label140.TabIndex = 103
		Me.Label140.Text = "Mo Payment"
		Me.txtBuyCurVehFinPmt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyCurVehFinPmt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyCurVehFinPmt2.Location = New System.Drawing.Point(514, 74)
		Me.txtBuyCurVehFinPmt2.Name = "txtBuyCurVehFinPmt2"
		Me.txtBuyCurVehFinPmt2.Size = New System.Drawing.Size(116, 23)
		Me.txtBuyCurVehFinPmt2.TabIndex = 7
		Me.txtBuyCurVehFinPmt2.Text = "$0.00"
		Me.Label141.BackColor = System.Drawing.Color.Transparent
		Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label141.ForeColor = System.Drawing.Color.Black
		Me.Label141.Location = New System.Drawing.Point(3, 58)
		Me.Label141.Name = "Label141"
		Me.Label141.Size = New System.Drawing.Size(174, 16)
		Me.Label141.TabIndex = 101
		Me.Label141.Text = "Financed / Leased By"
		Me.txtBuyCurVehFinName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyCurVehFinName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyCurVehFinName2.Location = New System.Drawing.Point(3, 74)
		Me.txtBuyCurVehFinName2.Name = "txtBuyCurVehFinName2"
		Me.txtBuyCurVehFinName2.Size = New System.Drawing.Size(174, 23)
		Me.txtBuyCurVehFinName2.TabIndex = 4
		Me.Label142.BackColor = System.Drawing.Color.Transparent
		Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label142.ForeColor = System.Drawing.Color.Black
		Me.Label142.Location = New System.Drawing.Point(183, 58)
		Me.Label142.Name = "Label142"
		Me.Label142.Size = New System.Drawing.Size(116, 16)
		Me.Label142.TabIndex = 99
		Me.Label142.Text = "Account #"
		Me.Label143.BackColor = System.Drawing.Color.Transparent
		Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label143.ForeColor = System.Drawing.Color.Black
		Me.Label143.Location = New System.Drawing.Point(305, 58)
		Me.Label143.Name = "Label143"
		Me.Label143.Size = New System.Drawing.Size(200, 16)
		Me.Label143.TabIndex = 98
		Me.Label143.Text = "Address"
		Me.txtBuyCurVehFinAcct2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyCurVehFinAcct2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyCurVehFinAcct2.Location = New System.Drawing.Point(183, 74)
		Me.txtBuyCurVehFinAcct2.Name = "txtBuyCurVehFinAcct2"
		Me.txtBuyCurVehFinAcct2.Size = New System.Drawing.Size(116, 23)
		Me.txtBuyCurVehFinAcct2.TabIndex = 5
		Me.txtBuyCurVehFinAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyCurVehFinAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyCurVehFinAddr2.Location = New System.Drawing.Point(305, 74)
		Me.txtBuyCurVehFinAddr2.Name = "txtBuyCurVehFinAddr2"
		Me.txtBuyCurVehFinAddr2.Size = New System.Drawing.Size(203, 23)
		Me.txtBuyCurVehFinAddr2.TabIndex = 6
		Me.Label136.BackColor = System.Drawing.Color.Transparent
		Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label136.ForeColor = System.Drawing.Color.Black
		Me.Label136.Location = New System.Drawing.Point(514, 18)
		Me.Label136.Name = "Label136"
		Me.Label136.Size = New System.Drawing.Size(96, 16)
		Me.Label136.TabIndex = 95
		Me.Label136.Text = "Mo Payment"
		Me.txtBuyCurVehFinPmt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyCurVehFinPmt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyCurVehFinPmt1.Location = New System.Drawing.Point(514, 34)
		Me.txtBuyCurVehFinPmt1.Name = "txtBuyCurVehFinPmt1"
		Me.txtBuyCurVehFinPmt1.Size = New System.Drawing.Size(116, 23)
		Me.txtBuyCurVehFinPmt1.TabIndex = 3
		Me.txtBuyCurVehFinPmt1.Text = "$0.00"
		Me.Label137.BackColor = System.Drawing.Color.Transparent
		Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label137.ForeColor = System.Drawing.Color.Black
		Me.Label137.Location = New System.Drawing.Point(3, 18)
		Me.Label137.Name = "Label137"
		Me.Label137.Size = New System.Drawing.Size(174, 16)
		Me.Label137.TabIndex = 93
		Me.Label137.Text = "Financed / Leased By"
		Me.txtBuyCurVehFinName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyCurVehFinName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyCurVehFinName1.Location = New System.Drawing.Point(3, 34)
		Me.txtBuyCurVehFinName1.Name = "txtBuyCurVehFinName1"
		Me.txtBuyCurVehFinName1.Size = New System.Drawing.Size(174, 23)
		Me.txtBuyCurVehFinName1.TabIndex = 0
		Me.Label138.BackColor = System.Drawing.Color.Transparent
		Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label138.ForeColor = System.Drawing.Color.Black
		Me.Label138.Location = New System.Drawing.Point(183, 18)
		Me.Label138.Name = "Label138"
		Me.Label138.Size = New System.Drawing.Size(116, 16)
		Me.Label138.TabIndex = 91
		Me.Label138.Text = "Account #"
		Me.Label139.BackColor = System.Drawing.Color.Transparent
		Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label139.ForeColor = System.Drawing.Color.Black
		Me.Label139.Location = New System.Drawing.Point(305, 18)
		Me.Label139.Name = "Label139"
		Me.Label139.Size = New System.Drawing.Size(200, 16)
		Me.Label139.TabIndex = 90
		Me.Label139.Text = "Address"
		Me.txtBuyCurVehFinAcct1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyCurVehFinAcct1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyCurVehFinAcct1.Location = New System.Drawing.Point(183, 34)
		Me.txtBuyCurVehFinAcct1.Name = "txtBuyCurVehFinAcct1"
		Me.txtBuyCurVehFinAcct1.Size = New System.Drawing.Size(116, 23)
		Me.txtBuyCurVehFinAcct1.TabIndex = 1
		Me.txtBuyCurVehFinAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyCurVehFinAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyCurVehFinAddr1.Location = New System.Drawing.Point(305, 34)
		Me.txtBuyCurVehFinAddr1.Name = "txtBuyCurVehFinAddr1"
		Me.txtBuyCurVehFinAddr1.Size = New System.Drawing.Size(203, 23)
		Me.txtBuyCurVehFinAddr1.TabIndex = 2
		Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
		Me.GroupBox8.Controls.Add(Me.Label129)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditType3)
		Me.GroupBox8.Controls.Add(Me.Label130)
		Me.GroupBox8.Controls.Add(Me.UltraCombo3)
		Me.GroupBox8.Controls.Add(Me.Label131)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditPmt3)
		Me.GroupBox8.Controls.Add(Me.Label132)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditName3)
		Me.GroupBox8.Controls.Add(Me.Label133)
		Me.GroupBox8.Controls.Add(Me.Label134)
		Me.GroupBox8.Controls.Add(Me.Label135)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditBalance3)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditAcct3)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditAddr3)
		Me.GroupBox8.Controls.Add(Me.Label116)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditType2)
		Me.GroupBox8.Controls.Add(Me.Label122)
		Me.GroupBox8.Controls.Add(Me.UltraCombo2)
		Me.GroupBox8.Controls.Add(Me.Label124)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditPmt2)
		Me.GroupBox8.Controls.Add(Me.Label125)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditName2)
		Me.GroupBox8.Controls.Add(Me.Label126)
		Me.GroupBox8.Controls.Add(Me.Label127)
		Me.GroupBox8.Controls.Add(Me.Label128)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditBalance2)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditAcct2)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditAddr2)
		Me.GroupBox8.Controls.Add(Me.Label111)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditType1)
		Me.GroupBox8.Controls.Add(Me.Label103)
		Me.GroupBox8.Controls.Add(Me.UltraCombo1)
		Me.GroupBox8.Controls.Add(Me.Label106)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditPmt1)
		Me.GroupBox8.Controls.Add(Me.Label107)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditName1)
		Me.GroupBox8.Controls.Add(Me.Label108)
		Me.GroupBox8.Controls.Add(Me.Label109)
		Me.GroupBox8.Controls.Add(Me.Label110)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditBalance1)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditAcct1)
		Me.GroupBox8.Controls.Add(Me.txtBuyOtherCreditAddr1)
		Me.GroupBox8.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox8.ForeColor = System.Drawing.Color.Black
		Me.GroupBox8.Location = New System.Drawing.Point(0, 100)
		Me.GroupBox8.Name = "GroupBox8"
		Me.GroupBox8.Size = New System.Drawing.Size(863, 141)
		Me.GroupBox8.TabIndex = 38
		Me.GroupBox8.TabStop = False
		Me.GroupBox8.Text = "Other Credit Lines"
		Me.Label129.BackColor = System.Drawing.Color.Transparent
		Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label129.ForeColor = System.Drawing.Color.Black
		Me.Label129.Location = New System.Drawing.Point(3, 100)
		Me.Label129.Name = "Label129"
		Me.Label129.Size = New System.Drawing.Size(90, 16)
		Me.Label129.TabIndex = 161
		Me.Label129.Text = "Type of Credit"
		Me.txtBuyOtherCreditType3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyOtherCreditType3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyOtherCreditType3.Location = New System.Drawing.Point(3, 116)
		Me.txtBuyOtherCreditType3.Name = "txtBuyOtherCreditType3"
		Me.txtBuyOtherCreditType3.Size = New System.Drawing.Size(90, 23)
		Me.txtBuyOtherCreditType3.TabIndex = 160
		Me.Label130.BackColor = System.Drawing.Color.Transparent
		Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label130.ForeColor = System.Drawing.Color.Black
		Me.Label130.Location = New System.Drawing.Point(232, 100)
		Me.Label130.Name = "Label130"
		Me.Label130.Size = New System.Drawing.Size(84, 12)
		Me.Label130.TabIndex = 159
		Me.Label130.Text = "Status"
		Me.UltraCombo3.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
		Appearance1.BackColor = System.Drawing.Color.White
		Me.UltraCombo3.DisplayLayout.Appearance = Appearance1
		Me.UltraCombo3.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
		Me.UltraCombo3.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
		Me.UltraCombo3.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
		Appearance2.BackColor = System.Drawing.Color.Transparent
		Me.UltraCombo3.DisplayLayout.Override.CardAreaAppearance = Appearance2
		Me.UltraCombo3.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
		Me.UltraCombo3.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
		Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
		Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
		Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Appearance3.FontData.BoldAsString = "True"
		Appearance3.FontData.Name = "Arial"
		Appearance3.FontData.SizeInPoints = 10.0!
		Appearance3.ForeColor = System.Drawing.Color.White
		Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
		Me.UltraCombo3.DisplayLayout.Override.HeaderAppearance = Appearance3
		Me.UltraCombo3.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
		Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
		Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
		Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Me.UltraCombo3.DisplayLayout.Override.RowSelectorAppearance = Appearance4
		Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
		Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
		Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Me.UltraCombo3.DisplayLayout.Override.SelectedRowAppearance = Appearance5
		Me.UltraCombo3.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
		Me.UltraCombo3.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
		Me.UltraCombo3.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
		Me.UltraCombo3.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
		Me.UltraCombo3.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
		Me.UltraCombo3.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
		Me.UltraCombo3.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
		Me.UltraCombo3.DisplayMember = ""
		Me.UltraCombo3.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
		Me.UltraCombo3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UltraCombo3.Location = New System.Drawing.Point(232, 115)
		Me.UltraCombo3.Name = "UltraCombo3"
		Me.UltraCombo3.Size = New System.Drawing.Size(96, 24)
		Me.UltraCombo3.TabIndex = 14
		Me.UltraCombo3.ValueMember = ""
		Me.Label131.BackColor = System.Drawing.Color.Transparent
		Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label131.ForeColor = System.Drawing.Color.Black
		Me.Label131.Location = New System.Drawing.Point(723, 98)
		Me.Label131.Name = "Label131"
		Me.Label131.Size = New System.Drawing.Size(81, 16)
		Me.Label131.TabIndex = 157
		Me.Label131.Text = "Mo Payment"
		Me.txtBuyOtherCreditPmt3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyOtherCreditPmt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyOtherCreditPmt3.Location = New System.Drawing.Point(723, 114)
		Me.txtBuyOtherCreditPmt3.Name = "txtBuyOtherCreditPmt3"
		Me.txtBuyOtherCreditPmt3.Size = New System.Drawing.Size(81, 23)
		Me.txtBuyOtherCreditPmt3.TabIndex = 18
		Me.txtBuyOtherCreditPmt3.Text = "$0.00"
		Me.Label132.BackColor = System.Drawing.Color.Transparent
		Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label132.ForeColor = System.Drawing.Color.Black
		Me.Label132.Location = New System.Drawing.Point(98, 100)
		Me.Label132.Name = "Label132"
		Me.Label132.Size = New System.Drawing.Size(128, 16)
		Me.Label132.TabIndex = 155
		Me.Label132.Text = "Creditor Name"
		Me.txtBuyOtherCreditName3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyOtherCreditName3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyOtherCreditName3.Location = New System.Drawing.Point(98, 116)
		Me.txtBuyOtherCreditName3.Name = "txtBuyOtherCreditName3"
		Me.txtBuyOtherCreditName3.Size = New System.Drawing.Size(128, 23)
		Me.txtBuyOtherCreditName3.TabIndex = 13
		Me.Label133.BackColor = System.Drawing.Color.Transparent
		Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label133.ForeColor = System.Drawing.Color.Black
		Me.Label133.Location = New System.Drawing.Point(633, 99)
		Me.Label133.Name = "Label133"
		Me.Label133.Size = New System.Drawing.Size(84, 16)
		Me.Label133.TabIndex = 153
		Me.Label133.Text = "Balance"
		Me.Label134.BackColor = System.Drawing.Color.Transparent
		Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label134.ForeColor = System.Drawing.Color.Black
		Me.Label134.Location = New System.Drawing.Point(514, 99)
		Me.Label134.Name = "Label134"
		Me.Label134.Size = New System.Drawing.Size(116, 16)
		Me.Label134.TabIndex = 152
		Me.Label134.Text = "Account #"
		Me.Label135.BackColor = System.Drawing.Color.Transparent
		Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label135.ForeColor = System.Drawing.Color.Black
		Me.Label135.Location = New System.Drawing.Point(334, 99)
		Me.Label135.Name = "Label135"
		Me.Label135.Size = New System.Drawing.Size(171, 16)
		Me.Label135.TabIndex = 151
		Me.Label135.Text = "Address"
		Me.txtBuyOtherCreditBalance3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyOtherCreditBalance3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyOtherCreditBalance3.Location = New System.Drawing.Point(636, 115)
		Me.txtBuyOtherCreditBalance3.Name = "txtBuyOtherCreditBalance3"
		Me.txtBuyOtherCreditBalance3.Size = New System.Drawing.Size(81, 23)
		Me.txtBuyOtherCreditBalance3.TabIndex = 17
		Me.txtBuyOtherCreditBalance3.Text = "$0.00"
		Me.txtBuyOtherCreditAcct3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyOtherCreditAcct3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyOtherCreditAcct3.Location = New System.Drawing.Point(514, 115)
		Me.txtBuyOtherCreditAcct3.Name = "txtBuyOtherCreditAcct3"
		Me.txtBuyOtherCreditAcct3.Size = New System.Drawing.Size(116, 23)
		Me.txtBuyOtherCreditAcct3.TabIndex = 16
		Me.txtBuyOtherCreditAddr3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyOtherCreditAddr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyOtherCreditAddr3.Location = New System.Drawing.Point(334, 115)
		Me.txtBuyOtherCreditAddr3.Name = "txtBuyOtherCreditAddr3"
		Me.txtBuyOtherCreditAddr3.Size = New System.Drawing.Size(174, 23)
		Me.txtBuyOtherCreditAddr3.TabIndex = 15
		Me.Label116.BackColor = System.Drawing.Color.Transparent
		Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label116.ForeColor = System.Drawing.Color.Black
		Me.Label116.Location = New System.Drawing.Point(3, 61)
		Me.Label116.Name = "Label116"
		Me.Label116.Size = New System.Drawing.Size(90, 16)
		Me.Label116.TabIndex = 147
		Me.Label116.Text = "Type of Credit"
		Me.txtBuyOtherCreditType2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtBuyOtherCreditType2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBuyOtherCreditType2.Location = New System.Drawing.Point(3, 77)
		Me.txtBuyOtherCreditType2.Name = "txtBuyOtherCreditType2"
		Me.txtBuyOtherCreditType2.Size = New System.Drawing.Size(90, 23)
		Me.txtBuyOtherCreditType2.TabIndex = 146
		Me.Label122.BackColor = System.Drawing.Color.Transparent
		Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label122.ForeColor = System.Drawing.Color.Black
		Me.Label122.Location = New System.Drawing.Point(232, 61)
		Me.Label122.Name = "Label122"
		Me.Label122.Size = New System.Drawing.Size(84, 12)
		Me.Label122.TabIndex = 145
		Me.Label122.Text = "Status"
		Me.UltraCombo2.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
		Appearance6.BackColor = System.Drawing.Color.White
		Me.UltraCombo2.DisplayLayout.Appearance = Appearance6
		Me.UltraCombo2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
		Me.UltraCombo2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
		Me.UltraCombo2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
		Appearance7.BackColor = System.Drawing.Color.Transparent
		Me.UltraCombo2.DisplayLayout.Override.CardAreaAppearance = Appearance7
		Me.UltraCombo2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
		Me.UltraCombo2.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
	End Sub

#End Region

End Class
