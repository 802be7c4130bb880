Partial Public Class frmDeals
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtCoBuyPrevPostal
        '
        txtCoBuyPrevPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyPrevPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyPrevPostal.Location = New System.Drawing.Point(648, 200)
        txtCoBuyPrevPostal.Name = "txtCoBuyPrevPostal"
        txtCoBuyPrevPostal.Size = New System.Drawing.Size(88, 23)
        txtCoBuyPrevPostal.TabIndex = 18
        '
        'txtCoBuyPrevState
        '
        txtCoBuyPrevState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyPrevState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyPrevState.Location = New System.Drawing.Point(584, 200)
        txtCoBuyPrevState.Name = "txtCoBuyPrevState"
        txtCoBuyPrevState.Size = New System.Drawing.Size(56, 23)
        txtCoBuyPrevState.TabIndex = 17
        '
        'txtCoBuyPrevCity
        '
        txtCoBuyPrevCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyPrevCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyPrevCity.Location = New System.Drawing.Point(424, 200)
        txtCoBuyPrevCity.Name = "txtCoBuyPrevCity"
        txtCoBuyPrevCity.Size = New System.Drawing.Size(152, 23)
        txtCoBuyPrevCity.TabIndex = 16
        '
        'txtCoBuyPrevAddr2
        '
        txtCoBuyPrevAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyPrevAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyPrevAddr2.Location = New System.Drawing.Point(424, 160)
        txtCoBuyPrevAddr2.Name = "txtCoBuyPrevAddr2"
        txtCoBuyPrevAddr2.Size = New System.Drawing.Size(312, 23)
        txtCoBuyPrevAddr2.TabIndex = 15
        '
        'txtCoBuyPrevAddr1
        '
        txtCoBuyPrevAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyPrevAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyPrevAddr1.Location = New System.Drawing.Point(424, 120)
        txtCoBuyPrevAddr1.Name = "txtCoBuyPrevAddr1"
        txtCoBuyPrevAddr1.Size = New System.Drawing.Size(312, 23)
        txtCoBuyPrevAddr1.TabIndex = 14
        '
        'Label85
        '
        Label85.BackColor = System.Drawing.Color.Transparent
        Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label85.ForeColor = System.Drawing.Color.Black
        Label85.Location = New System.Drawing.Point(688, 56)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(40, 16)
        Label85.TabIndex = 72
        Label85.Text = "Age"
        '
        'Label86
        '
        Label86.BackColor = System.Drawing.Color.Transparent
        Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label86.ForeColor = System.Drawing.Color.Black
        Label86.Location = New System.Drawing.Point(584, 56)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(96, 16)
        Label86.TabIndex = 70
        Label86.Text = "Birth Date"
        '
        'Label87
        '
        Label87.BackColor = System.Drawing.Color.Transparent
        Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label87.ForeColor = System.Drawing.Color.Black
        Label87.Location = New System.Drawing.Point(424, 56)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(136, 16)
        Label87.TabIndex = 69
        Label87.Text = "Social Security #"
        '
        'txtCoBuyBDay
        '
        txtCoBuyBDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyBDay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        txtCoBuyBDay.Location = New System.Drawing.Point(584, 72)
        txtCoBuyBDay.Name = "txtCoBuyBDay"
        txtCoBuyBDay.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtCoBuyBDay.Size = New System.Drawing.Size(96, 23)
        txtCoBuyBDay.TabIndex = 5
        txtCoBuyBDay.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label88
        '
        Label88.BackColor = System.Drawing.Color.Transparent
        Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label88.ForeColor = System.Drawing.Color.Black
        Label88.Location = New System.Drawing.Point(376, 56)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(40, 16)
        Label88.TabIndex = 66
        Label88.Text = "Jr/Sr"
        '
        'txtCoBuyJrSr
        '
        txtCoBuyJrSr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyJrSr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyJrSr.Location = New System.Drawing.Point(376, 72)
        txtCoBuyJrSr.Name = "txtCoBuyJrSr"
        txtCoBuyJrSr.Size = New System.Drawing.Size(40, 23)
        txtCoBuyJrSr.TabIndex = 3
        '
        'Label89
        '
        Label89.BackColor = System.Drawing.Color.Transparent
        Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.ForeColor = System.Drawing.Color.Black
        Label89.Location = New System.Drawing.Point(168, 56)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(40, 16)
        Label89.TabIndex = 64
        Label89.Text = "MI"
        '
        'txtCoBuyMI
        '
        txtCoBuyMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyMI.Location = New System.Drawing.Point(168, 72)
        txtCoBuyMI.Name = "txtCoBuyMI"
        txtCoBuyMI.Size = New System.Drawing.Size(40, 23)
        txtCoBuyMI.TabIndex = 1
        '
        'Label90
        '
        Label90.BackColor = System.Drawing.Color.Transparent
        Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label90.ForeColor = System.Drawing.Color.Black
        Label90.Location = New System.Drawing.Point(8, 144)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(96, 16)
        Label90.TabIndex = 62
        Label90.Text = "Address Cont."
        '
        'Label91
        '
        Label91.BackColor = System.Drawing.Color.Transparent
        Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label91.ForeColor = System.Drawing.Color.Black
        Label91.Location = New System.Drawing.Point(8, 256)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(96, 16)
        Label91.TabIndex = 59
        Label91.Text = "Drivers License"
        '
        'Label92
        '
        Label92.BackColor = System.Drawing.Color.Transparent
        Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label92.ForeColor = System.Drawing.Color.Black
        Label92.Location = New System.Drawing.Point(576, 256)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(96, 16)
        Label92.TabIndex = 58
        Label92.Text = "Email Addr"
        '
        'Label93
        '
        Label93.BackColor = System.Drawing.Color.Transparent
        Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label93.ForeColor = System.Drawing.Color.Black
        Label93.Location = New System.Drawing.Point(232, 184)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(96, 16)
        Label93.TabIndex = 54
        Label93.Text = "Postal"
        '
        'Label94
        '
        Label94.BackColor = System.Drawing.Color.Transparent
        Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label94.ForeColor = System.Drawing.Color.Black
        Label94.Location = New System.Drawing.Point(168, 184)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(40, 16)
        Label94.TabIndex = 53
        Label94.Text = "State"
        '
        'Label95
        '
        Label95.BackColor = System.Drawing.Color.Transparent
        Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label95.ForeColor = System.Drawing.Color.Black
        Label95.Location = New System.Drawing.Point(8, 184)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(96, 16)
        Label95.TabIndex = 52
        Label95.Text = "City"
        '
        'Label96
        '
        Label96.BackColor = System.Drawing.Color.Transparent
        Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label96.ForeColor = System.Drawing.Color.Black
        Label96.Location = New System.Drawing.Point(8, 104)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(192, 16)
        Label96.TabIndex = 51
        Label96.Text = "Current Address"
        '
        'Label97
        '
        Label97.BackColor = System.Drawing.Color.Transparent
        Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label97.ForeColor = System.Drawing.Color.Black
        Label97.Location = New System.Drawing.Point(216, 56)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(144, 16)
        Label97.TabIndex = 49
        Label97.Text = "Last Name or Company"
        '
        'Label98
        '
        Label98.BackColor = System.Drawing.Color.Transparent
        Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label98.ForeColor = System.Drawing.Color.Black
        Label98.Location = New System.Drawing.Point(8, 56)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(96, 16)
        Label98.TabIndex = 48
        Label98.Text = "First Name"
        '
        'txtCoBuyDLNo
        '
        txtCoBuyDLNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyDLNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyDLNo.Location = New System.Drawing.Point(8, 272)
        txtCoBuyDLNo.Name = "txtCoBuyDLNo"
        txtCoBuyDLNo.Size = New System.Drawing.Size(120, 23)
        txtCoBuyDLNo.TabIndex = 20
        '
        'txtCoBuyEmail
        '
        txtCoBuyEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyEmail.Location = New System.Drawing.Point(576, 272)
        txtCoBuyEmail.Name = "txtCoBuyEmail"
        txtCoBuyEmail.Size = New System.Drawing.Size(160, 23)
        txtCoBuyEmail.TabIndex = 25
        '
        'txtCoBuyCurPostal
        '
        txtCoBuyCurPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyCurPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyCurPostal.Location = New System.Drawing.Point(232, 200)
        txtCoBuyCurPostal.Name = "txtCoBuyCurPostal"
        txtCoBuyCurPostal.Size = New System.Drawing.Size(88, 23)
        txtCoBuyCurPostal.TabIndex = 11
        '
        'txtCoBuyCurState
        '
        txtCoBuyCurState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyCurState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyCurState.Location = New System.Drawing.Point(168, 200)
        txtCoBuyCurState.Name = "txtCoBuyCurState"
        txtCoBuyCurState.Size = New System.Drawing.Size(56, 23)
        txtCoBuyCurState.TabIndex = 10
        '
        'txtCoBuyCurCity
        '
        txtCoBuyCurCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyCurCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyCurCity.Location = New System.Drawing.Point(8, 200)
        txtCoBuyCurCity.Name = "txtCoBuyCurCity"
        txtCoBuyCurCity.Size = New System.Drawing.Size(152, 23)
        txtCoBuyCurCity.TabIndex = 9
        '
        'txtCoBuyCurAddr2
        '
        txtCoBuyCurAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyCurAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyCurAddr2.Location = New System.Drawing.Point(8, 160)
        txtCoBuyCurAddr2.Name = "txtCoBuyCurAddr2"
        txtCoBuyCurAddr2.Size = New System.Drawing.Size(312, 23)
        txtCoBuyCurAddr2.TabIndex = 8
        '
        'txtCoBuyCurAddr1
        '
        txtCoBuyCurAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyCurAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyCurAddr1.Location = New System.Drawing.Point(8, 120)
        txtCoBuyCurAddr1.Name = "txtCoBuyCurAddr1"
        txtCoBuyCurAddr1.Size = New System.Drawing.Size(312, 23)
        txtCoBuyCurAddr1.TabIndex = 7
        '
        'txtCoBuyLast
        '
        txtCoBuyLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyLast.Location = New System.Drawing.Point(216, 72)
        txtCoBuyLast.Name = "txtCoBuyLast"
        txtCoBuyLast.Size = New System.Drawing.Size(152, 23)
        txtCoBuyLast.TabIndex = 2
        '
        'txtCoBuyFirst
        '
        txtCoBuyFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtCoBuyFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCoBuyFirst.Location = New System.Drawing.Point(8, 72)
        txtCoBuyFirst.Name = "txtCoBuyFirst"
        txtCoBuyFirst.Size = New System.Drawing.Size(152, 23)
        txtCoBuyFirst.TabIndex = 0
        '
        'Panel19
        '
        Panel19.Dock = System.Windows.Forms.DockStyle.Top
        Panel19.Location = New System.Drawing.Point(0, 0)
        Panel19.Name = "Panel19"
        Panel19.Size = New System.Drawing.Size(872, 24)
        Panel19.TabIndex = 0
        '
        'UltraTabPageControl8
        '
        Me.UltraTabPageControl8.Controls.Add(Me.NicePanel2)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(872, 572)
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Panel22)
        Me.NicePanel2.Controls.Add(Me.Panel21)
        Me.NicePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        Me.NicePanel2.HeaderText = "Insurance Information"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(872, 572)
        Me.NicePanel2.TabIndex = 6
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel22.Controls.Add(Me.GroupBox7)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(0, 24)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(872, 548)
        Me.Panel22.TabIndex = 1
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(832, 432)
        Me.GroupBox7.TabIndex = 34
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Insurance Information"
        '
        'Panel21
        '
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel21.Location = New System.Drawing.Point(0, 0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(872, 24)
        Me.Panel21.TabIndex = 0
        '
        'UltraTabPageControl9
        '
        Me.UltraTabPageControl9.Controls.Add(Me.Panel15)
        Me.UltraTabPageControl9.Controls.Add(Me.Panel16)
        Me.UltraTabPageControl9.Location = New System.Drawing.Point(2, 25)
        Me.UltraTabPageControl9.Name = "UltraTabPageControl9"
        Me.UltraTabPageControl9.Size = New System.Drawing.Size(892, 592)
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.NicePanel5)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(0, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(892, 592)
        Me.Panel15.TabIndex = 1
        '
        'NicePanel5
        '
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.GroupBox15)
        Me.NicePanel5.Controls.Add(Me.GroupBox16)
        Me.NicePanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        Me.NicePanel5.HeaderText = "Sales Notes"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 0
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(892, 592)
        Me.NicePanel5.TabIndex = 4
        '
        'GroupBox15
        '
        Me.GroupBox15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox15.Controls.Add(Me.TextBox125)
        Me.GroupBox15.Location = New System.Drawing.Point(8, 353)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(880, 224)
        Me.GroupBox15.TabIndex = 34
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Note History"
        '
        'TextBox125
        '
        Me.TextBox125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox125.Location = New System.Drawing.Point(3, 19)
        Me.TextBox125.Multiline = True
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(874, 202)
        Me.TextBox125.TabIndex = 1
        Me.TextBox125.Text = "TextBox125"
        '
        'GroupBox16
        '
        Me.GroupBox16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox16.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox16.Controls.Add(Me.TextBox133)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.Black
        Me.GroupBox16.Location = New System.Drawing.Point(8, 64)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(880, 192)
        Me.GroupBox16.TabIndex = 33
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Add Note"
        '
        'TextBox133
        '
        Me.TextBox133.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox133.Location = New System.Drawing.Point(3, 19)
        Me.TextBox133.Multiline = True
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(874, 170)
        Me.TextBox133.TabIndex = 0
        Me.TextBox133.Text = "TextBox133"
        '
        'Panel16
        '
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(0, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(892, 592)
        Me.Panel16.TabIndex = 0
        '
        'UltraTabPageControl10
        '
        Me.UltraTabPageControl10.Controls.Add(Me.NicePanel6)
        Me.UltraTabPageControl10.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl10.Name = "UltraTabPageControl10"
        Me.UltraTabPageControl10.Size = New System.Drawing.Size(892, 592)
        '
        'NicePanel6
        '
        Me.NicePanel6.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel6.CollapseButton = False
        Me.NicePanel6.ContextMenuButton = False
        Me.NicePanel6.Controls.Add(Me.GroupBox17)
        Me.NicePanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NicePanel6.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel6.FooterVisible = False
        Me.NicePanel6.ForeColor = System.Drawing.Color.Black
        Me.NicePanel6.HeaderText = "Vehicle Deal Notes"
        Me.NicePanel6.IsExpanded = True
        Me.NicePanel6.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel6.Name = "NicePanel6"
        Me.NicePanel6.OriginalFooterVisible = False
        Me.NicePanel6.OriginalHeight = 0
        Me.NicePanel6.Resizable = False
        Me.NicePanel6.Size = New System.Drawing.Size(892, 592)
        Me.NicePanel6.TabIndex = 5
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.TextBox134)
        Me.GroupBox17.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(848, 488)
        Me.GroupBox17.TabIndex = 0
        Me.GroupBox17.TabStop = False
        '
        'TextBox134
        '
        Me.TextBox134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox134.Location = New System.Drawing.Point(3, 19)
        Me.TextBox134.Multiline = True
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(842, 466)
        Me.TextBox134.TabIndex = 1
        Me.TextBox134.Text = "TextBox134"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.ndDealInfo)
        Me.UltraTabPageControl1.Controls.Add(Me.Panel6)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(2, 25)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(896, 619)
        '
        'ndDealInfo
        '
        Me.ndDealInfo.BackColor = System.Drawing.Color.Transparent
        Me.ndDealInfo.CollapseButton = False
        Me.ndDealInfo.ContextMenuButton = False
        Me.ndDealInfo.Controls.Add(Me.Panel5)
        Me.ndDealInfo.Controls.Add(Me.Panel4)
        Me.ndDealInfo.Controls.Add(Me.Panel3)
        Me.ndDealInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ndDealInfo.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.ndDealInfo.FooterVisible = False
        Me.ndDealInfo.ForeColor = System.Drawing.Color.Black
        Me.ndDealInfo.HeaderText = "Deal Information"
        Me.ndDealInfo.IsExpanded = True
        Me.ndDealInfo.Location = New System.Drawing.Point(0, 0)
        Me.ndDealInfo.Name = "ndDealInfo"
        Me.ndDealInfo.OriginalFooterVisible = False
        Me.ndDealInfo.OriginalHeight = 0
        Me.ndDealInfo.Resizable = False
        Me.ndDealInfo.Size = New System.Drawing.Size(896, 541)
        Me.ndDealInfo.TabIndex = 5
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Panel11)
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 104)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(896, 437)
        Me.Panel5.TabIndex = 2
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.txtPaidOther)
        Me.Panel11.Controls.Add(Me.txtMisc)
        Me.Panel11.Controls.Add(Me.txtMFRRebate)
        Me.Panel11.Controls.Add(Me.txtCashDown)
        Me.Panel11.Controls.Add(Me.txtAskingPrice)
        Me.Panel11.Controls.Add(Me.cboCustomerSource)
        Me.Panel11.Controls.Add(Me.cboLender)
        Me.Panel11.Controls.Add(Me.cmdOffialFees)
        Me.Panel11.Controls.Add(Me.GroupBox4)
        Me.Panel11.Controls.Add(Me.Label16)
        Me.Panel11.Controls.Add(Me.Label17)
        Me.Panel11.Controls.Add(Me.txtToWhom)
        Me.Panel11.Controls.Add(Me.Label19)
        Me.Panel11.Controls.Add(Me.txtLienHolder)
        Me.Panel11.Controls.Add(Me.Label20)
        Me.Panel11.Controls.Add(Me.txtCreditDisability)
        Me.Panel11.Controls.Add(Me.txtVehicleInsurance)
        Me.Panel11.Controls.Add(Me.txtServiceContract2)
        Me.Panel11.Controls.Add(Me.txtServiceContract1)
        Me.Panel11.Controls.Add(Me.txtSellerFees)
        Me.Panel11.Controls.Add(Me.txtOffialFees)
        Me.Panel11.Controls.Add(Me.txtGAPInsAmount)
        Me.Panel11.Controls.Add(Me.Label14)
        Me.Panel11.Controls.Add(Me.txtNetTrade)
        Me.Panel11.Controls.Add(Me.Label13)
        Me.Panel11.Controls.Add(Me.txtPayOff)
        Me.Panel11.Controls.Add(Me.Label12)
        Me.Panel11.Controls.Add(Me.txtTradeIns)
        Me.Panel11.Controls.Add(Me.txtDeferredDown)
        Me.Panel11.Controls.Add(Me.txtAccessories)
        Me.Panel11.Controls.Add(Me.Label8)
        Me.Panel11.Controls.Add(Me.Label7)
        Me.Panel11.Controls.Add(Me.Label1)
        Me.Panel11.Controls.Add(Me.cmdCashDown)
        Me.Panel11.Controls.Add(Me.cmdGapInsurance)
        Me.Panel11.Controls.Add(Me.cmdTransIns)
        Me.Panel11.Controls.Add(Me.cmdDeferredDown)
        Me.Panel11.Controls.Add(Me.cmdAccessories)
        Me.Panel11.Controls.Add(Me.cmdCeditDisability)
        Me.Panel11.Controls.Add(Me.cmdVehicleInsurance)
        Me.Panel11.Controls.Add(Me.cmdServiceContract2)
        Me.Panel11.Controls.Add(Me.cmdServiceContract1)
        Me.Panel11.Controls.Add(Me.cmdSellerFees)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(632, 437)
        Me.Panel11.TabIndex = 5
        '
        'txtPaidOther
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Me.txtPaidOther.Appearance = Appearance1
        Me.txtPaidOther.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Solid]
        Me.txtPaidOther.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtPaidOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaidOther.Location = New System.Drawing.Point(144, 304)
        Me.txtPaidOther.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPaidOther.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtPaidOther.Name = "txtPaidOther"
        Me.txtPaidOther.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPaidOther.Size = New System.Drawing.Size(136, 22)
        Me.txtPaidOther.TabIndex = 4
        '
        'txtMisc
        '
        Me.txtMisc.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Solid]
        Me.txtMisc.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMisc.Location = New System.Drawing.Point(144, 112)
        Me.txtMisc.Margin = New System.Windows.Forms.Padding(0)
        Me.txtMisc.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtMisc.Name = "txtMisc"
        Me.txtMisc.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMisc.Size = New System.Drawing.Size(136, 22)
        Me.txtMisc.TabIndex = 3
        '
        'txtMFRRebate
        '
        Me.txtMFRRebate.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Solid]
        Me.txtMFRRebate.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtMFRRebate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMFRRebate.Location = New System.Drawing.Point(144, 81)
        Me.txtMFRRebate.Margin = New System.Windows.Forms.Padding(0)
        Me.txtMFRRebate.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtMFRRebate.Name = "txtMFRRebate"
        Me.txtMFRRebate.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMFRRebate.Size = New System.Drawing.Size(136, 22)
        Me.txtMFRRebate.TabIndex = 2
        '
        'txtCashDown
        '
        Me.txtCashDown.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Solid]
        Me.txtCashDown.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtCashDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashDown.Location = New System.Drawing.Point(144, 48)
        Me.txtCashDown.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCashDown.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtCashDown.Name = "txtCashDown"
        Me.txtCashDown.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCashDown.Size = New System.Drawing.Size(136, 22)
        Me.txtCashDown.TabIndex = 1
        '
        'txtAskingPrice
        '
        Me.txtAskingPrice.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Solid]
        Me.txtAskingPrice.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtAskingPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAskingPrice.Location = New System.Drawing.Point(144, 17)
        Me.txtAskingPrice.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAskingPrice.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtAskingPrice.Name = "txtAskingPrice"
        Me.txtAskingPrice.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtAskingPrice.Size = New System.Drawing.Size(136, 22)
        Me.txtAskingPrice.TabIndex = 0
        '
        'cboCustomerSource
        '
        Me.cboCustomerSource.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance2.BackColor = System.Drawing.Color.White
        Me.cboCustomerSource.DisplayLayout.Appearance = Appearance2
        Me.cboCustomerSource.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboCustomerSource.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboCustomerSource.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Me.cboCustomerSource.DisplayLayout.Override.CardAreaAppearance = Appearance3
        Me.cboCustomerSource.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboCustomerSource.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 10.0!
        Appearance4.ForeColor = System.Drawing.Color.White
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboCustomerSource.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.cboCustomerSource.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCustomerSource.DisplayLayout.Override.RowSelectorAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCustomerSource.DisplayLayout.Override.SelectedRowAppearance = Appearance6
        Me.cboCustomerSource.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCustomerSource.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCustomerSource.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboCustomerSource.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboCustomerSource.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboCustomerSource.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboCustomerSource.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboCustomerSource.DisplayMember = ""
        Me.cboCustomerSource.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboCustomerSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCustomerSource.Location = New System.Drawing.Point(440, 333)
        Me.cboCustomerSource.Name = "cboCustomerSource"
        Me.cboCustomerSource.Size = New System.Drawing.Size(152, 24)
        Me.cboCustomerSource.TabIndex = 8
        Me.cboCustomerSource.ValueMember = ""
        '
        'cboLender
        '
        Me.cboLender.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance7.BackColor = System.Drawing.Color.White
        Me.cboLender.DisplayLayout.Appearance = Appearance7
        Me.cboLender.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboLender.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboLender.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Me.cboLender.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Me.cboLender.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboLender.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 10.0!
        Appearance9.ForeColor = System.Drawing.Color.White
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboLender.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.cboLender.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboLender.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboLender.DisplayLayout.Override.SelectedRowAppearance = Appearance11
        Me.cboLender.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboLender.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboLender.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboLender.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboLender.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboLender.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboLender.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboLender.DisplayMember = ""
        Me.cboLender.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboLender.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLender.Location = New System.Drawing.Point(440, 303)
        Me.cboLender.Name = "cboLender"
        Me.cboLender.Size = New System.Drawing.Size(152, 24)
        Me.cboLender.TabIndex = 7
        Me.cboLender.ValueMember = ""
        '
        'cmdOffialFees
        '
        Me.cmdOffialFees.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOffialFees.FlatAppearance.BorderSize = 0
        Me.cmdOffialFees.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOffialFees.ForeColor = System.Drawing.Color.Blue
        Me.cmdOffialFees.Location = New System.Drawing.Point(283, 16)
        Me.cmdOffialFees.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdOffialFees.Name = "cmdOffialFees"
        Me.cmdOffialFees.Size = New System.Drawing.Size(151, 24)
        Me.cmdOffialFees.TabIndex = 73
        Me.cmdOffialFees.Text = "Official/DMV Fees"
        Me.cmdOffialFees.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtSalesTaxAmt)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.txtTaxCounty)
        Me.GroupBox4.Controls.Add(Me.txtTaxPercent)
        Me.GroupBox4.Controls.Add(Me.cmdTaxRates)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 360)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(592, 72)
        Me.GroupBox4.TabIndex = 59
        Me.GroupBox4.TabStop = False
        '
        'txtSalesTaxAmt
        '
        Me.txtSalesTaxAmt.BackColor = System.Drawing.Color.Blue
        Me.txtSalesTaxAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSalesTaxAmt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSalesTaxAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalesTaxAmt.ForeColor = System.Drawing.Color.White
        Me.txtSalesTaxAmt.Location = New System.Drawing.Point(464, 16)
        Me.txtSalesTaxAmt.Name = "txtSalesTaxAmt"
        Me.txtSalesTaxAmt.ReadOnly = True
        Me.txtSalesTaxAmt.Size = New System.Drawing.Size(120, 23)
        Me.txtSalesTaxAmt.TabIndex = 17
        Me.txtSalesTaxAmt.TabStop = False
        Me.txtSalesTaxAmt.Text = "$0.00"
        Me.txtSalesTaxAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(344, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 24)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Sales Tax"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTaxCounty
        '
        Me.txtTaxCounty.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTaxCounty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxCounty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxCounty.Location = New System.Drawing.Point(144, 40)
        Me.txtTaxCounty.Name = "txtTaxCounty"
        Me.txtTaxCounty.Size = New System.Drawing.Size(160, 23)
        Me.txtTaxCounty.TabIndex = 8
        Me.txtTaxCounty.TabStop = False
        Me.txtTaxCounty.Text = "Los Angeles"
        '
        'txtTaxPercent
        '
        Me.txtTaxPercent.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTaxPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxPercent.Location = New System.Drawing.Point(144, 16)
        Me.txtTaxPercent.Name = "txtTaxPercent"
    End Sub

#End Region

End Class
