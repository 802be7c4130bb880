Partial Public Class frmCustomerCreditReport
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerCreditReport))
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        '
        'Label70
        '
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(96, 16)
        Me.Label70.TabIndex = 95
        Me.Label70.Text = "Postal"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(541, 60)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(40, 16)
        Me.Label71.TabIndex = 94
        Me.Label71.Text = "State"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(429, 60)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(96, 16)
        Me.Label72.TabIndex = 93
        Me.Label72.Text = "City"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(216, 60)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(192, 16)
        Me.Label73.TabIndex = 92
        Me.Label73.Text = "Address"
        '
        'txtCoBuyPrevEmployerZip1
        '
        Me.txtCoBuyPrevEmployerZip1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployerZip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployerZip1.Location = New System.Drawing.Point(587, 76)
        Me.txtCoBuyPrevEmployerZip1.Name = "txtCoBuyPrevEmployerZip1"
        Me.txtCoBuyPrevEmployerZip1.Size = New System.Drawing.Size(70, 23)
        Me.txtCoBuyPrevEmployerZip1.TabIndex = 13
        '
        'txtCoBuyPrevEmployerState1
        '
        Me.txtCoBuyPrevEmployerState1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployerState1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployerState1.Location = New System.Drawing.Point(541, 76)
        Me.txtCoBuyPrevEmployerState1.Name = "txtCoBuyPrevEmployerState1"
        Me.txtCoBuyPrevEmployerState1.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyPrevEmployerState1.TabIndex = 12
        '
        'txtCoBuyPrevEmployerCity1
        '
        Me.txtCoBuyPrevEmployerCity1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployerCity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployerCity1.Location = New System.Drawing.Point(429, 76)
        Me.txtCoBuyPrevEmployerCity1.Name = "txtCoBuyPrevEmployerCity1"
        Me.txtCoBuyPrevEmployerCity1.Size = New System.Drawing.Size(104, 23)
        Me.txtCoBuyPrevEmployerCity1.TabIndex = 11
        '
        'txtCoBuyPrevEmployerAddr1
        '
        Me.txtCoBuyPrevEmployerAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevEmployerAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevEmployerAddr1.Location = New System.Drawing.Point(216, 76)
        Me.txtCoBuyPrevEmployerAddr1.Name = "txtCoBuyPrevEmployerAddr1"
        Me.txtCoBuyPrevEmployerAddr1.Size = New System.Drawing.Size(207, 23)
        Me.txtCoBuyPrevEmployerAddr1.TabIndex = 10
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(663, 19)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(96, 16)
        Me.Label74.TabIndex = 87
        Me.Label74.Text = "Phone Number"
        '
        'txtCoBuyCurEmployerPhone
        '
        Me.txtCoBuyCurEmployerPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyCurEmployerPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyCurEmployerPhone.Location = New System.Drawing.Point(663, 35)
        Me.txtCoBuyCurEmployerPhone.Name = "txtCoBuyCurEmployerPhone"
        Me.txtCoBuyCurEmployerPhone.Size = New System.Drawing.Size(109, 23)
        Me.txtCoBuyCurEmployerPhone.TabIndex = 6
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(110, 19)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(98, 16)
        Me.Label75.TabIndex = 64
        Me.Label75.Text = "Employer"
        '
        'txtCoBuyCurEmployer
        '
        Me.txtCoBuyCurEmployer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyCurEmployer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyCurEmployer.Location = New System.Drawing.Point(110, 35)
        Me.txtCoBuyCurEmployer.Name = "txtCoBuyCurEmployer"
        Me.txtCoBuyCurEmployer.Size = New System.Drawing.Size(100, 23)
        Me.txtCoBuyCurEmployer.TabIndex = 1
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(587, 19)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(96, 16)
        Me.Label76.TabIndex = 54
        Me.Label76.Text = "Postal"
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(541, 19)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(40, 16)
        Me.Label77.TabIndex = 53
        Me.Label77.Text = "State"
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(429, 19)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(96, 16)
        Me.Label78.TabIndex = 52
        Me.Label78.Text = "City"
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(216, 19)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(192, 16)
        Me.Label79.TabIndex = 51
        Me.Label79.Text = "Address"
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(8, 19)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(96, 16)
        Me.Label80.TabIndex = 48
        Me.Label80.Text = "Occupation"
        '
        'txtCoBuyCurEmployerZip
        '
        Me.txtCoBuyCurEmployerZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyCurEmployerZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyCurEmployerZip.Location = New System.Drawing.Point(587, 35)
        Me.txtCoBuyCurEmployerZip.Name = "txtCoBuyCurEmployerZip"
        Me.txtCoBuyCurEmployerZip.Size = New System.Drawing.Size(70, 23)
        Me.txtCoBuyCurEmployerZip.TabIndex = 5
        '
        'txtCoBuyCurEmployerState
        '
        Me.txtCoBuyCurEmployerState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyCurEmployerState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyCurEmployerState.Location = New System.Drawing.Point(541, 35)
        Me.txtCoBuyCurEmployerState.Name = "txtCoBuyCurEmployerState"
        Me.txtCoBuyCurEmployerState.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyCurEmployerState.TabIndex = 4
        '
        'txtCoBuyCurEmployerCity
        '
        Me.txtCoBuyCurEmployerCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyCurEmployerCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyCurEmployerCity.Location = New System.Drawing.Point(429, 35)
        Me.txtCoBuyCurEmployerCity.Name = "txtCoBuyCurEmployerCity"
        Me.txtCoBuyCurEmployerCity.Size = New System.Drawing.Size(104, 23)
        Me.txtCoBuyCurEmployerCity.TabIndex = 3
        '
        'txtCoBuyCurEmployerAddr
        '
        Me.txtCoBuyCurEmployerAddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyCurEmployerAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyCurEmployerAddr.Location = New System.Drawing.Point(216, 35)
        Me.txtCoBuyCurEmployerAddr.Name = "txtCoBuyCurEmployerAddr"
        Me.txtCoBuyCurEmployerAddr.Size = New System.Drawing.Size(207, 23)
        Me.txtCoBuyCurEmployerAddr.TabIndex = 2
        '
        'txtCoBuyOccupation
        '
        Me.txtCoBuyOccupation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyOccupation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyOccupation.Location = New System.Drawing.Point(8, 35)
        Me.txtCoBuyOccupation.Name = "txtCoBuyOccupation"
        Me.txtCoBuyOccupation.Size = New System.Drawing.Size(96, 23)
        Me.txtCoBuyOccupation.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.Label150)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyDependents)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyPrev2AddrYear)
        Me.GroupBox6.Controls.Add(Me.Label147)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyPrev2AddrMo)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyPrev1AddrYear)
        Me.GroupBox6.Controls.Add(Me.Label148)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyPrev1AddrMo)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyCurAddrYear)
        Me.GroupBox6.Controls.Add(Me.Label149)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyCurAddrMo)
        Me.GroupBox6.Controls.Add(Me.Label81)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyPrevPhone2)
        Me.GroupBox6.Controls.Add(Me.Label82)
        Me.GroupBox6.Controls.Add(Me.Label83)
        Me.GroupBox6.Controls.Add(Me.Label84)
        Me.GroupBox6.Controls.Add(Me.Label85)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyPrevPostal2)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyPrevState2)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyPrevCity2)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyPrevAddr2)
        Me.GroupBox6.Controls.Add(Me.Label86)
        Me.GroupBox6.Controls.Add(Me.Label87)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyPrevPhone1)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyConPhone)
        Me.GroupBox6.Controls.Add(Me.Label88)
        Me.GroupBox6.Controls.Add(Me.Label89)
        Me.GroupBox6.Controls.Add(Me.Label90)
        Me.GroupBox6.Controls.Add(Me.Label91)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyPrevPostal1)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyPrevState1)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyPrevCity1)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyPrevAddr1)
        Me.GroupBox6.Controls.Add(Me.Label92)
        Me.GroupBox6.Controls.Add(Me.Label93)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyConSSN)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyConBDay)
        Me.GroupBox6.Controls.Add(Me.Label94)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyConJrSr)
        Me.GroupBox6.Controls.Add(Me.Label95)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyConMI)
        Me.GroupBox6.Controls.Add(Me.Label96)
        Me.GroupBox6.Controls.Add(Me.Label97)
        Me.GroupBox6.Controls.Add(Me.Label98)
        Me.GroupBox6.Controls.Add(Me.Label99)
        Me.GroupBox6.Controls.Add(Me.Label100)
        Me.GroupBox6.Controls.Add(Me.Label101)
        Me.GroupBox6.Controls.Add(Me.Label102)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyConDLNo)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyCurPostal)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyCurState)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyCurCity)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyCurAddr)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyConLast)
        Me.GroupBox6.Controls.Add(Me.txtCoBuyConFirst)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(863, 184)
        Me.GroupBox6.TabIndex = 38
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Co-Buyer Information"
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.Location = New System.Drawing.Point(778, 18)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(78, 16)
        Me.Label150.TabIndex = 131
        Me.Label150.Text = "Dependents"
        '
        'txtCoBuyDependents
        '
        Me.txtCoBuyDependents.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyDependents.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyDependents.Location = New System.Drawing.Point(778, 34)
        Me.txtCoBuyDependents.Name = "txtCoBuyDependents"
        Me.txtCoBuyDependents.Size = New System.Drawing.Size(81, 23)
        Me.txtCoBuyDependents.TabIndex = 7
        '
        'txtCoBuyPrev2AddrYear
        '
        Me.txtCoBuyPrev2AddrYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrev2AddrYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrev2AddrYear.Location = New System.Drawing.Point(778, 157)
        Me.txtCoBuyPrev2AddrYear.Name = "txtCoBuyPrev2AddrYear"
        Me.txtCoBuyPrev2AddrYear.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyPrev2AddrYear.TabIndex = 27
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Black
        Me.Label147.Location = New System.Drawing.Point(778, 141)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(78, 16)
        Me.Label147.TabIndex = 128
        Me.Label147.Text = "How Long"
        '
        'txtCoBuyPrev2AddrMo
        '
        Me.txtCoBuyPrev2AddrMo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrev2AddrMo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrev2AddrMo.Location = New System.Drawing.Point(819, 157)
        Me.txtCoBuyPrev2AddrMo.Name = "txtCoBuyPrev2AddrMo"
        Me.txtCoBuyPrev2AddrMo.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyPrev2AddrMo.TabIndex = 28
        '
        'txtCoBuyPrev1AddrYear
        '
        Me.txtCoBuyPrev1AddrYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrev1AddrYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrev1AddrYear.Location = New System.Drawing.Point(778, 116)
        Me.txtCoBuyPrev1AddrYear.Name = "txtCoBuyPrev1AddrYear"
        Me.txtCoBuyPrev1AddrYear.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyPrev1AddrYear.TabIndex = 20
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Location = New System.Drawing.Point(778, 100)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(78, 16)
        Me.Label148.TabIndex = 125
        Me.Label148.Text = "How Long"
        '
        'txtCoBuyPrev1AddrMo
        '
        Me.txtCoBuyPrev1AddrMo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrev1AddrMo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrev1AddrMo.Location = New System.Drawing.Point(819, 116)
        Me.txtCoBuyPrev1AddrMo.Name = "txtCoBuyPrev1AddrMo"
        Me.txtCoBuyPrev1AddrMo.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyPrev1AddrMo.TabIndex = 21
        '
        'txtCoBuyCurAddrYear
        '
        Me.txtCoBuyCurAddrYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyCurAddrYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyCurAddrYear.Location = New System.Drawing.Point(778, 76)
        Me.txtCoBuyCurAddrYear.Name = "txtCoBuyCurAddrYear"
        Me.txtCoBuyCurAddrYear.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyCurAddrYear.TabIndex = 13
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Black
        Me.Label149.Location = New System.Drawing.Point(778, 60)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(78, 16)
        Me.Label149.TabIndex = 122
        Me.Label149.Text = "How Long"
        '
        'txtCoBuyCurAddrMo
        '
        Me.txtCoBuyCurAddrMo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyCurAddrMo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyCurAddrMo.Location = New System.Drawing.Point(819, 76)
        Me.txtCoBuyCurAddrMo.Name = "txtCoBuyCurAddrMo"
        Me.txtCoBuyCurAddrMo.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyCurAddrMo.TabIndex = 14
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(644, 141)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(96, 13)
        Me.Label81.TabIndex = 103
        Me.Label81.Text = "Phone Number"
        '
        'txtCoBuyPrevPhone2
        '
        Me.txtCoBuyPrevPhone2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevPhone2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevPhone2.Location = New System.Drawing.Point(644, 157)
        Me.txtCoBuyPrevPhone2.Name = "txtCoBuyPrevPhone2"
        Me.txtCoBuyPrevPhone2.Size = New System.Drawing.Size(128, 23)
        Me.txtCoBuyPrevPhone2.TabIndex = 26
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(550, 141)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(96, 13)
        Me.Label82.TabIndex = 101
        Me.Label82.Text = "Postal"
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(486, 141)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(40, 13)
        Me.Label83.TabIndex = 100
        Me.Label83.Text = "State"
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(326, 141)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(96, 13)
        Me.Label84.TabIndex = 99
        Me.Label84.Text = "City"
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(8, 141)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(192, 13)
        Me.Label85.TabIndex = 98
        Me.Label85.Text = "Previous Address"
        '
        'txtCoBuyPrevPostal2
        '
        Me.txtCoBuyPrevPostal2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevPostal2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevPostal2.Location = New System.Drawing.Point(550, 157)
        Me.txtCoBuyPrevPostal2.Name = "txtCoBuyPrevPostal2"
        Me.txtCoBuyPrevPostal2.Size = New System.Drawing.Size(88, 23)
        Me.txtCoBuyPrevPostal2.TabIndex = 25
        '
        'txtCoBuyPrevState2
        '
        Me.txtCoBuyPrevState2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevState2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevState2.Location = New System.Drawing.Point(486, 157)
        Me.txtCoBuyPrevState2.Name = "txtCoBuyPrevState2"
        Me.txtCoBuyPrevState2.Size = New System.Drawing.Size(56, 23)
        Me.txtCoBuyPrevState2.TabIndex = 24
        '
        'txtCoBuyPrevCity2
        '
        Me.txtCoBuyPrevCity2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevCity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevCity2.Location = New System.Drawing.Point(326, 157)
        Me.txtCoBuyPrevCity2.Name = "txtCoBuyPrevCity2"
        Me.txtCoBuyPrevCity2.Size = New System.Drawing.Size(152, 23)
        Me.txtCoBuyPrevCity2.TabIndex = 23
        '
        'txtCoBuyPrevAddr2
        '
        Me.txtCoBuyPrevAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevAddr2.Location = New System.Drawing.Point(8, 157)
        Me.txtCoBuyPrevAddr2.Name = "txtCoBuyPrevAddr2"
        Me.txtCoBuyPrevAddr2.Size = New System.Drawing.Size(312, 23)
        Me.txtCoBuyPrevAddr2.TabIndex = 22
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(644, 101)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(96, 13)
        Me.Label86.TabIndex = 88
        Me.Label86.Text = "Phone Number"
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(644, 59)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(96, 16)
        Me.Label87.TabIndex = 87
        Me.Label87.Text = "Phone Number"
        '
        'txtCoBuyPrevPhone1
        '
        Me.txtCoBuyPrevPhone1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevPhone1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevPhone1.Location = New System.Drawing.Point(644, 117)
        Me.txtCoBuyPrevPhone1.Name = "txtCoBuyPrevPhone1"
        Me.txtCoBuyPrevPhone1.Size = New System.Drawing.Size(128, 23)
        Me.txtCoBuyPrevPhone1.TabIndex = 19
        '
        'txtCoBuyConPhone
        '
        Me.txtCoBuyConPhone.AcceptsTab = True
        Me.txtCoBuyConPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyConPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyConPhone.Location = New System.Drawing.Point(644, 75)
        Me.txtCoBuyConPhone.Name = "txtCoBuyConPhone"
        Me.txtCoBuyConPhone.Size = New System.Drawing.Size(128, 23)
        Me.txtCoBuyConPhone.TabIndex = 12
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(550, 101)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(96, 13)
        Me.Label88.TabIndex = 81
        Me.Label88.Text = "Postal"
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(486, 101)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(40, 13)
        Me.Label89.TabIndex = 80
        Me.Label89.Text = "State"
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(326, 101)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(96, 13)
        Me.Label90.TabIndex = 79
        Me.Label90.Text = "City"
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(8, 101)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(192, 13)
        Me.Label91.TabIndex = 78
        Me.Label91.Text = "Previous Address"
        '
        'txtCoBuyPrevPostal1
        '
        Me.txtCoBuyPrevPostal1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevPostal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevPostal1.Location = New System.Drawing.Point(550, 117)
        Me.txtCoBuyPrevPostal1.Name = "txtCoBuyPrevPostal1"
        Me.txtCoBuyPrevPostal1.Size = New System.Drawing.Size(88, 23)
        Me.txtCoBuyPrevPostal1.TabIndex = 18
        '
        'txtCoBuyPrevState1
        '
        Me.txtCoBuyPrevState1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevState1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevState1.Location = New System.Drawing.Point(486, 117)
        Me.txtCoBuyPrevState1.Name = "txtCoBuyPrevState1"
        Me.txtCoBuyPrevState1.Size = New System.Drawing.Size(56, 23)
        Me.txtCoBuyPrevState1.TabIndex = 17
        '
        'txtCoBuyPrevCity1
        '
        Me.txtCoBuyPrevCity1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevCity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevCity1.Location = New System.Drawing.Point(326, 117)
        Me.txtCoBuyPrevCity1.Name = "txtCoBuyPrevCity1"
        Me.txtCoBuyPrevCity1.Size = New System.Drawing.Size(152, 23)
        Me.txtCoBuyPrevCity1.TabIndex = 16
        '
        'txtCoBuyPrevAddr1
        '
        Me.txtCoBuyPrevAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPrevAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevAddr1.Location = New System.Drawing.Point(8, 117)
        Me.txtCoBuyPrevAddr1.Name = "txtCoBuyPrevAddr1"
        Me.txtCoBuyPrevAddr1.Size = New System.Drawing.Size(312, 23)
        Me.txtCoBuyPrevAddr1.TabIndex = 15
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(676, 18)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(96, 16)
        Me.Label92.TabIndex = 70
        Me.Label92.Text = "Birth Date"
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(424, 19)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(118, 16)
        Me.Label93.TabIndex = 69
        Me.Label93.Text = "Social Security #"
        '
        'txtCoBuyConSSN
        '
        Me.txtCoBuyConSSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyConSSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyConSSN.Location = New System.Drawing.Point(424, 35)
        Me.txtCoBuyConSSN.Name = "txtCoBuyConSSN"
        Me.txtCoBuyConSSN.Size = New System.Drawing.Size(118, 23)
        Me.txtCoBuyConSSN.TabIndex = 4
        '
        'txtCoBuyConBDay
        '
        Me.txtCoBuyConBDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyConBDay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtCoBuyConBDay.Location = New System.Drawing.Point(676, 34)
        Me.txtCoBuyConBDay.Name = "txtCoBuyConBDay"
        Me.txtCoBuyConBDay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoBuyConBDay.Size = New System.Drawing.Size(96, 23)
        Me.txtCoBuyConBDay.TabIndex = 6
        Me.txtCoBuyConBDay.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(376, 19)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(40, 16)
        Me.Label94.TabIndex = 66
        Me.Label94.Text = "Jr/Sr"
        '
        'txtCoBuyConJrSr
        '
        Me.txtCoBuyConJrSr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyConJrSr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyConJrSr.Location = New System.Drawing.Point(376, 35)
        Me.txtCoBuyConJrSr.Name = "txtCoBuyConJrSr"
        Me.txtCoBuyConJrSr.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyConJrSr.TabIndex = 3
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(168, 19)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(40, 16)
        Me.Label95.TabIndex = 64
        Me.Label95.Text = "MI"
        '
        'txtCoBuyConMI
        '
        Me.txtCoBuyConMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyConMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyConMI.Location = New System.Drawing.Point(168, 35)
        Me.txtCoBuyConMI.Name = "txtCoBuyConMI"
        Me.txtCoBuyConMI.Size = New System.Drawing.Size(40, 23)
        Me.txtCoBuyConMI.TabIndex = 1
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(550, 19)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(96, 16)
        Me.Label96.TabIndex = 59
        Me.Label96.Text = "Drivers License"
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(550, 59)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(96, 16)
        Me.Label97.TabIndex = 54
        Me.Label97.Text = "Postal"
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(486, 59)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(40, 16)
        Me.Label98.TabIndex = 53
        Me.Label98.Text = "State"
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(326, 59)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(96, 16)
        Me.Label99.TabIndex = 52
        Me.Label99.Text = "City"
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(8, 60)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(192, 16)
        Me.Label100.TabIndex = 51
        Me.Label100.Text = "Current Address"
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(216, 19)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(144, 16)
        Me.Label101.TabIndex = 49
        Me.Label101.Text = "Last Name or Company"
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(8, 19)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(96, 16)
        Me.Label102.TabIndex = 48
        Me.Label102.Text = "First Name"
        '
        'txtCoBuyConDLNo
        '
        Me.txtCoBuyConDLNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyConDLNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyConDLNo.Location = New System.Drawing.Point(550, 35)
        Me.txtCoBuyConDLNo.Name = "txtCoBuyConDLNo"
        Me.txtCoBuyConDLNo.Size = New System.Drawing.Size(120, 23)
        Me.txtCoBuyConDLNo.TabIndex = 5
        '
        'txtCoBuyCurPostal
        '
        Me.txtCoBuyCurPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyCurPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyCurPostal.Location = New System.Drawing.Point(550, 75)
        Me.txtCoBuyCurPostal.Name = "txtCoBuyCurPostal"
        Me.txtCoBuyCurPostal.Size = New System.Drawing.Size(88, 23)
        Me.txtCoBuyCurPostal.TabIndex = 11
        '
        'txtCoBuyCurState
        '
        Me.txtCoBuyCurState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyCurState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyCurState.Location = New System.Drawing.Point(486, 75)
        Me.txtCoBuyCurState.Name = "txtCoBuyCurState"
        Me.txtCoBuyCurState.Size = New System.Drawing.Size(56, 23)
        Me.txtCoBuyCurState.TabIndex = 10
        '
        'txtCoBuyCurCity
        '
        Me.txtCoBuyCurCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyCurCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyCurCity.Location = New System.Drawing.Point(326, 75)
        Me.txtCoBuyCurCity.Name = "txtCoBuyCurCity"
        Me.txtCoBuyCurCity.Size = New System.Drawing.Size(152, 23)
        Me.txtCoBuyCurCity.TabIndex = 9
        '
        'txtCoBuyCurAddr
        '
        Me.txtCoBuyCurAddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyCurAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyCurAddr.Location = New System.Drawing.Point(8, 76)
        Me.txtCoBuyCurAddr.Name = "txtCoBuyCurAddr"
        Me.txtCoBuyCurAddr.Size = New System.Drawing.Size(312, 23)
        Me.txtCoBuyCurAddr.TabIndex = 8
        '
        'txtCoBuyConLast
        '
        Me.txtCoBuyConLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyConLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyConLast.Location = New System.Drawing.Point(216, 35)
        Me.txtCoBuyConLast.Name = "txtCoBuyConLast"
        Me.txtCoBuyConLast.Size = New System.Drawing.Size(152, 23)
        Me.txtCoBuyConLast.TabIndex = 2
        '
        'txtCoBuyConFirst
        '
        Me.txtCoBuyConFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyConFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyConFirst.Location = New System.Drawing.Point(8, 35)
        Me.txtCoBuyConFirst.Name = "txtCoBuyConFirst"
        Me.txtCoBuyConFirst.Size = New System.Drawing.Size(152, 23)
        Me.txtCoBuyConFirst.TabIndex = 0
        '
        'Panel19
        '
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(863, 32)
        Me.Panel19.TabIndex = 0
        '
        'UltraTabPageControl8
        '
        Me.UltraTabPageControl8.Controls.Add(Me.npAssetsDebts)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(863, 568)
        '
        'npAssetsDebts
        '
        Me.npAssetsDebts.BackColor = System.Drawing.Color.Transparent
        Me.npAssetsDebts.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.npAssetsDebts.ContainerImage = ContainerImage1
        Me.npAssetsDebts.ContextMenuButton = False
        Me.npAssetsDebts.Controls.Add(Me.Panel22)
        Me.npAssetsDebts.Controls.Add(Me.Panel21)
        Me.npAssetsDebts.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.npAssetsDebts.FooterImage = HeaderImage3
        Me.npAssetsDebts.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npAssetsDebts.FooterVisible = False
        Me.npAssetsDebts.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.npAssetsDebts.HeaderImage = HeaderImage4
        Me.npAssetsDebts.HeaderText = "Assets / Debts"
        Me.npAssetsDebts.IsExpanded = True
        Me.npAssetsDebts.Location = New System.Drawing.Point(0, 0)
        Me.npAssetsDebts.Name = "npAssetsDebts"
        Me.npAssetsDebts.OriginalFooterVisible = False
        Me.npAssetsDebts.OriginalHeight = 0
        Me.npAssetsDebts.Resizable = False
        Me.npAssetsDebts.Size = New System.Drawing.Size(863, 568)
    End Sub
#End Region

End Class
