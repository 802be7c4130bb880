Partial Public Class frmCustomerCreditReport
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(777, 101)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(78, 16)
        Me.Label31.TabIndex = 119
        Me.Label31.Text = "How Long"
        '
        'txtBuyPrevEmployerHLYears2
        '
        Me.txtBuyPrevEmployerHLYears2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployerHLYears2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployerHLYears2.Location = New System.Drawing.Point(777, 117)
        Me.txtBuyPrevEmployerHLYears2.Name = "txtBuyPrevEmployerHLYears2"
        Me.txtBuyPrevEmployerHLYears2.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyPrevEmployerHLYears2.TabIndex = 24
        '
        'txtBuyPrevEmployerHLMonths1
        '
        Me.txtBuyPrevEmployerHLMonths1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployerHLMonths1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployerHLMonths1.Location = New System.Drawing.Point(818, 76)
        Me.txtBuyPrevEmployerHLMonths1.Name = "txtBuyPrevEmployerHLMonths1"
        Me.txtBuyPrevEmployerHLMonths1.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyPrevEmployerHLMonths1.TabIndex = 17
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(777, 60)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 16)
        Me.Label23.TabIndex = 116
        Me.Label23.Text = "How Long"
        '
        'txtBuyPrevEmployerHLYears1
        '
        Me.txtBuyPrevEmployerHLYears1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployerHLYears1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployerHLYears1.Location = New System.Drawing.Point(777, 76)
        Me.txtBuyPrevEmployerHLYears1.Name = "txtBuyPrevEmployerHLYears1"
        Me.txtBuyPrevEmployerHLYears1.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyPrevEmployerHLYears1.TabIndex = 16
        '
        'txtBuyCurEmployerHLMonths
        '
        Me.txtBuyCurEmployerHLMonths.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyCurEmployerHLMonths.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyCurEmployerHLMonths.Location = New System.Drawing.Point(818, 35)
        Me.txtBuyCurEmployerHLMonths.Name = "txtBuyCurEmployerHLMonths"
        Me.txtBuyCurEmployerHLMonths.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyCurEmployerHLMonths.TabIndex = 9
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(777, 19)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(78, 16)
        Me.Label20.TabIndex = 113
        Me.Label20.Text = "How Long"
        '
        'txtBuyCurEmployerHLYears
        '
        Me.txtBuyCurEmployerHLYears.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyCurEmployerHLYears.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyCurEmployerHLYears.Location = New System.Drawing.Point(777, 35)
        Me.txtBuyCurEmployerHLYears.Name = "txtBuyCurEmployerHLYears"
        Me.txtBuyCurEmployerHLYears.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyCurEmployerHLYears.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(662, 101)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 16)
        Me.Label13.TabIndex = 111
        Me.Label13.Text = "Phone Number"
        '
        'txtBuyPrevEmployerPhone2
        '
        Me.txtBuyPrevEmployerPhone2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployerPhone2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployerPhone2.Location = New System.Drawing.Point(662, 117)
        Me.txtBuyPrevEmployerPhone2.Name = "txtBuyPrevEmployerPhone2"
        Me.txtBuyPrevEmployerPhone2.Size = New System.Drawing.Size(109, 23)
        Me.txtBuyPrevEmployerPhone2.TabIndex = 23
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(8, 101)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(152, 16)
        Me.Label14.TabIndex = 109
        Me.Label14.Text = "Previous Employer"
        '
        'txtBuyPrevEmployer2
        '
        Me.txtBuyPrevEmployer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployer2.Location = New System.Drawing.Point(8, 117)
        Me.txtBuyPrevEmployer2.Name = "txtBuyPrevEmployer2"
        Me.txtBuyPrevEmployer2.Size = New System.Drawing.Size(202, 23)
        Me.txtBuyPrevEmployer2.TabIndex = 18
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(586, 101)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 16)
        Me.Label15.TabIndex = 107
        Me.Label15.Text = "Postal"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(540, 101)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 16)
        Me.Label16.TabIndex = 106
        Me.Label16.Text = "State"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(428, 101)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 16)
        Me.Label17.TabIndex = 105
        Me.Label17.Text = "City"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(216, 101)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(192, 16)
        Me.Label19.TabIndex = 104
        Me.Label19.Text = "Address"
        '
        'txtBuyPrevEmployerZip2
        '
        Me.txtBuyPrevEmployerZip2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployerZip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployerZip2.Location = New System.Drawing.Point(586, 117)
        Me.txtBuyPrevEmployerZip2.Name = "txtBuyPrevEmployerZip2"
        Me.txtBuyPrevEmployerZip2.Size = New System.Drawing.Size(70, 23)
        Me.txtBuyPrevEmployerZip2.TabIndex = 22
        '
        'txtBuyPrevEmployerState2
        '
        Me.txtBuyPrevEmployerState2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployerState2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployerState2.Location = New System.Drawing.Point(540, 117)
        Me.txtBuyPrevEmployerState2.Name = "txtBuyPrevEmployerState2"
        Me.txtBuyPrevEmployerState2.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyPrevEmployerState2.TabIndex = 21
        '
        'txtBuyPrevEmployerCity2
        '
        Me.txtBuyPrevEmployerCity2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployerCity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployerCity2.Location = New System.Drawing.Point(428, 117)
        Me.txtBuyPrevEmployerCity2.Name = "txtBuyPrevEmployerCity2"
        Me.txtBuyPrevEmployerCity2.Size = New System.Drawing.Size(104, 23)
        Me.txtBuyPrevEmployerCity2.TabIndex = 20
        '
        'txtBuyPrevEmployerAddr2
        '
        Me.txtBuyPrevEmployerAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployerAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployerAddr2.Location = New System.Drawing.Point(216, 117)
        Me.txtBuyPrevEmployerAddr2.Name = "txtBuyPrevEmployerAddr2"
        Me.txtBuyPrevEmployerAddr2.Size = New System.Drawing.Size(206, 23)
        Me.txtBuyPrevEmployerAddr2.TabIndex = 19
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(662, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 16)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "Phone Number"
        '
        'txtBuyPrevEmployerPhone1
        '
        Me.txtBuyPrevEmployerPhone1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployerPhone1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployerPhone1.Location = New System.Drawing.Point(662, 76)
        Me.txtBuyPrevEmployerPhone1.Name = "txtBuyPrevEmployerPhone1"
        Me.txtBuyPrevEmployerPhone1.Size = New System.Drawing.Size(109, 23)
        Me.txtBuyPrevEmployerPhone1.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(8, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 16)
        Me.Label7.TabIndex = 97
        Me.Label7.Text = "Previous Employer"
        '
        'txtBuyPrevEmployer1
        '
        Me.txtBuyPrevEmployer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployer1.Location = New System.Drawing.Point(8, 76)
        Me.txtBuyPrevEmployer1.Name = "txtBuyPrevEmployer1"
        Me.txtBuyPrevEmployer1.Size = New System.Drawing.Size(202, 23)
        Me.txtBuyPrevEmployer1.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(586, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.TabIndex = 95
        Me.Label8.Text = "Postal"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(540, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 16)
        Me.Label9.TabIndex = 94
        Me.Label9.Text = "State"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(428, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 93
        Me.Label10.Text = "City"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(216, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(192, 16)
        Me.Label11.TabIndex = 92
        Me.Label11.Text = "Address"
        '
        'txtBuyPrevEmployerZip1
        '
        Me.txtBuyPrevEmployerZip1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployerZip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployerZip1.Location = New System.Drawing.Point(586, 76)
        Me.txtBuyPrevEmployerZip1.Name = "txtBuyPrevEmployerZip1"
        Me.txtBuyPrevEmployerZip1.Size = New System.Drawing.Size(70, 23)
        Me.txtBuyPrevEmployerZip1.TabIndex = 14
        '
        'txtBuyPrevEmployerState1
        '
        Me.txtBuyPrevEmployerState1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployerState1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployerState1.Location = New System.Drawing.Point(540, 76)
        Me.txtBuyPrevEmployerState1.Name = "txtBuyPrevEmployerState1"
        Me.txtBuyPrevEmployerState1.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyPrevEmployerState1.TabIndex = 13
        '
        'txtBuyPrevEmployerCity1
        '
        Me.txtBuyPrevEmployerCity1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployerCity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployerCity1.Location = New System.Drawing.Point(428, 76)
        Me.txtBuyPrevEmployerCity1.Name = "txtBuyPrevEmployerCity1"
        Me.txtBuyPrevEmployerCity1.Size = New System.Drawing.Size(104, 23)
        Me.txtBuyPrevEmployerCity1.TabIndex = 12
        '
        'txtBuyPrevEmployerAddr1
        '
        Me.txtBuyPrevEmployerAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployerAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployerAddr1.Location = New System.Drawing.Point(216, 76)
        Me.txtBuyPrevEmployerAddr1.Name = "txtBuyPrevEmployerAddr1"
        Me.txtBuyPrevEmployerAddr1.Size = New System.Drawing.Size(206, 23)
        Me.txtBuyPrevEmployerAddr1.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(662, 19)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 16)
        Me.Label12.TabIndex = 87
        Me.Label12.Text = "Phone Number"
        '
        'txtBuyCurEmployerPhone
        '
        Me.txtBuyCurEmployerPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyCurEmployerPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyCurEmployerPhone.Location = New System.Drawing.Point(662, 35)
        Me.txtBuyCurEmployerPhone.Name = "txtBuyCurEmployerPhone"
        Me.txtBuyCurEmployerPhone.Size = New System.Drawing.Size(109, 23)
        Me.txtBuyCurEmployerPhone.TabIndex = 7
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(110, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(98, 16)
        Me.Label21.TabIndex = 64
        Me.Label21.Text = "Employer"
        '
        'txtBuyCurEmployer
        '
        Me.txtBuyCurEmployer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyCurEmployer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyCurEmployer.Location = New System.Drawing.Point(110, 35)
        Me.txtBuyCurEmployer.Name = "txtBuyCurEmployer"
        Me.txtBuyCurEmployer.Size = New System.Drawing.Size(100, 23)
        Me.txtBuyCurEmployer.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(586, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(96, 16)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "Postal"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(540, 19)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(40, 16)
        Me.Label27.TabIndex = 53
        Me.Label27.Text = "State"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(428, 19)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 16)
        Me.Label28.TabIndex = 52
        Me.Label28.Text = "City"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(216, 19)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(192, 16)
        Me.Label30.TabIndex = 51
        Me.Label30.Text = "Address"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(8, 19)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(96, 16)
        Me.Label32.TabIndex = 48
        Me.Label32.Text = "Occupation"
        '
        'txtBuyCurEmployerZip
        '
        Me.txtBuyCurEmployerZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyCurEmployerZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyCurEmployerZip.Location = New System.Drawing.Point(586, 35)
        Me.txtBuyCurEmployerZip.Name = "txtBuyCurEmployerZip"
        Me.txtBuyCurEmployerZip.Size = New System.Drawing.Size(70, 23)
        Me.txtBuyCurEmployerZip.TabIndex = 6
        '
        'txtBuyCurEmployerState
        '
        Me.txtBuyCurEmployerState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyCurEmployerState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyCurEmployerState.Location = New System.Drawing.Point(540, 35)
        Me.txtBuyCurEmployerState.Name = "txtBuyCurEmployerState"
        Me.txtBuyCurEmployerState.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyCurEmployerState.TabIndex = 5
        '
        'txtBuyCurEmployerCity
        '
        Me.txtBuyCurEmployerCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyCurEmployerCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyCurEmployerCity.Location = New System.Drawing.Point(428, 35)
        Me.txtBuyCurEmployerCity.Name = "txtBuyCurEmployerCity"
        Me.txtBuyCurEmployerCity.Size = New System.Drawing.Size(104, 23)
        Me.txtBuyCurEmployerCity.TabIndex = 4
        '
        'txtBuyCurEmployerAddr
        '
        Me.txtBuyCurEmployerAddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyCurEmployerAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyCurEmployerAddr.Location = New System.Drawing.Point(216, 35)
        Me.txtBuyCurEmployerAddr.Name = "txtBuyCurEmployerAddr"
        Me.txtBuyCurEmployerAddr.Size = New System.Drawing.Size(206, 23)
        Me.txtBuyCurEmployerAddr.TabIndex = 3
        '
        'txtBuyOccupation
        '
        Me.txtBuyOccupation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyOccupation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyOccupation.Location = New System.Drawing.Point(8, 35)
        Me.txtBuyOccupation.Name = "txtBuyOccupation"
        Me.txtBuyOccupation.Size = New System.Drawing.Size(96, 23)
        Me.txtBuyOccupation.TabIndex = 1
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Label151)
        Me.GroupBox5.Controls.Add(Me.txtBuyDependents)
        Me.GroupBox5.Controls.Add(Me.txtBuyPrev2AddrYear)
        Me.GroupBox5.Controls.Add(Me.Label144)
        Me.GroupBox5.Controls.Add(Me.txtBuyPrev2AddrMo)
        Me.GroupBox5.Controls.Add(Me.txtBuyPrev1AddrYear)
        Me.GroupBox5.Controls.Add(Me.Label145)
        Me.GroupBox5.Controls.Add(Me.txtBuyPrev1AddrMo)
        Me.GroupBox5.Controls.Add(Me.txtBuyCurAddrYear)
        Me.GroupBox5.Controls.Add(Me.Label146)
        Me.GroupBox5.Controls.Add(Me.txtBuyCurAddrMo)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.txtBuyPrevPhone2)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.txtBuyPrevPostal2)
        Me.GroupBox5.Controls.Add(Me.txtBuyPrevState2)
        Me.GroupBox5.Controls.Add(Me.txtBuyPrevCity2)
        Me.GroupBox5.Controls.Add(Me.txtBuyPrevAddr2)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.txtBuyPrevPhone1)
        Me.GroupBox5.Controls.Add(Me.txtBuyConPhone)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.txtBuyPrevPostal1)
        Me.GroupBox5.Controls.Add(Me.txtBuyPrevState1)
        Me.GroupBox5.Controls.Add(Me.txtBuyPrevCity1)
        Me.GroupBox5.Controls.Add(Me.txtBuyPrevAddr1)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.txtBuyConSSN)
        Me.GroupBox5.Controls.Add(Me.dtBuyConBDay)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.txtBuyConJrSr)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.txtBuyConMI)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.txtBuyConDLNo)
        Me.GroupBox5.Controls.Add(Me.txtBuyCurPostal)
        Me.GroupBox5.Controls.Add(Me.txtBuyCurState)
        Me.GroupBox5.Controls.Add(Me.txtBuyCurCity)
        Me.GroupBox5.Controls.Add(Me.txtBuyCurAddr1)
        Me.GroupBox5.Controls.Add(Me.txtBuyConLast)
        Me.GroupBox5.Controls.Add(Me.txtBuyConFirst)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(863, 184)
        Me.GroupBox5.TabIndex = 35
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Buyer Information"
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Location = New System.Drawing.Point(777, 18)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(78, 16)
        Me.Label151.TabIndex = 133
        Me.Label151.Text = "Dependents"
        '
        'txtBuyDependents
        '
        Me.txtBuyDependents.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyDependents.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyDependents.Location = New System.Drawing.Point(777, 34)
        Me.txtBuyDependents.Name = "txtBuyDependents"
        Me.txtBuyDependents.Size = New System.Drawing.Size(81, 23)
        Me.txtBuyDependents.TabIndex = 7
        '
        'txtBuyPrev2AddrYear
        '
        Me.txtBuyPrev2AddrYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrev2AddrYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrev2AddrYear.Location = New System.Drawing.Point(777, 157)
        Me.txtBuyPrev2AddrYear.Name = "txtBuyPrev2AddrYear"
        Me.txtBuyPrev2AddrYear.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyPrev2AddrYear.TabIndex = 27
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Black
        Me.Label144.Location = New System.Drawing.Point(777, 141)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(78, 16)
        Me.Label144.TabIndex = 128
        Me.Label144.Text = "How Long"
        '
        'txtBuyPrev2AddrMo
        '
        Me.txtBuyPrev2AddrMo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrev2AddrMo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrev2AddrMo.Location = New System.Drawing.Point(818, 157)
        Me.txtBuyPrev2AddrMo.Name = "txtBuyPrev2AddrMo"
        Me.txtBuyPrev2AddrMo.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyPrev2AddrMo.TabIndex = 28
        '
        'txtBuyPrev1AddrYear
        '
        Me.txtBuyPrev1AddrYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrev1AddrYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrev1AddrYear.Location = New System.Drawing.Point(777, 117)
        Me.txtBuyPrev1AddrYear.Name = "txtBuyPrev1AddrYear"
        Me.txtBuyPrev1AddrYear.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyPrev1AddrYear.TabIndex = 20
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Location = New System.Drawing.Point(777, 101)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(78, 16)
        Me.Label145.TabIndex = 125
        Me.Label145.Text = "How Long"
        '
        'txtBuyPrev1AddrMo
        '
        Me.txtBuyPrev1AddrMo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrev1AddrMo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrev1AddrMo.Location = New System.Drawing.Point(818, 117)
        Me.txtBuyPrev1AddrMo.Name = "txtBuyPrev1AddrMo"
        Me.txtBuyPrev1AddrMo.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyPrev1AddrMo.TabIndex = 21
        '
        'txtBuyCurAddrYear
        '
        Me.txtBuyCurAddrYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyCurAddrYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyCurAddrYear.Location = New System.Drawing.Point(777, 75)
        Me.txtBuyCurAddrYear.Name = "txtBuyCurAddrYear"
        Me.txtBuyCurAddrYear.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyCurAddrYear.TabIndex = 13
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Black
        Me.Label146.Location = New System.Drawing.Point(777, 59)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(78, 16)
        Me.Label146.TabIndex = 122
        Me.Label146.Text = "How Long"
        '
        'txtBuyCurAddrMo
        '
        Me.txtBuyCurAddrMo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyCurAddrMo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyCurAddrMo.Location = New System.Drawing.Point(818, 75)
        Me.txtBuyCurAddrMo.Name = "txtBuyCurAddrMo"
        Me.txtBuyCurAddrMo.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyCurAddrMo.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(644, 141)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "Phone Number"
        '
        'txtBuyPrevPhone2
        '
        Me.txtBuyPrevPhone2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevPhone2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevPhone2.Location = New System.Drawing.Point(644, 157)
        Me.txtBuyPrevPhone2.Name = "txtBuyPrevPhone2"
        Me.txtBuyPrevPhone2.Size = New System.Drawing.Size(128, 23)
        Me.txtBuyPrevPhone2.TabIndex = 26
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(550, 141)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Postal"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(486, 141)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 100
        Me.Label3.Text = "State"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(326, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 13)
        Me.Label4.TabIndex = 99
        Me.Label4.Text = "City"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(8, 141)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(192, 13)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = "Previous Address"
        '
        'txtBuyPrevPostal2
        '
        Me.txtBuyPrevPostal2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevPostal2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevPostal2.Location = New System.Drawing.Point(550, 157)
        Me.txtBuyPrevPostal2.Name = "txtBuyPrevPostal2"
        Me.txtBuyPrevPostal2.Size = New System.Drawing.Size(88, 23)
        Me.txtBuyPrevPostal2.TabIndex = 25
        '
        'txtBuyPrevState2
        '
        Me.txtBuyPrevState2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevState2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevState2.Location = New System.Drawing.Point(486, 157)
        Me.txtBuyPrevState2.Name = "txtBuyPrevState2"
        Me.txtBuyPrevState2.Size = New System.Drawing.Size(56, 23)
        Me.txtBuyPrevState2.TabIndex = 24
        '
        'txtBuyPrevCity2
        '
        Me.txtBuyPrevCity2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevCity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevCity2.Location = New System.Drawing.Point(326, 157)
        Me.txtBuyPrevCity2.Name = "txtBuyPrevCity2"
        Me.txtBuyPrevCity2.Size = New System.Drawing.Size(152, 23)
        Me.txtBuyPrevCity2.TabIndex = 23
        '
        'txtBuyPrevAddr2
        '
        Me.txtBuyPrevAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevAddr2.Location = New System.Drawing.Point(8, 157)
        Me.txtBuyPrevAddr2.Name = "txtBuyPrevAddr2"
        Me.txtBuyPrevAddr2.Size = New System.Drawing.Size(312, 23)
        Me.txtBuyPrevAddr2.TabIndex = 22
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(644, 101)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 13)
        Me.Label25.TabIndex = 88
        Me.Label25.Text = "Phone Number"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(644, 59)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 16)
        Me.Label26.TabIndex = 87
        Me.Label26.Text = "Phone Number"
        '
        'txtBuyPrevPhone1
        '
        Me.txtBuyPrevPhone1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevPhone1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevPhone1.Location = New System.Drawing.Point(644, 117)
        Me.txtBuyPrevPhone1.Name = "txtBuyPrevPhone1"
        Me.txtBuyPrevPhone1.Size = New System.Drawing.Size(128, 23)
        Me.txtBuyPrevPhone1.TabIndex = 19
        '
        'txtBuyConPhone
        '
        Me.txtBuyConPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyConPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyConPhone.Location = New System.Drawing.Point(644, 75)
        Me.txtBuyConPhone.Name = "txtBuyConPhone"
        Me.txtBuyConPhone.Size = New System.Drawing.Size(128, 23)
        Me.txtBuyConPhone.TabIndex = 12
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(550, 101)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(96, 13)
        Me.Label48.TabIndex = 81
        Me.Label48.Text = "Postal"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(486, 101)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(40, 13)
        Me.Label49.TabIndex = 80
        Me.Label49.Text = "State"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(326, 101)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(96, 13)
        Me.Label50.TabIndex = 79
        Me.Label50.Text = "City"
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(8, 101)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(192, 13)
        Me.Label51.TabIndex = 78
        Me.Label51.Text = "Previous Address"
        '
        'txtBuyPrevPostal1
        '
        Me.txtBuyPrevPostal1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevPostal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevPostal1.Location = New System.Drawing.Point(550, 117)
        Me.txtBuyPrevPostal1.Name = "txtBuyPrevPostal1"
        Me.txtBuyPrevPostal1.Size = New System.Drawing.Size(88, 23)
        Me.txtBuyPrevPostal1.TabIndex = 18
        '
        'txtBuyPrevState1
        '
        Me.txtBuyPrevState1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevState1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevState1.Location = New System.Drawing.Point(486, 117)
        Me.txtBuyPrevState1.Name = "txtBuyPrevState1"
        Me.txtBuyPrevState1.Size = New System.Drawing.Size(56, 23)
        Me.txtBuyPrevState1.TabIndex = 17
        '
        'txtBuyPrevCity1
        '
        Me.txtBuyPrevCity1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevCity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevCity1.Location = New System.Drawing.Point(326, 117)
        Me.txtBuyPrevCity1.Name = "txtBuyPrevCity1"
        Me.txtBuyPrevCity1.Size = New System.Drawing.Size(152, 23)
        Me.txtBuyPrevCity1.TabIndex = 16
        '
        'txtBuyPrevAddr1
        '
        Me.txtBuyPrevAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevAddr1.Location = New System.Drawing.Point(8, 117)
        Me.txtBuyPrevAddr1.Name = "txtBuyPrevAddr1"
        Me.txtBuyPrevAddr1.Size = New System.Drawing.Size(312, 23)
        Me.txtBuyPrevAddr1.TabIndex = 15
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(676, 18)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(96, 16)
        Me.Label46.TabIndex = 70
        Me.Label46.Text = "Birth Date"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(424, 19)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(118, 16)
        Me.Label45.TabIndex = 69
        Me.Label45.Text = "Social Security #"
        '
        'txtBuyConSSN
        '
        Me.txtBuyConSSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyConSSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyConSSN.Location = New System.Drawing.Point(424, 35)
        Me.txtBuyConSSN.Name = "txtBuyConSSN"
        Me.txtBuyConSSN.Size = New System.Drawing.Size(118, 23)
        Me.txtBuyConSSN.TabIndex = 4
        '
        'dtBuyConBDay
        '
        Me.dtBuyConBDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtBuyConBDay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtBuyConBDay.Location = New System.Drawing.Point(676, 34)
        Me.dtBuyConBDay.Name = "dtBuyConBDay"
        Me.dtBuyConBDay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dtBuyConBDay.Size = New System.Drawing.Size(96, 23)
        Me.dtBuyConBDay.TabIndex = 6
        Me.dtBuyConBDay.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(376, 19)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 16)
        Me.Label44.TabIndex = 66
        Me.Label44.Text = "Jr/Sr"
        '
        'txtBuyConJrSr
        '
        Me.txtBuyConJrSr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyConJrSr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyConJrSr.Location = New System.Drawing.Point(376, 35)
    End Sub

#End Region

End Class
