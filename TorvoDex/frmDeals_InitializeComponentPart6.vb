Option Strict Off
Option Explicit On

Partial Public Class frmDeals
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'txtVehLicense
        '
        Me.txtVehLicense.Size = New System.Drawing.Size(152, 22)
        Me.txtVehLicense.TabIndex = 54
        '
        'txtVehMileIn
        '
        Me.txtVehMileIn.BackColor = System.Drawing.Color.Blue
        Me.txtVehMileIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehMileIn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehMileIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehMileIn.ForeColor = System.Drawing.Color.White
        Me.txtVehMileIn.Location = New System.Drawing.Point(288, 48)
        Me.txtVehMileIn.Name = "txtVehMileIn"
        Me.txtVehMileIn.ReadOnly = True
        Me.txtVehMileIn.Size = New System.Drawing.Size(152, 22)
        Me.txtVehMileIn.TabIndex = 53
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(8, 312)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(132, 24)
        Me.Label127.TabIndex = 52
        Me.Label127.Text = "Trim Color"
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(8, 264)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(124, 24)
        Me.Label128.TabIndex = 51
        Me.Label128.Text = "Exterior Color"
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(8, 216)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(116, 24)
        Me.Label129.TabIndex = 50
        Me.Label129.Text = "Body Style"
        '
        'txtVehTrimColor
        '
        Me.txtVehTrimColor.BackColor = System.Drawing.Color.Blue
        Me.txtVehTrimColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehTrimColor.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehTrimColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehTrimColor.ForeColor = System.Drawing.Color.White
        Me.txtVehTrimColor.Location = New System.Drawing.Point(8, 336)
        Me.txtVehTrimColor.Name = "txtVehTrimColor"
        Me.txtVehTrimColor.ReadOnly = True
        Me.txtVehTrimColor.Size = New System.Drawing.Size(256, 22)
        Me.txtVehTrimColor.TabIndex = 48
        '
        'txtVehExColor
        '
        Me.txtVehExColor.BackColor = System.Drawing.Color.Blue
        Me.txtVehExColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehExColor.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehExColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehExColor.ForeColor = System.Drawing.Color.White
        Me.txtVehExColor.Location = New System.Drawing.Point(8, 288)
        Me.txtVehExColor.Name = "txtVehExColor"
        Me.txtVehExColor.ReadOnly = True
        Me.txtVehExColor.Size = New System.Drawing.Size(256, 22)
        Me.txtVehExColor.TabIndex = 47
        '
        'txtVehBodyStyle
        '
        Me.txtVehBodyStyle.BackColor = System.Drawing.Color.Blue
        Me.txtVehBodyStyle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehBodyStyle.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehBodyStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehBodyStyle.ForeColor = System.Drawing.Color.White
        Me.txtVehBodyStyle.Location = New System.Drawing.Point(8, 240)
        Me.txtVehBodyStyle.Name = "txtVehBodyStyle"
        Me.txtVehBodyStyle.ReadOnly = True
        Me.txtVehBodyStyle.Size = New System.Drawing.Size(256, 22)
        Me.txtVehBodyStyle.TabIndex = 46
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(8, 168)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(124, 24)
        Me.Label122.TabIndex = 45
        Me.Label122.Text = "Model"
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(8, 120)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(132, 24)
        Me.Label123.TabIndex = 44
        Me.Label123.Text = "Make"
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(8, 72)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(124, 24)
        Me.Label124.TabIndex = 43
        Me.Label124.Text = "Year"
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(8, 24)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(116, 24)
        Me.Label125.TabIndex = 42
        Me.Label125.Text = "VIN Number"
        '
        'txtVehModel
        '
        Me.txtVehModel.BackColor = System.Drawing.Color.Blue
        Me.txtVehModel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehModel.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehModel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehModel.ForeColor = System.Drawing.Color.White
        Me.txtVehModel.Location = New System.Drawing.Point(8, 192)
        Me.txtVehModel.Name = "txtVehModel"
        Me.txtVehModel.ReadOnly = True
        Me.txtVehModel.Size = New System.Drawing.Size(256, 22)
        Me.txtVehModel.TabIndex = 41
        '
        'txtVehMake
        '
        Me.txtVehMake.BackColor = System.Drawing.Color.Blue
        Me.txtVehMake.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehMake.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehMake.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehMake.ForeColor = System.Drawing.Color.White
        Me.txtVehMake.Location = New System.Drawing.Point(8, 144)
        Me.txtVehMake.Name = "txtVehMake"
        Me.txtVehMake.ReadOnly = True
        Me.txtVehMake.Size = New System.Drawing.Size(256, 22)
        Me.txtVehMake.TabIndex = 40
        '
        'txtVehYear
        '
        Me.txtVehYear.BackColor = System.Drawing.Color.Blue
        Me.txtVehYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehYear.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehYear.ForeColor = System.Drawing.Color.White
        Me.txtVehYear.Location = New System.Drawing.Point(8, 96)
        Me.txtVehYear.Name = "txtVehYear"
        Me.txtVehYear.ReadOnly = True
        Me.txtVehYear.Size = New System.Drawing.Size(256, 22)
        Me.txtVehYear.TabIndex = 39
        '
        'txtVehVIN
        '
        Me.txtVehVIN.BackColor = System.Drawing.Color.Blue
        Me.txtVehVIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehVIN.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehVIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehVIN.ForeColor = System.Drawing.Color.White
        Me.txtVehVIN.Location = New System.Drawing.Point(8, 48)
        Me.txtVehVIN.Name = "txtVehVIN"
        Me.txtVehVIN.ReadOnly = True
        Me.txtVehVIN.Size = New System.Drawing.Size(256, 22)
        Me.txtVehVIN.TabIndex = 38
        '
        'Panel23
        '
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(896, 24)
        Me.Panel23.TabIndex = 0
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.Panel14)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(896, 619)
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.npDealStructure)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(896, 619)
        Me.Panel14.TabIndex = 6
        '
        'npDealStructure
        '
        Me.npDealStructure.BackColor = System.Drawing.Color.Transparent
        Me.npDealStructure.CollapseButton = False
        Me.npDealStructure.ContextMenuButton = False
        Me.npDealStructure.Controls.Add(Me.Panel13)
        Me.npDealStructure.Controls.Add(Me.Panel12)
        Me.npDealStructure.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npDealStructure.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npDealStructure.FooterVisible = False
        Me.npDealStructure.ForeColor = System.Drawing.Color.Black
        Me.npDealStructure.HeaderText = "Deal Structure"
        Me.npDealStructure.IsExpanded = True
        Me.npDealStructure.Location = New System.Drawing.Point(0, 0)
        Me.npDealStructure.Name = "npDealStructure"
        Me.npDealStructure.OriginalFooterVisible = False
        Me.npDealStructure.OriginalHeight = 0
        Me.npDealStructure.Resizable = False
        Me.npDealStructure.Size = New System.Drawing.Size(896, 619)
        Me.npDealStructure.TabIndex = 0
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.RoyalBlue
        Me.Panel13.Controls.Add(Me.lblTotalOffFees)
        Me.Panel13.Controls.Add(Me.Label242)
        Me.Panel13.Controls.Add(Me.lblTotalIns)
        Me.Panel13.Controls.Add(Me.Label244)
        Me.Panel13.Controls.Add(Me.lblTotalDown)
        Me.Panel13.Controls.Add(Me.Label238)
        Me.Panel13.Controls.Add(Me.lblTotalCashPrice)
        Me.Panel13.Controls.Add(Me.Label240)
        Me.Panel13.Controls.Add(Me.Label236)
        Me.Panel13.Controls.Add(Me.Label235)
        Me.Panel13.Controls.Add(Me.Label234)
        Me.Panel13.Controls.Add(Me.Label233)
        Me.Panel13.Controls.Add(Me.GroupBox14)
        Me.Panel13.Controls.Add(Me.Label223)
        Me.Panel13.Controls.Add(Me.Label222)
        Me.Panel13.Controls.Add(Me.lblTireWasteFee)
        Me.Panel13.Controls.Add(Me.Label207)
        Me.Panel13.Controls.Add(Me.Label208)
        Me.Panel13.Controls.Add(Me.Label209)
        Me.Panel13.Controls.Add(Me.lblFinCharge)
        Me.Panel13.Controls.Add(Me.Label211)
        Me.Panel13.Controls.Add(Me.lblFilingFee)
        Me.Panel13.Controls.Add(Me.Label213)
        Me.Panel13.Controls.Add(Me.lblVehIns)
        Me.Panel13.Controls.Add(Me.Label215)
        Me.Panel13.Controls.Add(Me.lblAPR)
        Me.Panel13.Controls.Add(Me.Label217)
        Me.Panel13.Controls.Add(Me.lblTitleFee)
        Me.Panel13.Controls.Add(Me.Label219)
        Me.Panel13.Controls.Add(Me.lblDisability)
        Me.Panel13.Controls.Add(Me.Label221)
        Me.Panel13.Controls.Add(Me.lblAddOn)
        Me.Panel13.Controls.Add(Me.Label199)
        Me.Panel13.Controls.Add(Me.lblRegistration)
        Me.Panel13.Controls.Add(Me.Label201)
        Me.Panel13.Controls.Add(Me.lblJointLife)
        Me.Panel13.Controls.Add(Me.Label203)
        Me.Panel13.Controls.Add(Me.lblAmtFinianced)
        Me.Panel13.Controls.Add(Me.Label193)
        Me.Panel13.Controls.Add(Me.lblLicenseFee)
        Me.Panel13.Controls.Add(Me.Label195)
        Me.Panel13.Controls.Add(Me.lblSingleLife)
        Me.Panel13.Controls.Add(Me.Label197)
        Me.Panel13.Controls.Add(Me.lblTotalCostDown)
        Me.Panel13.Controls.Add(Me.Label187)
        Me.Panel13.Controls.Add(Me.lblCashDown)
        Me.Panel13.Controls.Add(Me.Label189)
        Me.Panel13.Controls.Add(Me.lblPaidOther)
        Me.Panel13.Controls.Add(Me.Label191)
        Me.Panel13.Controls.Add(Me.lblTotalCost)
        Me.Panel13.Controls.Add(Me.Label181)
        Me.Panel13.Controls.Add(Me.lblMFRRebates)
        Me.Panel13.Controls.Add(Me.Label183)
        Me.Panel13.Controls.Add(Me.lblServiceContracts)
        Me.Panel13.Controls.Add(Me.Label185)
        Me.Panel13.Controls.Add(Me.lblMisc)
        Me.Panel13.Controls.Add(Me.Label175)
        Me.Panel13.Controls.Add(Me.lblTotDeffered)
        Me.Panel13.Controls.Add(Me.Label177)
        Me.Panel13.Controls.Add(Me.lblLuxuryTax)
        Me.Panel13.Controls.Add(Me.Label179)
        Me.Panel13.Controls.Add(Me.lblSmogCert)
        Me.Panel13.Controls.Add(Me.Label169)
        Me.Panel13.Controls.Add(Me.Label170)
        Me.Panel13.Controls.Add(Me.Label171)
        Me.Panel13.Controls.Add(Me.lblSalesTax)
        Me.Panel13.Controls.Add(Me.Label173)
        Me.Panel13.Controls.Add(Me.lblGapInsurance)
        Me.Panel13.Controls.Add(Me.Label163)
        Me.Panel13.Controls.Add(Me.lblNetTrades)
        Me.Panel13.Controls.Add(Me.Label165)
        Me.Panel13.Controls.Add(Me.lblDealerSmog)
        Me.Panel13.Controls.Add(Me.Label167)
        Me.Panel13.Controls.Add(Me.lblInsurance)
        Me.Panel13.Controls.Add(Me.Label157)
        Me.Panel13.Controls.Add(Me.Label158)
        Me.Panel13.Controls.Add(Me.Label159)
        Me.Panel13.Controls.Add(Me.lblDocFees)
        Me.Panel13.Controls.Add(Me.Label161)
        Me.Panel13.Controls.Add(Me.lblOffiialFees)
        Me.Panel13.Controls.Add(Me.Label151)
        Me.Panel13.Controls.Add(Me.lblPayOff)
        Me.Panel13.Controls.Add(Me.Label153)
        Me.Panel13.Controls.Add(Me.lblVehicleAccossories)
        Me.Panel13.Controls.Add(Me.Label155)
        Me.Panel13.Controls.Add(Me.lblCashPrice)
        Me.Panel13.Controls.Add(Me.Label149)
        Me.Panel13.Controls.Add(Me.lblTradeIns)
        Me.Panel13.Controls.Add(Me.Label147)
        Me.Panel13.Controls.Add(Me.lblVehiclePrice)
        Me.Panel13.Controls.Add(Me.Label4)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(0, 88)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(896, 531)
        Me.Panel13.TabIndex = 1
        '
        'lblTotalOffFees
        '
        Me.lblTotalOffFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalOffFees.ForeColor = System.Drawing.Color.White
        Me.lblTotalOffFees.Location = New System.Drawing.Point(456, 400)
        Me.lblTotalOffFees.Name = "lblTotalOffFees"
        Me.lblTotalOffFees.Size = New System.Drawing.Size(104, 24)
        Me.lblTotalOffFees.TabIndex = 92
        Me.lblTotalOffFees.Text = "$0.00"
        Me.lblTotalOffFees.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label242
        '
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.ForeColor = System.Drawing.Color.White
        Me.Label242.Location = New System.Drawing.Point(296, 400)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(160, 24)
        Me.Label242.TabIndex = 91
        Me.Label242.Text = "Total Official Fees"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalIns
        '
        Me.lblTotalIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalIns.ForeColor = System.Drawing.Color.White
        Me.lblTotalIns.Location = New System.Drawing.Point(160, 400)
        Me.lblTotalIns.Name = "lblTotalIns"
        Me.lblTotalIns.Size = New System.Drawing.Size(104, 24)
        Me.lblTotalIns.TabIndex = 90
        Me.lblTotalIns.Text = "$0.00"
        Me.lblTotalIns.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label244
        '
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.ForeColor = System.Drawing.Color.White
        Me.Label244.Location = New System.Drawing.Point(8, 400)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(152, 24)
        Me.Label244.TabIndex = 89
        Me.Label244.Text = "Total Ins Premiums"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalDown
        '
        Me.lblTotalDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDown.ForeColor = System.Drawing.Color.White
        Me.lblTotalDown.Location = New System.Drawing.Point(456, 208)
        Me.lblTotalDown.Name = "lblTotalDown"
        Me.lblTotalDown.Size = New System.Drawing.Size(104, 24)
        Me.lblTotalDown.TabIndex = 88
        Me.lblTotalDown.Text = "$0.00"
        Me.lblTotalDown.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label238
        '
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.White
        Me.Label238.Location = New System.Drawing.Point(296, 208)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(160, 24)
        Me.Label238.TabIndex = 87
        Me.Label238.Text = "Total Amt Down"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalCashPrice
        '
        Me.lblTotalCashPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalCashPrice.ForeColor = System.Drawing.Color.White
        Me.lblTotalCashPrice.Location = New System.Drawing.Point(160, 208)
        Me.lblTotalCashPrice.Name = "lblTotalCashPrice"
        Me.lblTotalCashPrice.Size = New System.Drawing.Size(104, 24)
        Me.lblTotalCashPrice.TabIndex = 86
        Me.lblTotalCashPrice.Text = "$0.00"
        Me.lblTotalCashPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label240
        '
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.White
        Me.Label240.Location = New System.Drawing.Point(8, 208)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(152, 24)
        Me.Label240.TabIndex = 85
        Me.Label240.Text = "Total Cash Price"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.Black
        Me.Label236.Location = New System.Drawing.Point(296, 392)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(264, 4)
        Me.Label236.TabIndex = 84
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.Color.Black
        Me.Label235.Location = New System.Drawing.Point(8, 392)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(264, 4)
        Me.Label235.TabIndex = 83
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.Black
        Me.Label234.Location = New System.Drawing.Point(302, 200)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(264, 4)
        Me.Label234.TabIndex = 82
        '
        'Label233
        '
        Me.Label233.BackColor = System.Drawing.Color.Black
        Me.Label233.Location = New System.Drawing.Point(8, 200)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(264, 4)
        Me.Label233.TabIndex = 81
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.lblPaymentsOf)
        Me.GroupBox14.Controls.Add(Me.lblFirstPaymentDue)
        Me.GroupBox14.Controls.Add(Me.Label205)
        Me.GroupBox14.Controls.Add(Me.lblPaymentAmountFinal)
        Me.GroupBox14.Controls.Add(Me.Label225)
        Me.GroupBox14.Controls.Add(Me.lblPaymentAmount)
        Me.GroupBox14.Controls.Add(Me.Label227)
        Me.GroupBox14.Controls.Add(Me.lblTotalSalePrice)
        Me.GroupBox14.Controls.Add(Me.Label229)
        Me.GroupBox14.Controls.Add(Me.lblTotalPayments)
        Me.GroupBox14.Controls.Add(Me.Label231)
        Me.GroupBox14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox14.Location = New System.Drawing.Point(592, 312)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(264, 144)
        Me.GroupBox14.TabIndex = 80
        Me.GroupBox14.TabStop = False
        '
        'lblPaymentsOf
        '
        Me.lblPaymentsOf.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymentsOf.ForeColor = System.Drawing.Color.White
        Me.lblPaymentsOf.Location = New System.Drawing.Point(8, 64)
        Me.lblPaymentsOf.Name = "lblPaymentsOf"
        Me.lblPaymentsOf.Size = New System.Drawing.Size(40, 24)
        Me.lblPaymentsOf.TabIndex = 86
        Me.lblPaymentsOf.Text = "100"
        Me.lblPaymentsOf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFirstPaymentDue
        '
        Me.lblFirstPaymentDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstPaymentDue.ForeColor = System.Drawing.Color.White
        Me.lblFirstPaymentDue.Location = New System.Drawing.Point(142, 112)
        Me.lblFirstPaymentDue.Name = "lblFirstPaymentDue"
        Me.lblFirstPaymentDue.Size = New System.Drawing.Size(114, 24)
        Me.lblFirstPaymentDue.TabIndex = 85
        Me.lblFirstPaymentDue.Text = "12/31/2005"
        Me.lblFirstPaymentDue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label205
        '
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.White
        Me.Label205.Location = New System.Drawing.Point(8, 112)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(128, 24)
        Me.Label205.TabIndex = 84
        Me.Label205.Text = "1st Due Date"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPaymentAmountFinal
        '
        Me.lblPaymentAmountFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymentAmountFinal.ForeColor = System.Drawing.Color.White
        Me.lblPaymentAmountFinal.Location = New System.Drawing.Point(142, 88)
        Me.lblPaymentAmountFinal.Name = "lblPaymentAmountFinal"
        Me.lblPaymentAmountFinal.Size = New System.Drawing.Size(114, 24)
        Me.lblPaymentAmountFinal.TabIndex = 83
        Me.lblPaymentAmountFinal.Text = "$0.00"
        Me.lblPaymentAmountFinal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label225
        '
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.White
        Me.Label225.Location = New System.Drawing.Point(8, 88)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(128, 24)
        Me.Label225.TabIndex = 82
        Me.Label225.Text = "Final Payment"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPaymentAmount
        '
        Me.lblPaymentAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymentAmount.ForeColor = System.Drawing.Color.White
        Me.lblPaymentAmount.Location = New System.Drawing.Point(142, 64)
        Me.lblPaymentAmount.Name = "lblPaymentAmount"
        Me.lblPaymentAmount.Size = New System.Drawing.Size(114, 24)
        Me.lblPaymentAmount.TabIndex = 81
        Me.lblPaymentAmount.Text = "$0.00"
        Me.lblPaymentAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label227
        '
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.ForeColor = System.Drawing.Color.White
        Me.Label227.Location = New System.Drawing.Point(48, 64)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(112, 24)
        Me.Label227.TabIndex = 80
        Me.Label227.Text = "Payments Of"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalSalePrice
        '
        Me.lblTotalSalePrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalSalePrice.ForeColor = System.Drawing.Color.White
        Me.lblTotalSalePrice.Location = New System.Drawing.Point(142, 40)
        Me.lblTotalSalePrice.Name = "lblTotalSalePrice"
        Me.lblTotalSalePrice.Size = New System.Drawing.Size(114, 24)
        Me.lblTotalSalePrice.TabIndex = 79
        Me.lblTotalSalePrice.Text = "$0.00"
        Me.lblTotalSalePrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label229
        '
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.White
        Me.Label229.Location = New System.Drawing.Point(8, 40)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(128, 24)
        Me.Label229.TabIndex = 78
        Me.Label229.Text = "Total Sale Price"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalPayments
        '
        Me.lblTotalPayments.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPayments.ForeColor = System.Drawing.Color.White
        Me.lblTotalPayments.Location = New System.Drawing.Point(142, 16)
        Me.lblTotalPayments.Name = "lblTotalPayments"
        Me.lblTotalPayments.Size = New System.Drawing.Size(114, 24)
        Me.lblTotalPayments.TabIndex = 77
        Me.lblTotalPayments.Text = "$0.00"
        Me.lblTotalPayments.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label231
        '
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.White
        Me.Label231.Location = New System.Drawing.Point(8, 16)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(128, 24)
        Me.Label231.TabIndex = 76
        Me.Label231.Text = "Total Payments"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.Black
        Me.Label223.Location = New System.Drawing.Point(592, 208)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(264, 4)
        Me.Label223.TabIndex = 79
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.Black
        Me.Label222.Location = New System.Drawing.Point(592, 152)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(264, 4)
        Me.Label222.TabIndex = 78
        '
        'lblTireWasteFee
        '
        Me.lblTireWasteFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTireWasteFee.ForeColor = System.Drawing.Color.White
        Me.lblTireWasteFee.Location = New System.Drawing.Point(456, 368)
        Me.lblTireWasteFee.Name = "lblTireWasteFee"
        Me.lblTireWasteFee.Size = New System.Drawing.Size(104, 24)
        Me.lblTireWasteFee.TabIndex = 75
        Me.lblTireWasteFee.Text = "$0.00"
        Me.lblTireWasteFee.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label207
        '
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.White
        Me.Label207.Location = New System.Drawing.Point(296, 368)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(160, 24)
        Me.Label207.TabIndex = 74
        Me.Label207.Text = "Tire Waste Fee"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label208
        '
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.White
        Me.Label208.Location = New System.Drawing.Point(160, 368)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(104, 24)
        Me.Label208.TabIndex = 73
        Me.Label208.Text = "$0.00"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label208.Visible = False
        '
        'Label209
        '
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.White
        Me.Label209.Location = New System.Drawing.Point(8, 368)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(152, 24)
        Me.Label209.TabIndex = 72
        Me.Label209.Text = "Something"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label209.Visible = False
        '
        'lblFinCharge
        '
        Me.lblFinCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinCharge.ForeColor = System.Drawing.Color.White
        Me.lblFinCharge.Location = New System.Drawing.Point(752, 288)
        Me.lblFinCharge.Name = "lblFinCharge"
        Me.lblFinCharge.Size = New System.Drawing.Size(104, 24)
        Me.lblFinCharge.TabIndex = 71
        Me.lblFinCharge.Text = "$0.00"
        Me.lblFinCharge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label211
        '
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.White
        Me.Label211.Location = New System.Drawing.Point(592, 288)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(160, 24)
        Me.Label211.TabIndex = 70
        Me.Label211.Text = "Finance Charge"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFilingFee
        '
        Me.lblFilingFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFilingFee.ForeColor = System.Drawing.Color.White
        Me.lblFilingFee.Location = New System.Drawing.Point(456, 344)
        Me.lblFilingFee.Name = "lblFilingFee"
        Me.lblFilingFee.Size = New System.Drawing.Size(104, 24)
        Me.lblFilingFee.TabIndex = 69
        Me.lblFilingFee.Text = "$0.00"
        Me.lblFilingFee.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label213
        '
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.White
        Me.Label213.Location = New System.Drawing.Point(296, 344)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(160, 24)
        Me.Label213.TabIndex = 68
        Me.Label213.Text = "Filing Fee"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVehIns
        '
        Me.lblVehIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVehIns.ForeColor = System.Drawing.Color.White
        Me.lblVehIns.Location = New System.Drawing.Point(160, 344)
        Me.lblVehIns.Name = "lblVehIns"
        Me.lblVehIns.Size = New System.Drawing.Size(104, 24)
        Me.lblVehIns.TabIndex = 67
        Me.lblVehIns.Text = "$0.00"
        Me.lblVehIns.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label215
        '
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.White
        Me.Label215.Location = New System.Drawing.Point(8, 344)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(152, 24)
        Me.Label215.TabIndex = 66
        Me.Label215.Text = "Vehicle Insurance"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAPR
        '
        Me.lblAPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAPR.ForeColor = System.Drawing.Color.White
        Me.lblAPR.Location = New System.Drawing.Point(752, 264)
        Me.lblAPR.Name = "lblAPR"
        Me.lblAPR.Size = New System.Drawing.Size(104, 24)
        Me.lblAPR.TabIndex = 65
        Me.lblAPR.Text = "21.423%"
        Me.lblAPR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label217
        '
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.White
        Me.Label217.Location = New System.Drawing.Point(592, 264)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(160, 24)
        Me.Label217.TabIndex = 64
        Me.Label217.Text = "APR"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleFee
        '
        Me.lblTitleFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleFee.ForeColor = System.Drawing.Color.White
        Me.lblTitleFee.Location = New System.Drawing.Point(456, 320)
        Me.lblTitleFee.Name = "lblTitleFee"
        Me.lblTitleFee.Size = New System.Drawing.Size(104, 24)
        Me.lblTitleFee.TabIndex = 63
        Me.lblTitleFee.Text = "$0.00"
        Me.lblTitleFee.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label219
        '
        Me.Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.White
        Me.Label219.Location = New System.Drawing.Point(296, 320)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(160, 24)
        Me.Label219.TabIndex = 62
        Me.Label219.Text = "Title Fee"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDisability
        '
        Me.lblDisability.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisability.ForeColor = System.Drawing.Color.White
        Me.lblDisability.Location = New System.Drawing.Point(160, 320)
        Me.lblDisability.Name = "lblDisability"
        Me.lblDisability.Size = New System.Drawing.Size(104, 24)
        Me.lblDisability.TabIndex = 61
        Me.lblDisability.Text = "$0.00"
        Me.lblDisability.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label221
        '
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.ForeColor = System.Drawing.Color.White
        Me.Label221.Location = New System.Drawing.Point(8, 320)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(152, 24)
        Me.Label221.TabIndex = 60
        Me.Label221.Text = "A and H (Disability)"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAddOn
        '
        Me.lblAddOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddOn.ForeColor = System.Drawing.Color.White
        Me.lblAddOn.Location = New System.Drawing.Point(752, 240)
        Me.lblAddOn.Name = "lblAddOn"
        Me.lblAddOn.Size = New System.Drawing.Size(104, 24)
        Me.lblAddOn.TabIndex = 59
        Me.lblAddOn.Text = "12.000%"
        Me.lblAddOn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label199
        '
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.White
        Me.Label199.Location = New System.Drawing.Point(592, 240)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(160, 24)
        Me.Label199.TabIndex = 58
        Me.Label199.Text = "Add On"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRegistration
        '
        Me.lblRegistration.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistration.ForeColor = System.Drawing.Color.White
        Me.lblRegistration.Location = New System.Drawing.Point(456, 296)
        Me.lblRegistration.Name = "lblRegistration"
        Me.lblRegistration.Size = New System.Drawing.Size(104, 24)
        Me.lblRegistration.TabIndex = 57
        Me.lblRegistration.Text = "$0.00"
        Me.lblRegistration.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.White
        Me.Label201.Location = New System.Drawing.Point(296, 296)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(160, 24)
        Me.Label201.TabIndex = 56
        Me.Label201.Text = "Registration"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblJointLife
        '
        Me.lblJointLife.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJointLife.ForeColor = System.Drawing.Color.White
        Me.lblJointLife.Location = New System.Drawing.Point(160, 296)
        Me.lblJointLife.Name = "lblJointLife"
        Me.lblJointLife.Size = New System.Drawing.Size(104, 24)
        Me.lblJointLife.TabIndex = 55
        Me.lblJointLife.Text = "$0.00"
        Me.lblJointLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.White
        Me.Label203.Location = New System.Drawing.Point(8, 296)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(152, 24)
        Me.Label203.TabIndex = 54
        Me.Label203.Text = "Joint Life"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAmtFinianced
        '
        Me.lblAmtFinianced.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtFinianced.ForeColor = System.Drawing.Color.White
        Me.lblAmtFinianced.Location = New System.Drawing.Point(752, 216)
        Me.lblAmtFinianced.Name = "lblAmtFinianced"
        Me.lblAmtFinianced.Size = New System.Drawing.Size(104, 24)
        Me.lblAmtFinianced.TabIndex = 53
        Me.lblAmtFinianced.Text = "$0.00"
        Me.lblAmtFinianced.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label193
        '
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.White
        Me.Label193.Location = New System.Drawing.Point(592, 216)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(160, 24)
        Me.Label193.TabIndex = 52
        Me.Label193.Text = "Amount Financed"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLicenseFee
        '
        Me.lblLicenseFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicenseFee.ForeColor = System.Drawing.Color.White
        Me.lblLicenseFee.Location = New System.Drawing.Point(456, 272)
        Me.lblLicenseFee.Name = "lblLicenseFee"
        Me.lblLicenseFee.Size = New System.Drawing.Size(104, 24)
        Me.lblLicenseFee.TabIndex = 51
        Me.lblLicenseFee.Text = "$0.00"
        Me.lblLicenseFee.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label195
        '
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.White
        Me.Label195.Location = New System.Drawing.Point(296, 272)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(160, 24)
        Me.Label195.TabIndex = 50
        Me.Label195.Text = "License Fee"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSingleLife
        '
        Me.lblSingleLife.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSingleLife.ForeColor = System.Drawing.Color.White
        Me.lblSingleLife.Location = New System.Drawing.Point(160, 272)
        Me.lblSingleLife.Name = "lblSingleLife"
        Me.lblSingleLife.Size = New System.Drawing.Size(104, 24)
        Me.lblSingleLife.TabIndex = 49
        Me.lblSingleLife.Text = "$0.00"
        Me.lblSingleLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label197
        '
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.White
        Me.Label197.Location = New System.Drawing.Point(8, 272)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(152, 24)
        Me.Label197.TabIndex = 48
        Me.Label197.Text = "Single Life"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalCostDown
        '
        Me.lblTotalCostDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalCostDown.ForeColor = System.Drawing.Color.White
        Me.lblTotalCostDown.Location = New System.Drawing.Point(752, 184)
        Me.lblTotalCostDown.Name = "lblTotalCostDown"
        Me.lblTotalCostDown.Size = New System.Drawing.Size(104, 24)
        Me.lblTotalCostDown.TabIndex = 47
        Me.lblTotalCostDown.Text = "$0.00"
        Me.lblTotalCostDown.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label187
        '
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.Location = New System.Drawing.Point(592, 184)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(160, 24)
        Me.Label187.TabIndex = 46
        Me.Label187.Text = "Total Down"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCashDown
        '
        Me.lblCashDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCashDown.ForeColor = System.Drawing.Color.White
        Me.lblCashDown.Location = New System.Drawing.Point(456, 176)
        Me.lblCashDown.Name = "lblCashDown"
        Me.lblCashDown.Size = New System.Drawing.Size(104, 24)
        Me.lblCashDown.TabIndex = 45
        Me.lblCashDown.Text = "$0.00"
        Me.lblCashDown.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label189
        '
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.White
        Me.Label189.Location = New System.Drawing.Point(296, 176)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(160, 24)
        Me.Label189.TabIndex = 44
        Me.Label189.Text = "Cash Down"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPaidOther
        '
        Me.lblPaidOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaidOther.ForeColor = System.Drawing.Color.White
        Me.lblPaidOther.Location = New System.Drawing.Point(160, 176)
        Me.lblPaidOther.Name = "lblPaidOther"
        Me.lblPaidOther.Size = New System.Drawing.Size(104, 24)
        Me.lblPaidOther.TabIndex = 43
        Me.lblPaidOther.Text = "$0.00"
        Me.lblPaidOther.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label191
        '
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.White
        Me.Label191.Location = New System.Drawing.Point(8, 176)
        Me.Label191.Name = "Label191"
    End Sub

End Class
