Partial Public Class frmDeals
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeals))
        '
        'tblBuyConPhone
        '
        Me.tblBuyConPhone.Mask = "(999) 000-0000"
        Me.tblBuyConPhone.Name = "tblBuyConPhone"
        Me.tblBuyConPhone.Size = New System.Drawing.Size(135, 23)
        Me.tblBuyConPhone.TabIndex = 22
        '
        'cmdCustomerDetails1
        '
        Me.cmdCustomerDetails1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCustomerDetails1.FlatAppearance.BorderSize = 0
        Me.cmdCustomerDetails1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCustomerDetails1.ForeColor = System.Drawing.Color.Blue
        Me.cmdCustomerDetails1.Image = CType(resources.GetObject("cmdCustomerDetails1.Image"), System.Drawing.Image)
        Me.cmdCustomerDetails1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdCustomerDetails1.Location = New System.Drawing.Point(748, 130)
        Me.cmdCustomerDetails1.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCustomerDetails1.Name = "cmdCustomerDetails1"
        Me.cmdCustomerDetails1.Size = New System.Drawing.Size(93, 94)
        Me.cmdCustomerDetails1.TabIndex = 26
        Me.cmdCustomerDetails1.Text = "View Buyer Details"
        Me.cmdCustomerDetails1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmdBuyerSearch
        '
        Me.cmdBuyerSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdBuyerSearch.FlatAppearance.BorderSize = 0
        Me.cmdBuyerSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdBuyerSearch.ForeColor = System.Drawing.Color.Blue
        Me.cmdBuyerSearch.Image = CType(resources.GetObject("cmdBuyerSearch.Image"), System.Drawing.Image)
        Me.cmdBuyerSearch.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdBuyerSearch.Location = New System.Drawing.Point(748, 39)
        Me.cmdBuyerSearch.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdBuyerSearch.Name = "cmdBuyerSearch"
        Me.cmdBuyerSearch.Size = New System.Drawing.Size(93, 91)
        Me.cmdBuyerSearch.TabIndex = 25
        Me.cmdBuyerSearch.Text = "Search Buyer Database"
        Me.cmdBuyerSearch.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmdCopyCurAddressBuyer
        '
        Me.cmdCopyCurAddressBuyer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCopyCurAddressBuyer.FlatAppearance.BorderSize = 0
        Me.cmdCopyCurAddressBuyer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCopyCurAddressBuyer.ForeColor = System.Drawing.Color.Blue
        Me.cmdCopyCurAddressBuyer.Image = CType(resources.GetObject("cmdCopyCurAddressBuyer.Image"), System.Drawing.Image)
        Me.cmdCopyCurAddressBuyer.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdCopyCurAddressBuyer.Location = New System.Drawing.Point(328, 120)
        Me.cmdCopyCurAddressBuyer.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCopyCurAddressBuyer.Name = "cmdCopyCurAddressBuyer"
        Me.cmdCopyCurAddressBuyer.Size = New System.Drawing.Size(88, 104)
        Me.cmdCopyCurAddressBuyer.TabIndex = 13
        Me.cmdCopyCurAddressBuyer.Text = "Copy Current Address"
        Me.cmdCopyCurAddressBuyer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(424, 232)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 16)
        Me.Label24.TabIndex = 94
        Me.Label24.Text = "Date In"
        '
        'tblBuyPrevSince
        '
        Me.tblBuyPrevSince.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyPrevSince.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tblBuyPrevSince.Location = New System.Drawing.Point(536, 224)
        Me.tblBuyPrevSince.Name = "tblBuyPrevSince"
        Me.tblBuyPrevSince.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tblBuyPrevSince.Size = New System.Drawing.Size(200, 23)
        Me.tblBuyPrevSince.TabIndex = 18
        Me.tblBuyPrevSince.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(8, 232)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 16)
        Me.Label21.TabIndex = 92
        Me.Label21.Text = "Date In"
        '
        'tblBuyCurSince
        '
        Me.tblBuyCurSince.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyCurSince.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tblBuyCurSince.Location = New System.Drawing.Point(120, 224)
        Me.tblBuyCurSince.Name = "tblBuyCurSince"
        Me.tblBuyCurSince.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tblBuyCurSince.Size = New System.Drawing.Size(200, 23)
        Me.tblBuyCurSince.TabIndex = 12
        Me.tblBuyCurSince.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(200, 256)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(96, 16)
        Me.Label53.TabIndex = 90
        Me.Label53.Text = "Exp Date"
        '
        'tblBuyConDLExp
        '
        Me.tblBuyConDLExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConDLExp.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tblBuyConDLExp.Location = New System.Drawing.Point(200, 272)
        Me.tblBuyConDLExp.Name = "tblBuyConDLExp"
        Me.tblBuyConDLExp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tblBuyConDLExp.Size = New System.Drawing.Size(96, 23)
        Me.tblBuyConDLExp.TabIndex = 21
        Me.tblBuyConDLExp.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(440, 256)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 16)
        Me.Label25.TabIndex = 88
        Me.Label25.Text = "Office Number"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(304, 256)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 16)
        Me.Label26.TabIndex = 87
        Me.Label26.Text = "Phone Number"
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(136, 256)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(40, 16)
        Me.Label52.TabIndex = 84
        Me.Label52.Text = "State"
        '
        'tblBuyConDLState
        '
        Me.tblBuyConDLState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConDLState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConDLState.Location = New System.Drawing.Point(136, 272)
        Me.tblBuyConDLState.Name = "tblBuyConDLState"
        Me.tblBuyConDLState.Size = New System.Drawing.Size(56, 23)
        Me.tblBuyConDLState.TabIndex = 20
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(424, 144)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 16)
        Me.Label41.TabIndex = 82
        Me.Label41.Text = "Address Cont."
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(648, 184)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(96, 16)
        Me.Label48.TabIndex = 81
        Me.Label48.Text = "Postal"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(584, 184)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(40, 16)
        Me.Label49.TabIndex = 80
        Me.Label49.Text = "State"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(424, 184)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(96, 16)
        Me.Label50.TabIndex = 79
        Me.Label50.Text = "City"
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(424, 104)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(192, 16)
        Me.Label51.TabIndex = 78
        Me.Label51.Text = "Previous Address"
        '
        'tblBuyPrevPostal
        '
        Me.tblBuyPrevPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyPrevPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyPrevPostal.Location = New System.Drawing.Point(648, 200)
        Me.tblBuyPrevPostal.Name = "tblBuyPrevPostal"
        Me.tblBuyPrevPostal.Size = New System.Drawing.Size(88, 23)
        Me.tblBuyPrevPostal.TabIndex = 17
        '
        'tblBuyPrevState
        '
        Me.tblBuyPrevState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyPrevState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyPrevState.Location = New System.Drawing.Point(584, 200)
        Me.tblBuyPrevState.Name = "tblBuyPrevState"
        Me.tblBuyPrevState.Size = New System.Drawing.Size(56, 23)
        Me.tblBuyPrevState.TabIndex = 16
        '
        'tblBuyPrevCity
        '
        Me.tblBuyPrevCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyPrevCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyPrevCity.Location = New System.Drawing.Point(424, 200)
        Me.tblBuyPrevCity.Name = "tblBuyPrevCity"
        Me.tblBuyPrevCity.Size = New System.Drawing.Size(152, 23)
        Me.tblBuyPrevCity.TabIndex = 15
        '
        'tblBuyPrevAddr2
        '
        Me.tblBuyPrevAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyPrevAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyPrevAddr2.Location = New System.Drawing.Point(424, 160)
        Me.tblBuyPrevAddr2.Name = "tblBuyPrevAddr2"
        Me.tblBuyPrevAddr2.Size = New System.Drawing.Size(312, 23)
        Me.tblBuyPrevAddr2.TabIndex = 14
        '
        'tblBuyPrevAddr1
        '
        Me.tblBuyPrevAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyPrevAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyPrevAddr1.Location = New System.Drawing.Point(424, 120)
        Me.tblBuyPrevAddr1.Name = "tblBuyPrevAddr1"
        Me.tblBuyPrevAddr1.Size = New System.Drawing.Size(312, 23)
        Me.tblBuyPrevAddr1.TabIndex = 13
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(688, 56)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(40, 16)
        Me.Label47.TabIndex = 72
        Me.Label47.Text = "Age"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(584, 56)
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
        Me.Label45.Location = New System.Drawing.Point(424, 56)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(136, 16)
        Me.Label45.TabIndex = 69
        Me.Label45.Text = "Social Security #"
        '
        'tblBuyConBDay
        '
        Me.tblBuyConBDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConBDay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tblBuyConBDay.Location = New System.Drawing.Point(584, 72)
        Me.tblBuyConBDay.Name = "tblBuyConBDay"
        Me.tblBuyConBDay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tblBuyConBDay.Size = New System.Drawing.Size(96, 23)
        Me.tblBuyConBDay.TabIndex = 5
        Me.tblBuyConBDay.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(376, 56)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 16)
        Me.Label44.TabIndex = 66
        Me.Label44.Text = "Jr/Sr"
        '
        'tblBuyConJrSr
        '
        Me.tblBuyConJrSr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConJrSr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConJrSr.Location = New System.Drawing.Point(376, 72)
        Me.tblBuyConJrSr.Name = "tblBuyConJrSr"
        Me.tblBuyConJrSr.Size = New System.Drawing.Size(40, 23)
        Me.tblBuyConJrSr.TabIndex = 3
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(168, 56)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 16)
        Me.Label18.TabIndex = 64
        Me.Label18.Text = "MI"
        '
        'tblBuyConMI
        '
        Me.tblBuyConMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConMI.Location = New System.Drawing.Point(168, 72)
        Me.tblBuyConMI.Name = "tblBuyConMI"
        Me.tblBuyConMI.Size = New System.Drawing.Size(40, 23)
        Me.tblBuyConMI.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(8, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 16)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Address Cont."
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(8, 256)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 16)
        Me.Label22.TabIndex = 59
        Me.Label22.Text = "Drivers License"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(576, 256)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 16)
        Me.Label23.TabIndex = 58
        Me.Label23.Text = "Email Addr"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(232, 184)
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
        Me.Label38.Location = New System.Drawing.Point(168, 184)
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
        Me.Label39.Location = New System.Drawing.Point(8, 184)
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
        Me.Label40.Location = New System.Drawing.Point(8, 104)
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
        Me.Label42.Location = New System.Drawing.Point(216, 56)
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
        Me.Label43.Location = New System.Drawing.Point(8, 56)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(96, 16)
        Me.Label43.TabIndex = 48
        Me.Label43.Text = "First Name"
        '
        'tblBuyConDLNo
        '
        Me.tblBuyConDLNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConDLNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConDLNo.Location = New System.Drawing.Point(8, 272)
        Me.tblBuyConDLNo.Name = "tblBuyConDLNo"
        Me.tblBuyConDLNo.Size = New System.Drawing.Size(120, 23)
        Me.tblBuyConDLNo.TabIndex = 19
        '
        'tblBuyConEmail
        '
        Me.tblBuyConEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConEmail.Location = New System.Drawing.Point(576, 272)
        Me.tblBuyConEmail.Name = "tblBuyConEmail"
        Me.tblBuyConEmail.Size = New System.Drawing.Size(160, 23)
        Me.tblBuyConEmail.TabIndex = 24
        '
        'tblBuyCurPostal
        '
        Me.tblBuyCurPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyCurPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyCurPostal.Location = New System.Drawing.Point(232, 200)
        Me.tblBuyCurPostal.Name = "tblBuyCurPostal"
        Me.tblBuyCurPostal.Size = New System.Drawing.Size(88, 23)
        Me.tblBuyCurPostal.TabIndex = 11
        '
        'tblBuyCurState
        '
        Me.tblBuyCurState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyCurState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyCurState.Location = New System.Drawing.Point(168, 200)
        Me.tblBuyCurState.Name = "tblBuyCurState"
        Me.tblBuyCurState.Size = New System.Drawing.Size(56, 23)
        Me.tblBuyCurState.TabIndex = 10
        '
        'tblBuyCurCity
        '
        Me.tblBuyCurCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyCurCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyCurCity.Location = New System.Drawing.Point(8, 200)
        Me.tblBuyCurCity.Name = "tblBuyCurCity"
        Me.tblBuyCurCity.Size = New System.Drawing.Size(152, 23)
        Me.tblBuyCurCity.TabIndex = 9
        '
        'tblBuyCurAddr2
        '
        Me.tblBuyCurAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyCurAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyCurAddr2.Location = New System.Drawing.Point(8, 160)
        Me.tblBuyCurAddr2.Name = "tblBuyCurAddr2"
        Me.tblBuyCurAddr2.Size = New System.Drawing.Size(312, 23)
        Me.tblBuyCurAddr2.TabIndex = 8
        '
        'tblBuyCurAddr1
        '
        Me.tblBuyCurAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyCurAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyCurAddr1.Location = New System.Drawing.Point(8, 120)
        Me.tblBuyCurAddr1.Name = "tblBuyCurAddr1"
        Me.tblBuyCurAddr1.Size = New System.Drawing.Size(312, 23)
        Me.tblBuyCurAddr1.TabIndex = 7
        '
        'tblBuyConLast
        '
        Me.tblBuyConLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConLast.Location = New System.Drawing.Point(216, 72)
        Me.tblBuyConLast.Name = "tblBuyConLast"
        Me.tblBuyConLast.Size = New System.Drawing.Size(152, 23)
        Me.tblBuyConLast.TabIndex = 2
        '
        'tblBuyConFirst
        '
        Me.tblBuyConFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConFirst.Location = New System.Drawing.Point(8, 72)
        Me.tblBuyConFirst.Name = "tblBuyConFirst"
        Me.tblBuyConFirst.Size = New System.Drawing.Size(152, 23)
        Me.tblBuyConFirst.TabIndex = 0
        '
        'Panel17
        '
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(872, 32)
        Me.Panel17.TabIndex = 0
        '
        'Panel9
        '
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(872, 572)
        Me.Panel9.TabIndex = 0
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.npCoBuyer)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(872, 572)
        '
        'npCoBuyer
        '
        Me.npCoBuyer.BackColor = System.Drawing.Color.Transparent
        Me.npCoBuyer.CollapseButton = False
        Me.npCoBuyer.ContextMenuButton = False
        Me.npCoBuyer.Controls.Add(Me.Panel20)
        Me.npCoBuyer.Controls.Add(Me.Panel19)
        Me.npCoBuyer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npCoBuyer.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npCoBuyer.FooterVisible = False
        Me.npCoBuyer.ForeColor = System.Drawing.Color.Black
        Me.npCoBuyer.HeaderText = "Co-Buyer Information"
        Me.npCoBuyer.IsExpanded = True
        Me.npCoBuyer.Location = New System.Drawing.Point(0, 0)
        Me.npCoBuyer.Name = "npCoBuyer"
        Me.npCoBuyer.OriginalFooterVisible = False
        Me.npCoBuyer.OriginalHeight = 0
        Me.npCoBuyer.Resizable = False
        Me.npCoBuyer.Size = New System.Drawing.Size(872, 572)
        Me.npCoBuyer.TabIndex = 5
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel20.Controls.Add(Me.GroupBox8)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(0, 24)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(872, 548)
        Me.Panel20.TabIndex = 1
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.cmdScanCoBuyerLicense)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyAge)
        Me.GroupBox8.Controls.Add(Me.txtCoBuySSN)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyOffice)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyPhone)
        Me.GroupBox8.Controls.Add(Me.cmdRemoveCoBuyer)
        Me.GroupBox8.Controls.Add(Me.cmdCoCustomerDetails)
        Me.GroupBox8.Controls.Add(Me.cmdCoBuyerSearch)
        Me.GroupBox8.Controls.Add(Me.cmdCopyCurAddressCoBuyer)
        Me.GroupBox8.Controls.Add(Me.Label74)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyPrevSince)
        Me.GroupBox8.Controls.Add(Me.Label75)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyCurSince)
        Me.GroupBox8.Controls.Add(Me.Label76)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyDLExp)
        Me.GroupBox8.Controls.Add(Me.Label77)
        Me.GroupBox8.Controls.Add(Me.Label78)
        Me.GroupBox8.Controls.Add(Me.Label79)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyDLState)
        Me.GroupBox8.Controls.Add(Me.Label80)
        Me.GroupBox8.Controls.Add(Me.Label81)
        Me.GroupBox8.Controls.Add(Me.Label82)
        Me.GroupBox8.Controls.Add(Me.Label83)
        Me.GroupBox8.Controls.Add(Me.Label84)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyPrevPostal)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyPrevState)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyPrevCity)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyPrevAddr2)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyPrevAddr1)
        Me.GroupBox8.Controls.Add(Me.Label85)
        Me.GroupBox8.Controls.Add(Me.Label86)
        Me.GroupBox8.Controls.Add(Me.Label87)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyBDay)
        Me.GroupBox8.Controls.Add(Me.Label88)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyJrSr)
        Me.GroupBox8.Controls.Add(Me.Label89)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyMI)
        Me.GroupBox8.Controls.Add(Me.Label90)
        Me.GroupBox8.Controls.Add(Me.Label91)
        Me.GroupBox8.Controls.Add(Me.Label92)
        Me.GroupBox8.Controls.Add(Me.Label93)
        Me.GroupBox8.Controls.Add(Me.Label94)
        Me.GroupBox8.Controls.Add(Me.Label95)
        Me.GroupBox8.Controls.Add(Me.Label96)
        Me.GroupBox8.Controls.Add(Me.Label97)
        Me.GroupBox8.Controls.Add(Me.Label98)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyDLNo)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyEmail)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyCurPostal)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyCurState)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyCurCity)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyCurAddr2)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyCurAddr1)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyLast)
        Me.GroupBox8.Controls.Add(Me.txtCoBuyFirst)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(860, 416)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Co-Buyer Information"
        '
        'cmdScanCoBuyerLicense
        '
        Me.cmdScanCoBuyerLicense.Location = New System.Drawing.Point(8, 22)
        Me.cmdScanCoBuyerLicense.Name = "cmdScanCoBuyerLicense"
        Me.cmdScanCoBuyerLicense.Size = New System.Drawing.Size(151, 31)
        Me.cmdScanCoBuyerLicense.TabIndex = 101
        Me.cmdScanCoBuyerLicense.Text = "Scan License"
        Me.cmdScanCoBuyerLicense.UseVisualStyleBackColor = True
        '
        'txtCoBuyAge
        '
        Me.txtCoBuyAge.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.txtCoBuyAge.Location = New System.Drawing.Point(685, 71)
        Me.txtCoBuyAge.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCoBuyAge.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtCoBuyAge.MaxValue = 300
        Me.txtCoBuyAge.MinValue = -300
        Me.txtCoBuyAge.Name = "txtCoBuyAge"
        Me.txtCoBuyAge.NullText = "0"
        Me.txtCoBuyAge.PromptChar = " "c
        Me.txtCoBuyAge.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCoBuyAge.Size = New System.Drawing.Size(51, 24)
        Me.txtCoBuyAge.TabIndex = 6
        '
        'txtCoBuySSN
        '
        Me.txtCoBuySSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuySSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuySSN.Location = New System.Drawing.Point(424, 72)
        Me.txtCoBuySSN.Mask = "000-00-0000"
        Me.txtCoBuySSN.Name = "txtCoBuySSN"
        Me.txtCoBuySSN.Size = New System.Drawing.Size(154, 23)
        Me.txtCoBuySSN.TabIndex = 4
        '
        'txtCoBuyOffice
        '
        Me.txtCoBuyOffice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyOffice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyOffice.Location = New System.Drawing.Point(443, 272)
        Me.txtCoBuyOffice.Mask = "(999) 000-0000"
        Me.txtCoBuyOffice.Name = "txtCoBuyOffice"
        Me.txtCoBuyOffice.Size = New System.Drawing.Size(127, 23)
        Me.txtCoBuyOffice.TabIndex = 24
        '
        'txtCoBuyPhone
        '
        Me.txtCoBuyPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPhone.Location = New System.Drawing.Point(302, 272)
        Me.txtCoBuyPhone.Mask = "(999) 000-0000"
        Me.txtCoBuyPhone.Name = "txtCoBuyPhone"
        Me.txtCoBuyPhone.Size = New System.Drawing.Size(135, 23)
        Me.txtCoBuyPhone.TabIndex = 23
        '
        'cmdRemoveCoBuyer
        '
        Me.cmdRemoveCoBuyer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdRemoveCoBuyer.FlatAppearance.BorderSize = 0
        Me.cmdRemoveCoBuyer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdRemoveCoBuyer.ForeColor = System.Drawing.Color.Blue
        Me.cmdRemoveCoBuyer.Image = CType(resources.GetObject("cmdRemoveCoBuyer.Image"), System.Drawing.Image)
        Me.cmdRemoveCoBuyer.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdRemoveCoBuyer.Location = New System.Drawing.Point(748, 130)
        Me.cmdRemoveCoBuyer.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdRemoveCoBuyer.Name = "cmdRemoveCoBuyer"
        Me.cmdRemoveCoBuyer.Size = New System.Drawing.Size(93, 81)
        Me.cmdRemoveCoBuyer.TabIndex = 95
        Me.cmdRemoveCoBuyer.Text = "Remove Co-Buyer"
        Me.cmdRemoveCoBuyer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmdCoCustomerDetails
        '
        Me.cmdCoCustomerDetails.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCoCustomerDetails.FlatAppearance.BorderSize = 0
        Me.cmdCoCustomerDetails.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCoCustomerDetails.ForeColor = System.Drawing.Color.Blue
        Me.cmdCoCustomerDetails.Image = CType(resources.GetObject("cmdCoCustomerDetails.Image"), System.Drawing.Image)
        Me.cmdCoCustomerDetails.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdCoCustomerDetails.Location = New System.Drawing.Point(748, 211)
        Me.cmdCoCustomerDetails.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCoCustomerDetails.Name = "cmdCoCustomerDetails"
        Me.cmdCoCustomerDetails.Size = New System.Drawing.Size(92, 84)
        Me.cmdCoCustomerDetails.TabIndex = 73
        Me.cmdCoCustomerDetails.Text = "Co-Buyer Details"
        Me.cmdCoCustomerDetails.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmdCoBuyerSearch
        '
        Me.cmdCoBuyerSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCoBuyerSearch.FlatAppearance.BorderSize = 0
        Me.cmdCoBuyerSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCoBuyerSearch.ForeColor = System.Drawing.Color.Blue
        Me.cmdCoBuyerSearch.Image = CType(resources.GetObject("cmdCoBuyerSearch.Image"), System.Drawing.Image)
        Me.cmdCoBuyerSearch.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdCoBuyerSearch.Location = New System.Drawing.Point(748, 39)
        Me.cmdCoBuyerSearch.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCoBuyerSearch.Name = "cmdCoBuyerSearch"
        Me.cmdCoBuyerSearch.Size = New System.Drawing.Size(93, 91)
        Me.cmdCoBuyerSearch.TabIndex = 73
        Me.cmdCoBuyerSearch.Text = "Search Co-Buyer Database"
        Me.cmdCoBuyerSearch.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmdCopyCurAddressCoBuyer
        '
        Me.cmdCopyCurAddressCoBuyer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCopyCurAddressCoBuyer.FlatAppearance.BorderSize = 0
        Me.cmdCopyCurAddressCoBuyer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCopyCurAddressCoBuyer.ForeColor = System.Drawing.Color.Blue
        Me.cmdCopyCurAddressCoBuyer.Image = CType(resources.GetObject("cmdCopyCurAddressCoBuyer.Image"), System.Drawing.Image)
        Me.cmdCopyCurAddressCoBuyer.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdCopyCurAddressCoBuyer.Location = New System.Drawing.Point(328, 120)
        Me.cmdCopyCurAddressCoBuyer.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCopyCurAddressCoBuyer.Name = "cmdCopyCurAddressCoBuyer"
        Me.cmdCopyCurAddressCoBuyer.Size = New System.Drawing.Size(88, 103)
        Me.cmdCopyCurAddressCoBuyer.TabIndex = 13
        Me.cmdCopyCurAddressCoBuyer.Text = "Copy Current Address"
        Me.cmdCopyCurAddressCoBuyer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(424, 232)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(104, 16)
        Me.Label74.TabIndex = 94
        Me.Label74.Text = "Date In"
        '
        'txtCoBuyPrevSince
        '
        Me.txtCoBuyPrevSince.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyPrevSince.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtCoBuyPrevSince.Location = New System.Drawing.Point(536, 224)
        Me.txtCoBuyPrevSince.Name = "txtCoBuyPrevSince"
        Me.txtCoBuyPrevSince.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoBuyPrevSince.Size = New System.Drawing.Size(200, 23)
        Me.txtCoBuyPrevSince.TabIndex = 16
        Me.txtCoBuyPrevSince.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(8, 232)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(104, 16)
        Me.Label75.TabIndex = 92
        Me.Label75.Text = "Date In"
        '
        'txtCoBuyCurSince
        '
        Me.txtCoBuyCurSince.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyCurSince.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtCoBuyCurSince.Location = New System.Drawing.Point(120, 224)
        Me.txtCoBuyCurSince.Name = "txtCoBuyCurSince"
        Me.txtCoBuyCurSince.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoBuyCurSince.Size = New System.Drawing.Size(200, 23)
        Me.txtCoBuyCurSince.TabIndex = 12
        Me.txtCoBuyCurSince.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(200, 256)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(96, 16)
        Me.Label76.TabIndex = 90
        Me.Label76.Text = "Exp Date"
        '
        'txtCoBuyDLExp
        '
        Me.txtCoBuyDLExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyDLExp.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtCoBuyDLExp.Location = New System.Drawing.Point(200, 272)
        Me.txtCoBuyDLExp.Name = "txtCoBuyDLExp"
        Me.txtCoBuyDLExp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoBuyDLExp.Size = New System.Drawing.Size(96, 23)
        Me.txtCoBuyDLExp.TabIndex = 22
        Me.txtCoBuyDLExp.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(440, 256)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(96, 16)
        Me.Label77.TabIndex = 88
        Me.Label77.Text = "Office Number"
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(304, 256)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(96, 16)
        Me.Label78.TabIndex = 87
        Me.Label78.Text = "Phone Number"
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(136, 256)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(40, 16)
        Me.Label79.TabIndex = 84
        Me.Label79.Text = "State"
        '
        'txtCoBuyDLState
        '
        Me.txtCoBuyDLState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCoBuyDLState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoBuyDLState.Location = New System.Drawing.Point(136, 272)
        Me.txtCoBuyDLState.Name = "txtCoBuyDLState"
        Me.txtCoBuyDLState.Size = New System.Drawing.Size(56, 23)
        Me.txtCoBuyDLState.TabIndex = 21
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(424, 144)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(96, 16)
        Me.Label80.TabIndex = 82
        Me.Label80.Text = "Address Cont."
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(648, 184)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(96, 16)
        Me.Label81.TabIndex = 81
        Me.Label81.Text = "Postal"
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(584, 184)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(40, 16)
        Me.Label82.TabIndex = 80
        Me.Label82.Text = "State"
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(424, 184)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(96, 16)
        Me.Label83.TabIndex = 79
        Me.Label83.Text = "City"
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(424, 104)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(192, 16)
        Me.Label84.TabIndex = 78
        Me.Label84.Text = "Previous Address"
    End Sub
End Class
