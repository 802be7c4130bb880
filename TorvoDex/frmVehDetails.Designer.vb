Partial Class frmVehDetails
    Inherits System.Windows.Forms.Form

    Friend WithEvents osWarrantyOptions1 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents osWarrantySelect As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents chkWarrantyService1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents cmdWarrantyPlanEditor As System.Windows.Forms.Button
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents txtWarrantySysCovered1 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txtWarrantyDuration1 As System.Windows.Forms.TextBox
    Friend WithEvents txtReconID As System.Windows.Forms.TextBox
    Friend WithEvents cmdVinNumber As System.Windows.Forms.Button

    ''' <summary>
    ''' Places the controls of the first tab (Vehicle Info) that InitializeComponent creates but
    ''' does not lay out: the cost, price and purchase boxes and the vehicle description box.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance70.BackColor = System.Drawing.Color.Blue
        Appearance70.ForeColor = System.Drawing.Color.White
        Appearance71.BackColor = System.Drawing.Color.Blue
        Appearance71.ForeColor = System.Drawing.Color.White
        Me.txtvdROTotals.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvdROTotals.Name = "txtvdROTotals"
        Me.txtvdROTotals.PromptChar = " "c
        Me.txtvdROTotals.ReadOnly = True
        Me.txtvdROTotals.Size = New System.Drawing.Size(112, 22)
        Me.txtvdROTotals.TabIndex = 19
        '
        'txtvdVehicleCost
        '
        Me.txtvdVehicleCost.Appearance = Appearance70
        Me.txtvdVehicleCost.ReadOnly = True
        Me.txtvdVehicleCost.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdVehicleCost.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvdVehicleCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdVehicleCost.Location = New System.Drawing.Point(8, 44)
        Me.txtvdVehicleCost.Margin = New System.Windows.Forms.Padding(0)
        Me.txtvdVehicleCost.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvdVehicleCost.Name = "txtvdVehicleCost"
        Me.txtvdVehicleCost.PromptChar = " "c
        Me.txtvdVehicleCost.Size = New System.Drawing.Size(112, 22)
        Me.txtvdVehicleCost.TabIndex = 18
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(112, 16)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "Vehicle Cost"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(128, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(112, 16)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "RO Totals"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(248, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(112, 16)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "Total Cost"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.txtvdRetailBook)
        Me.GroupBox2.Controls.Add(Me.txtvbWholeSaleBook)
        Me.GroupBox2.Controls.Add(Me.txtvdMSRP)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Location = New System.Drawing.Point(408, 88)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(376, 72)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'txtvdRetailBook
        '
        Me.txtvdRetailBook.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdRetailBook.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvdRetailBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdRetailBook.Location = New System.Drawing.Point(8, 40)
        Me.txtvdRetailBook.Margin = New System.Windows.Forms.Padding(0)
        Me.txtvdRetailBook.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvdRetailBook.Name = "txtvdRetailBook"
        Me.txtvdRetailBook.PromptChar = " "c
        Me.txtvdRetailBook.Size = New System.Drawing.Size(112, 22)
        Me.txtvdRetailBook.TabIndex = 0
        '
        'txtvbWholeSaleBook
        '
        Me.txtvbWholeSaleBook.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvbWholeSaleBook.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvbWholeSaleBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvbWholeSaleBook.Location = New System.Drawing.Point(128, 40)
        Me.txtvbWholeSaleBook.Margin = New System.Windows.Forms.Padding(0)
        Me.txtvbWholeSaleBook.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvbWholeSaleBook.Name = "txtvbWholeSaleBook"
        Me.txtvbWholeSaleBook.PromptChar = " "c
        Me.txtvbWholeSaleBook.Size = New System.Drawing.Size(112, 22)
        Me.txtvbWholeSaleBook.TabIndex = 1
        '
        'txtvdMSRP
        '
        Me.txtvdMSRP.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdMSRP.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvdMSRP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdMSRP.Location = New System.Drawing.Point(248, 40)
        Me.txtvdMSRP.Margin = New System.Windows.Forms.Padding(0)
        Me.txtvdMSRP.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvdMSRP.Name = "txtvdMSRP"
        Me.txtvdMSRP.PromptChar = " "c
        Me.txtvdMSRP.Size = New System.Drawing.Size(112, 22)
        Me.txtvdMSRP.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(112, 16)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Retail Book"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(128, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 16)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Wholesale Book"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(248, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(112, 16)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "MSRP"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.txtvdAskingPrice)
        Me.GroupBox3.Controls.Add(Me.txtvdWebRetailPrice)
        Me.GroupBox3.Controls.Add(Me.txtvdWebWholesale)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Location = New System.Drawing.Point(408, 168)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(376, 72)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        '
        'txtvdAskingPrice
        '
        Me.txtvdAskingPrice.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdAskingPrice.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvdAskingPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdAskingPrice.Location = New System.Drawing.Point(8, 40)
        Me.txtvdAskingPrice.Margin = New System.Windows.Forms.Padding(0)
        Me.txtvdAskingPrice.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvdAskingPrice.Name = "txtvdAskingPrice"
        Me.txtvdAskingPrice.PromptChar = " "c
        Me.txtvdAskingPrice.Size = New System.Drawing.Size(112, 22)
        Me.txtvdAskingPrice.TabIndex = 0
        '
        'txtvdWebRetailPrice
        '
        Me.txtvdWebRetailPrice.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdWebRetailPrice.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvdWebRetailPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdWebRetailPrice.Location = New System.Drawing.Point(128, 40)
        Me.txtvdWebRetailPrice.Margin = New System.Windows.Forms.Padding(0)
        Me.txtvdWebRetailPrice.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvdWebRetailPrice.Name = "txtvdWebRetailPrice"
        Me.txtvdWebRetailPrice.PromptChar = " "c
        Me.txtvdWebRetailPrice.Size = New System.Drawing.Size(112, 22)
        Me.txtvdWebRetailPrice.TabIndex = 1
        '
        'txtvdWebWholesale
        '
        Me.txtvdWebWholesale.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdWebWholesale.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvdWebWholesale.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdWebWholesale.Location = New System.Drawing.Point(248, 40)
        Me.txtvdWebWholesale.Margin = New System.Windows.Forms.Padding(0)
        Me.txtvdWebWholesale.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvdWebWholesale.Name = "txtvdWebWholesale"
        Me.txtvdWebWholesale.PromptChar = " "c
        Me.txtvdWebWholesale.Size = New System.Drawing.Size(112, 22)
        Me.txtvdWebWholesale.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 16)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Asking Price"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(128, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(112, 16)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "Web Retail"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(248, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(112, 16)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "Web Wholesale"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.cbovdVehicleSource)
        Me.GroupBox5.Controls.Add(Me.txtvdPurchaseAmount)
        Me.GroupBox5.Controls.Add(Me.dtvdDateDue)
        Me.GroupBox5.Controls.Add(Me.dtvdDatePaid)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Location = New System.Drawing.Point(408, 248)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(376, 112)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        '
        'cbovdVehicleSource
        '
        Me.cbovdVehicleSource.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdVehicleSource.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbovdVehicleSource.DisplayLayout.AutoFitColumns = True
        Me.cbovdVehicleSource.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdVehicleSource.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdVehicleSource.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdVehicleSource.DisplayMember = ""
        Me.cbovdVehicleSource.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdVehicleSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdVehicleSource.Location = New System.Drawing.Point(8, 40)
        Me.cbovdVehicleSource.Name = "cbovdVehicleSource"
        Me.cbovdVehicleSource.Size = New System.Drawing.Size(176, 24)
        Me.cbovdVehicleSource.TabIndex = 0
        Me.cbovdVehicleSource.ValueMember = ""
        '
        'txtvdPurchaseAmount
        '
        Me.txtvdPurchaseAmount.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdPurchaseAmount.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvdPurchaseAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdPurchaseAmount.Location = New System.Drawing.Point(192, 40)
        Me.txtvdPurchaseAmount.Margin = New System.Windows.Forms.Padding(0)
        Me.txtvdPurchaseAmount.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvdPurchaseAmount.Name = "txtvdPurchaseAmount"
        Me.txtvdPurchaseAmount.PromptChar = " "c
        Me.txtvdPurchaseAmount.Size = New System.Drawing.Size(176, 22)
        Me.txtvdPurchaseAmount.TabIndex = 1
        '
        'dtvdDateDue
        '
        Me.dtvdDateDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtvdDateDue.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtvdDateDue.Location = New System.Drawing.Point(8, 84)
        Me.dtvdDateDue.Name = "dtvdDateDue"
        Me.dtvdDateDue.Size = New System.Drawing.Size(176, 23)
        Me.dtvdDateDue.TabIndex = 2
        '
        'dtvdDatePaid
        '
        Me.dtvdDatePaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtvdDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtvdDatePaid.Location = New System.Drawing.Point(192, 84)
        Me.dtvdDatePaid.Name = "dtvdDatePaid"
        Me.dtvdDatePaid.Size = New System.Drawing.Size(176, 23)
        Me.dtvdDatePaid.TabIndex = 3
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(8, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(176, 16)
        Me.Label24.TabIndex = 12
        Me.Label24.Text = "Vehicle Source"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(192, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(176, 16)
        Me.Label25.TabIndex = 14
        Me.Label25.Text = "Purchase Amount"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 68)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(176, 16)
        Me.Label26.TabIndex = 16
        Me.Label26.Text = "Date Due"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(192, 68)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(176, 16)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "Date Paid"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.cmdVinNumber)
        Me.GroupBox1.Controls.Add(Me.txtvdVIN)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtvdYear)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cbovdMake)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.cbovdModel)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cbovdBodyStyle)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.cbovdColor)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.cbovdTrimColor)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cbovdCylinders)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.cbovbTransmission)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.cbovdFuelType)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtvdMileageIn)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtvdEngine)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txtvdDriveTrain)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtvdLicPlateNo)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 88)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 360)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'cmdVinNumber
        '
        Me.cmdVinNumber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdVinNumber.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdVinNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVinNumber.ForeColor = System.Drawing.Color.Blue
        Me.cmdVinNumber.Location = New System.Drawing.Point(8, 10)
        Me.cmdVinNumber.Name = "cmdVinNumber"
        Me.cmdVinNumber.Size = New System.Drawing.Size(184, 21)
        Me.cmdVinNumber.TabIndex = 14
        Me.cmdVinNumber.Text = "VIN Number"
        Me.cmdVinNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtvdVIN
        '
        Me.txtvdVIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdVIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdVIN.Location = New System.Drawing.Point(8, 32)
        Me.txtvdVIN.Name = "txtvdVIN"
        Me.txtvdVIN.Size = New System.Drawing.Size(184, 23)
        Me.txtvdVIN.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(200, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(184, 16)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Year"
        '
        'txtvdYear
        '
        Me.txtvdYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdYear.Location = New System.Drawing.Point(200, 32)
        Me.txtvdYear.Name = "txtvdYear"
        Me.txtvdYear.Size = New System.Drawing.Size(184, 23)
        Me.txtvdYear.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Make"
        '
        'cbovdMake
        '
        Me.cbovdMake.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdMake.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbovdMake.DisplayLayout.AutoFitColumns = True
        Me.cbovdMake.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdMake.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdMake.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdMake.DisplayMember = ""
        Me.cbovdMake.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdMake.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdMake.Location = New System.Drawing.Point(8, 80)
        Me.cbovdMake.Name = "cbovdMake"
        Me.cbovdMake.Size = New System.Drawing.Size(184, 24)
        Me.cbovdMake.TabIndex = 2
        Me.cbovdMake.ValueMember = ""
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(200, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(184, 16)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Model"
        '
        'cbovdModel
        '
        Me.cbovdModel.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdModel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbovdModel.DisplayLayout.AutoFitColumns = True
        Me.cbovdModel.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdModel.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdModel.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdModel.DisplayMember = ""
        Me.cbovdModel.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdModel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdModel.Location = New System.Drawing.Point(200, 80)
        Me.cbovdModel.Name = "cbovdModel"
        Me.cbovdModel.Size = New System.Drawing.Size(184, 24)
        Me.cbovdModel.TabIndex = 3
        Me.cbovdModel.ValueMember = ""
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(184, 16)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Body Style"
        '
        'cbovdBodyStyle
        '
        Me.cbovdBodyStyle.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdBodyStyle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbovdBodyStyle.DisplayLayout.AutoFitColumns = True
        Me.cbovdBodyStyle.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdBodyStyle.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdBodyStyle.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdBodyStyle.DisplayMember = ""
        Me.cbovdBodyStyle.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdBodyStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdBodyStyle.Location = New System.Drawing.Point(8, 128)
        Me.cbovdBodyStyle.Name = "cbovdBodyStyle"
        Me.cbovdBodyStyle.Size = New System.Drawing.Size(184, 24)
        Me.cbovdBodyStyle.TabIndex = 4
        Me.cbovdBodyStyle.ValueMember = ""
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(200, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(184, 16)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Color"
        '
        'cbovdColor
        '
        Me.cbovdColor.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbovdColor.DisplayLayout.AutoFitColumns = True
        Me.cbovdColor.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdColor.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdColor.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdColor.DisplayMember = ""
        Me.cbovdColor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdColor.Location = New System.Drawing.Point(200, 128)
        Me.cbovdColor.Name = "cbovdColor"
        Me.cbovdColor.Size = New System.Drawing.Size(184, 24)
        Me.cbovdColor.TabIndex = 5
        Me.cbovdColor.ValueMember = ""
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(184, 16)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Trim Color"
        '
        'cbovdTrimColor
        '
        Me.cbovdTrimColor.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdTrimColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbovdTrimColor.DisplayLayout.AutoFitColumns = True
        Me.cbovdTrimColor.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdTrimColor.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdTrimColor.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdTrimColor.DisplayMember = ""
        Me.cbovdTrimColor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdTrimColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdTrimColor.Location = New System.Drawing.Point(8, 176)
        Me.cbovdTrimColor.Name = "cbovdTrimColor"
        Me.cbovdTrimColor.Size = New System.Drawing.Size(184, 24)
        Me.cbovdTrimColor.TabIndex = 6
        Me.cbovdTrimColor.ValueMember = ""
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(200, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(184, 16)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Cylinders"
        '
        'cbovdCylinders
        '
        Me.cbovdCylinders.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdCylinders.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbovdCylinders.DisplayLayout.AutoFitColumns = True
        Me.cbovdCylinders.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdCylinders.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdCylinders.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdCylinders.DisplayMember = ""
        Me.cbovdCylinders.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdCylinders.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdCylinders.Location = New System.Drawing.Point(200, 176)
        Me.cbovdCylinders.Name = "cbovdCylinders"
        Me.cbovdCylinders.Size = New System.Drawing.Size(184, 24)
        Me.cbovdCylinders.TabIndex = 7
        Me.cbovdCylinders.ValueMember = ""
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(184, 16)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Transmission"
        '
        'cbovbTransmission
        '
        Me.cbovbTransmission.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovbTransmission.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbovbTransmission.DisplayLayout.AutoFitColumns = True
        Me.cbovbTransmission.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovbTransmission.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovbTransmission.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovbTransmission.DisplayMember = ""
        Me.cbovbTransmission.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovbTransmission.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovbTransmission.Location = New System.Drawing.Point(8, 224)
        Me.cbovbTransmission.Name = "cbovbTransmission"
        Me.cbovbTransmission.Size = New System.Drawing.Size(184, 24)
        Me.cbovbTransmission.TabIndex = 8
        Me.cbovbTransmission.ValueMember = ""
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(200, 208)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(184, 16)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "Fuel Type"
        '
        'cbovdFuelType
        '
        Me.cbovdFuelType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdFuelType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbovdFuelType.DisplayLayout.AutoFitColumns = True
        Me.cbovdFuelType.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdFuelType.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdFuelType.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdFuelType.DisplayMember = ""
        Me.cbovdFuelType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdFuelType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdFuelType.Location = New System.Drawing.Point(200, 224)
        Me.cbovdFuelType.Name = "cbovdFuelType"
        Me.cbovdFuelType.Size = New System.Drawing.Size(184, 24)
        Me.cbovdFuelType.TabIndex = 9
        Me.cbovdFuelType.ValueMember = ""
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 256)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(184, 16)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "Mileage In"
        '
        'txtvdMileageIn
        '
        Me.txtvdMileageIn.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdMileageIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdMileageIn.Location = New System.Drawing.Point(8, 272)
        Me.txtvdMileageIn.MaxValue = 9999999
        Me.txtvdMileageIn.MinValue = 0
        Me.txtvdMileageIn.Name = "txtvdMileageIn"
        Me.txtvdMileageIn.PromptChar = " "c
        Me.txtvdMileageIn.Size = New System.Drawing.Size(184, 22)
        Me.txtvdMileageIn.TabIndex = 10
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(200, 256)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(184, 16)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Engine"
        '
        'txtvdEngine
        '
        Me.txtvdEngine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdEngine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdEngine.Location = New System.Drawing.Point(200, 272)
        Me.txtvdEngine.Name = "txtvdEngine"
        Me.txtvdEngine.Size = New System.Drawing.Size(184, 23)
        Me.txtvdEngine.TabIndex = 11
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 304)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(184, 16)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Drive Train"
        '
        'txtvdDriveTrain
        '
        Me.txtvdDriveTrain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdDriveTrain.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdDriveTrain.Location = New System.Drawing.Point(8, 320)
        Me.txtvdDriveTrain.Name = "txtvdDriveTrain"
        Me.txtvdDriveTrain.Size = New System.Drawing.Size(184, 23)
        Me.txtvdDriveTrain.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(200, 304)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 16)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "License Plate"
        '
        'txtvdLicPlateNo
        '
        Me.txtvdLicPlateNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdLicPlateNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdLicPlateNo.Location = New System.Drawing.Point(200, 320)
        Me.txtvdLicPlateNo.Name = "txtvdLicPlateNo"
        Me.txtvdLicPlateNo.Size = New System.Drawing.Size(184, 23)
        Me.txtvdLicPlateNo.TabIndex = 13
    End Sub

    ''' <summary>
    ''' Places the second tab (Vehicle Info Cont.): the accessories grid, the dealer box and the
    ''' title box. InitializeComponentPart4 goes on with the title labels and the other boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox14)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox13)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox11)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox10)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox9)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox8)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox12)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(810, 617)
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox14.Controls.Add(Me.ugAccessories)
        Me.GroupBox14.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox14.Location = New System.Drawing.Point(392, 8)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(410, 600)
        Me.GroupBox14.TabIndex = 6
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Accessories"
        '
        'ugAccessories
        '
        Me.ugAccessories.DisplayLayout.AutoFitColumns = True
        Me.ugAccessories.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugAccessories.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.ugAccessories.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugAccessories.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ugAccessories.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugAccessories.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugAccessories.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugAccessories.Location = New System.Drawing.Point(3, 19)
        Me.ugAccessories.Name = "ugAccessories"
        Me.ugAccessories.Size = New System.Drawing.Size(404, 578)
        Me.ugAccessories.TabIndex = 0
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.txtvdDealerpack)
        Me.GroupBox13.Controls.Add(Me.cbovdDealersBuyer)
        Me.GroupBox13.Controls.Add(Me.cbovdLocation)
        Me.GroupBox13.Controls.Add(Me.Label49)
        Me.GroupBox13.Controls.Add(Me.Label50)
        Me.GroupBox13.Controls.Add(Me.Label51)
        Me.GroupBox13.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox13.Location = New System.Drawing.Point(8, 540)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(376, 72)
        Me.GroupBox13.TabIndex = 5
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Dealer"
        '
        'txtvdDealerpack
        '
        Me.txtvdDealerpack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdDealerpack.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdDealerpack.Location = New System.Drawing.Point(8, 40)
        Me.txtvdDealerpack.Name = "txtvdDealerpack"
        Me.txtvdDealerpack.Size = New System.Drawing.Size(112, 23)
        Me.txtvdDealerpack.TabIndex = 0
        '
        'cbovdDealersBuyer
        '
        Me.cbovdDealersBuyer.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdDealersBuyer.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbovdDealersBuyer.DisplayLayout.AutoFitColumns = True
        Me.cbovdDealersBuyer.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdDealersBuyer.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdDealersBuyer.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdDealersBuyer.DisplayMember = ""
        Me.cbovdDealersBuyer.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdDealersBuyer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdDealersBuyer.Location = New System.Drawing.Point(128, 40)
        Me.cbovdDealersBuyer.Name = "cbovdDealersBuyer"
        Me.cbovdDealersBuyer.Size = New System.Drawing.Size(112, 24)
        Me.cbovdDealersBuyer.TabIndex = 1
        Me.cbovdDealersBuyer.ValueMember = ""
        '
        'cbovdLocation
        '
        Me.cbovdLocation.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdLocation.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbovdLocation.DisplayLayout.AutoFitColumns = True
        Me.cbovdLocation.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdLocation.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdLocation.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdLocation.DisplayMember = ""
        Me.cbovdLocation.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdLocation.Location = New System.Drawing.Point(248, 40)
        Me.cbovdLocation.Name = "cbovdLocation"
        Me.cbovdLocation.Size = New System.Drawing.Size(112, 24)
        Me.cbovdLocation.TabIndex = 2
        Me.cbovdLocation.ValueMember = ""
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(8, 24)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(112, 16)
        Me.Label49.TabIndex = 12
        Me.Label49.Text = "Dealer Pack"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(128, 24)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(112, 16)
        Me.Label50.TabIndex = 14
        Me.Label50.Text = "Dealer Buyer"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(248, 24)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(112, 16)
        Me.Label51.TabIndex = 16
        Me.Label51.Text = "Location"
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label51.ForeColor = System.Drawing.Color.Black
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.cbovdTitleIn)
        Me.GroupBox11.Controls.Add(Me.dtvdDateTitleIn)
        Me.GroupBox11.Controls.Add(Me.Label43)
        Me.GroupBox11.Controls.Add(Me.txtvdTitleNumber)
        Me.GroupBox11.Controls.Add(Me.Label44)
        Me.GroupBox11.Controls.Add(Me.Label45)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox11.Location = New System.Drawing.Point(8, 464)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(376, 72)
        Me.GroupBox11.TabIndex = 4
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Title"
        '
        'cbovdTitleIn
        '
        Me.cbovdTitleIn.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdTitleIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbovdTitleIn.DisplayLayout.AutoFitColumns = True
        Me.cbovdTitleIn.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdTitleIn.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdTitleIn.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdTitleIn.DisplayMember = ""
        Me.cbovdTitleIn.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdTitleIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdTitleIn.Location = New System.Drawing.Point(8, 40)
        Me.cbovdTitleIn.Name = "cbovdTitleIn"
        Me.cbovdTitleIn.Size = New System.Drawing.Size(112, 24)
        Me.cbovdTitleIn.TabIndex = 0
        Me.cbovdTitleIn.ValueMember = ""
        '
        'dtvdDateTitleIn
        '
        Me.dtvdDateTitleIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtvdDateTitleIn.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtvdDateTitleIn.Location = New System.Drawing.Point(128, 40)
        Me.dtvdDateTitleIn.Name = "dtvdDateTitleIn"
        Me.dtvdDateTitleIn.Size = New System.Drawing.Size(112, 23)
        Me.dtvdDateTitleIn.TabIndex = 1
    End Sub
End Class
