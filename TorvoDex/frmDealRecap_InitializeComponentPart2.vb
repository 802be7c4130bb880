Partial Public Class frmDealRecap
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'txtDealRecapAPR
        '
        Me.txtDealRecapAPR.TabIndex = 107
        Me.txtDealRecapAPR.TabStop = False
        Me.txtDealRecapAPR.Text = "0.000%"
        Me.txtDealRecapAPR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(5, 6)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(95, 24)
        Me.Label57.TabIndex = 106
        Me.Label57.Text = "Recap Date"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRecapDate
        '
        Me.txtRecapDate.BackColor = System.Drawing.Color.Blue
        Me.txtRecapDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecapDate.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtRecapDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecapDate.ForeColor = System.Drawing.Color.White
        Me.txtRecapDate.Location = New System.Drawing.Point(106, 8)
        Me.txtRecapDate.Name = "txtRecapDate"
        Me.txtRecapDate.ReadOnly = True
        Me.txtRecapDate.Size = New System.Drawing.Size(78, 23)
        Me.txtRecapDate.TabIndex = 105
        Me.txtRecapDate.TabStop = False
        Me.txtRecapDate.Text = "1/1/2005"
        Me.txtRecapDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(5, 36)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(743, 5)
        Me.Label56.TabIndex = 104
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDealRecapGrossProfit
        '
        Me.txtDealRecapGrossProfit.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapGrossProfit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapGrossProfit.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapGrossProfit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapGrossProfit.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapGrossProfit.Location = New System.Drawing.Point(645, 422)
        Me.txtDealRecapGrossProfit.Name = "txtDealRecapGrossProfit"
        Me.txtDealRecapGrossProfit.ReadOnly = True
        Me.txtDealRecapGrossProfit.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapGrossProfit.TabIndex = 103
        Me.txtDealRecapGrossProfit.TabStop = False
        Me.txtDealRecapGrossProfit.Text = "$0.00"
        Me.txtDealRecapGrossProfit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Green
        Me.Label39.Location = New System.Drawing.Point(517, 422)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(120, 24)
        Me.Label39.TabIndex = 102
        Me.Label39.Text = "Gross Profit"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(520, 383)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(229, 5)
        Me.Label36.TabIndex = 101
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDealRecapTotalGross
        '
        Me.txtDealRecapTotalGross.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapTotalGross.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapTotalGross.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapTotalGross.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapTotalGross.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapTotalGross.Location = New System.Drawing.Point(645, 391)
        Me.txtDealRecapTotalGross.Name = "txtDealRecapTotalGross"
        Me.txtDealRecapTotalGross.ReadOnly = True
        Me.txtDealRecapTotalGross.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapTotalGross.TabIndex = 100
        Me.txtDealRecapTotalGross.TabStop = False
        Me.txtDealRecapTotalGross.Text = "$0.00"
        Me.txtDealRecapTotalGross.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(517, 391)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(120, 24)
        Me.Label37.TabIndex = 99
        Me.Label37.Text = "Total Gross"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDealRecapFIGross
        '
        Me.txtDealRecapFIGross.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapFIGross.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapFIGross.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapFIGross.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapFIGross.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapFIGross.Location = New System.Drawing.Point(645, 356)
        Me.txtDealRecapFIGross.Name = "txtDealRecapFIGross"
        Me.txtDealRecapFIGross.ReadOnly = True
        Me.txtDealRecapFIGross.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapFIGross.TabIndex = 98
        Me.txtDealRecapFIGross.TabStop = False
        Me.txtDealRecapFIGross.Text = "$0.00"
        Me.txtDealRecapFIGross.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Red
        Me.Label38.Location = New System.Drawing.Point(517, 356)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(120, 24)
        Me.Label38.TabIndex = 97
        Me.Label38.Text = "F / I Gross"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(520, 220)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(229, 5)
        Me.Label35.TabIndex = 96
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(520, 154)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(229, 5)
        Me.Label34.TabIndex = 95
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDealRecapReserve
        '
        Me.txtDealRecapReserve.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapReserve.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapReserve.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapReserve.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapReserve.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapReserve.Location = New System.Drawing.Point(645, 327)
        Me.txtDealRecapReserve.Name = "txtDealRecapReserve"
        Me.txtDealRecapReserve.ReadOnly = True
        Me.txtDealRecapReserve.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapReserve.TabIndex = 94
        Me.txtDealRecapReserve.TabStop = False
        Me.txtDealRecapReserve.Text = "$0.00"
        Me.txtDealRecapReserve.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(517, 327)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(120, 24)
        Me.Label32.TabIndex = 93
        Me.Label32.Text = "Reserve"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(520, 299)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(229, 24)
        Me.Label33.TabIndex = 92
        Me.Label33.Text = "Back End Sales"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDealRecapSalesGross
        '
        Me.txtDealRecapSalesGross.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapSalesGross.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapSalesGross.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapSalesGross.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapSalesGross.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapSalesGross.Location = New System.Drawing.Point(645, 228)
        Me.txtDealRecapSalesGross.Name = "txtDealRecapSalesGross"
        Me.txtDealRecapSalesGross.ReadOnly = True
        Me.txtDealRecapSalesGross.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapSalesGross.TabIndex = 91
        Me.txtDealRecapSalesGross.TabStop = False
        Me.txtDealRecapSalesGross.Text = "$0.00"
        Me.txtDealRecapSalesGross.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(517, 228)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 24)
        Me.Label31.TabIndex = 90
        Me.Label31.Text = "Sales Gross"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDealRecapDealerFees
        '
        Me.txtDealRecapDealerFees.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapDealerFees.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapDealerFees.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapDealerFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapDealerFees.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapDealerFees.Location = New System.Drawing.Point(645, 193)
        Me.txtDealRecapDealerFees.Name = "txtDealRecapDealerFees"
        Me.txtDealRecapDealerFees.ReadOnly = True
        Me.txtDealRecapDealerFees.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapDealerFees.TabIndex = 89
        Me.txtDealRecapDealerFees.TabStop = False
        Me.txtDealRecapDealerFees.Text = "$0.00"
        Me.txtDealRecapDealerFees.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Blue
        Me.Label30.Location = New System.Drawing.Point(517, 193)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(120, 24)
        Me.Label30.TabIndex = 88
        Me.Label30.Text = "Dealer Fee's"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDealRecapCommGross
        '
        Me.txtDealRecapCommGross.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapCommGross.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapCommGross.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapCommGross.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapCommGross.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapCommGross.Location = New System.Drawing.Point(645, 162)
        Me.txtDealRecapCommGross.Name = "txtDealRecapCommGross"
        Me.txtDealRecapCommGross.ReadOnly = True
        Me.txtDealRecapCommGross.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapCommGross.TabIndex = 87
        Me.txtDealRecapCommGross.TabStop = False
        Me.txtDealRecapCommGross.Text = "$0.00"
        Me.txtDealRecapCommGross.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(517, 162)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 24)
        Me.Label29.TabIndex = 86
        Me.Label29.Text = "Comm Gross"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(517, 98)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 24)
        Me.Label26.TabIndex = 85
        Me.Label26.Text = "Dealer Pack"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(517, 127)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 24)
        Me.Label27.TabIndex = 83
        Me.Label27.Text = "Bank Discount"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDealRecapVehGross
        '
        Me.txtDealRecapVehGross.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapVehGross.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapVehGross.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapVehGross.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapVehGross.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapVehGross.Location = New System.Drawing.Point(645, 69)
        Me.txtDealRecapVehGross.Name = "txtDealRecapVehGross"
        Me.txtDealRecapVehGross.ReadOnly = True
        Me.txtDealRecapVehGross.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapVehGross.TabIndex = 82
        Me.txtDealRecapVehGross.TabStop = False
        Me.txtDealRecapVehGross.Text = "$0.00"
        Me.txtDealRecapVehGross.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(517, 69)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 24)
        Me.Label28.TabIndex = 81
        Me.Label28.Text = "Vehicle Gross"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(520, 41)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(229, 24)
        Me.Label25.TabIndex = 79
        Me.Label25.Text = "Front End Sales"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(243, 125)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 24)
        Me.Label24.TabIndex = 78
        Me.Label24.Text = "Allowance's"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(133, 125)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 24)
        Me.Label23.TabIndex = 77
        Me.Label23.Text = "ACV's"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdAccessories
        '
        Me.cmdAccessories.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdAccessories.FlatAppearance.BorderSize = 0
        Me.cmdAccessories.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAccessories.ForeColor = System.Drawing.Color.Blue
        Me.cmdAccessories.Location = New System.Drawing.Point(4, 96)
        Me.cmdAccessories.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdAccessories.Name = "cmdAccessories"
        Me.cmdAccessories.Size = New System.Drawing.Size(233, 24)
        Me.cmdAccessories.TabIndex = 76
        Me.cmdAccessories.Text = "Total RO's / Recon Costs"
        Me.cmdAccessories.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(5, 67)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 24)
        Me.Label15.TabIndex = 75
        Me.Label15.Text = "Vehicle"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCostRateReconTotal
        '
        Me.txtCostRateReconTotal.BackColor = System.Drawing.Color.Blue
        Me.txtCostRateReconTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCostRateReconTotal.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCostRateReconTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostRateReconTotal.ForeColor = System.Drawing.Color.White
        Me.txtCostRateReconTotal.Location = New System.Drawing.Point(243, 96)
        Me.txtCostRateReconTotal.Name = "txtCostRateReconTotal"
        Me.txtCostRateReconTotal.ReadOnly = True
        Me.txtCostRateReconTotal.Size = New System.Drawing.Size(104, 23)
        Me.txtCostRateReconTotal.TabIndex = 74
        Me.txtCostRateReconTotal.TabStop = False
        Me.txtCostRateReconTotal.Text = "$0.00"
        Me.txtCostRateReconTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCostRateVehicle
        '
        Me.txtCostRateVehicle.BackColor = System.Drawing.Color.Blue
        Me.txtCostRateVehicle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCostRateVehicle.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCostRateVehicle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostRateVehicle.ForeColor = System.Drawing.Color.White
        Me.txtCostRateVehicle.Location = New System.Drawing.Point(243, 67)
        Me.txtCostRateVehicle.Name = "txtCostRateVehicle"
        Me.txtCostRateVehicle.ReadOnly = True
        Me.txtCostRateVehicle.Size = New System.Drawing.Size(104, 23)
        Me.txtCostRateVehicle.TabIndex = 73
        Me.txtCostRateVehicle.TabStop = False
        Me.txtCostRateVehicle.Text = "$0.00"
        Me.txtCostRateVehicle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSalesAmtVehicle
        '
        Me.txtSalesAmtVehicle.BackColor = System.Drawing.Color.Blue
        Me.txtSalesAmtVehicle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSalesAmtVehicle.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSalesAmtVehicle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalesAmtVehicle.ForeColor = System.Drawing.Color.White
        Me.txtSalesAmtVehicle.Location = New System.Drawing.Point(133, 67)
        Me.txtSalesAmtVehicle.Name = "txtSalesAmtVehicle"
        Me.txtSalesAmtVehicle.ReadOnly = True
        Me.txtSalesAmtVehicle.Size = New System.Drawing.Size(104, 23)
        Me.txtSalesAmtVehicle.TabIndex = 72
        Me.txtSalesAmtVehicle.TabStop = False
        Me.txtSalesAmtVehicle.Text = "$0.00"
        Me.txtSalesAmtVehicle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVehProfit
        '
        Me.txtVehProfit.BackColor = System.Drawing.Color.Blue
        Me.txtVehProfit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehProfit.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehProfit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehProfit.ForeColor = System.Drawing.Color.White
        Me.txtVehProfit.Location = New System.Drawing.Point(353, 67)
        Me.txtVehProfit.Name = "txtVehProfit"
        Me.txtVehProfit.ReadOnly = True
        Me.txtVehProfit.Size = New System.Drawing.Size(104, 23)
        Me.txtVehProfit.TabIndex = 69
        Me.txtVehProfit.TabStop = False
        Me.txtVehProfit.Text = "$0.00"
        Me.txtVehProfit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(350, 41)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 66
        Me.Label12.Text = "Profit"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(243, 41)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 65
        Me.Label11.Text = "Cost / Rate"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(133, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 64
        Me.Label10.Text = "Sales Amt"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDealRecapPaidOther
        '
        Me.txtDealRecapPaidOther.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapPaidOther.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapPaidOther.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapPaidOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapPaidOther.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapPaidOther.Location = New System.Drawing.Point(353, 242)
        Me.txtDealRecapPaidOther.Name = "txtDealRecapPaidOther"
        Me.txtDealRecapPaidOther.ReadOnly = True
        Me.txtDealRecapPaidOther.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapPaidOther.TabIndex = 63
        Me.txtDealRecapPaidOther.TabStop = False
        Me.txtDealRecapPaidOther.Text = "$0.00"
        Me.txtDealRecapPaidOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDealRecapAccess
        '
        Me.txtDealRecapAccess.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapAccess.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapAccess.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapAccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapAccess.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapAccess.Location = New System.Drawing.Point(353, 212)
        Me.txtDealRecapAccess.Name = "txtDealRecapAccess"
        Me.txtDealRecapAccess.ReadOnly = True
        Me.txtDealRecapAccess.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapAccess.TabIndex = 62
        Me.txtDealRecapAccess.TabStop = False
        Me.txtDealRecapAccess.Text = "$0.00"
        Me.txtDealRecapAccess.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDealRecapTradeIn2
        '
        Me.txtDealRecapTradeIn2.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapTradeIn2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapTradeIn2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapTradeIn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapTradeIn2.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapTradeIn2.Location = New System.Drawing.Point(353, 183)
        Me.txtDealRecapTradeIn2.Name = "txtDealRecapTradeIn2"
        Me.txtDealRecapTradeIn2.ReadOnly = True
        Me.txtDealRecapTradeIn2.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapTradeIn2.TabIndex = 61
        Me.txtDealRecapTradeIn2.TabStop = False
        Me.txtDealRecapTradeIn2.Text = "$0.00"
        Me.txtDealRecapTradeIn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDealRecapTradeIn1
        '
        Me.txtDealRecapTradeIn1.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapTradeIn1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapTradeIn1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapTradeIn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapTradeIn1.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapTradeIn1.Location = New System.Drawing.Point(353, 154)
        Me.txtDealRecapTradeIn1.Name = "txtDealRecapTradeIn1"
        Me.txtDealRecapTradeIn1.ReadOnly = True
        Me.txtDealRecapTradeIn1.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapTradeIn1.TabIndex = 60
        Me.txtDealRecapTradeIn1.TabStop = False
        Me.txtDealRecapTradeIn1.Text = "$0.00"
        Me.txtDealRecapTradeIn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDealRecapFinChrg
        '
        Me.txtDealRecapFinChrg.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapFinChrg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapFinChrg.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapFinChrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapFinChrg.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapFinChrg.Location = New System.Drawing.Point(353, 299)
        Me.txtDealRecapFinChrg.Name = "txtDealRecapFinChrg"
        Me.txtDealRecapFinChrg.ReadOnly = True
        Me.txtDealRecapFinChrg.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapFinChrg.TabIndex = 59
        Me.txtDealRecapFinChrg.TabStop = False
        Me.txtDealRecapFinChrg.Text = "$0.00"
        Me.txtDealRecapFinChrg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDealRecapGAPIns
        '
        Me.txtDealRecapGAPIns.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapGAPIns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapGAPIns.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapGAPIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapGAPIns.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapGAPIns.Location = New System.Drawing.Point(353, 502)
        Me.txtDealRecapGAPIns.Name = "txtDealRecapGAPIns"
        Me.txtDealRecapGAPIns.ReadOnly = True
        Me.txtDealRecapGAPIns.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapGAPIns.TabIndex = 58
        Me.txtDealRecapGAPIns.TabStop = False
        Me.txtDealRecapGAPIns.Text = "$0.00"
        Me.txtDealRecapGAPIns.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDealRecapSrvContract2
        '
        Me.txtDealRecapSrvContract2.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapSrvContract2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapSrvContract2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapSrvContract2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapSrvContract2.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapSrvContract2.Location = New System.Drawing.Point(353, 473)
        Me.txtDealRecapSrvContract2.Name = "txtDealRecapSrvContract2"
        Me.txtDealRecapSrvContract2.ReadOnly = True
        Me.txtDealRecapSrvContract2.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapSrvContract2.TabIndex = 57
        Me.txtDealRecapSrvContract2.TabStop = False
        Me.txtDealRecapSrvContract2.Text = "$0.00"
        Me.txtDealRecapSrvContract2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDealRecapSrvContract1
        '
        Me.txtDealRecapSrvContract1.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapSrvContract1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapSrvContract1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapSrvContract1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapSrvContract1.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapSrvContract1.Location = New System.Drawing.Point(353, 444)
        Me.txtDealRecapSrvContract1.Name = "txtDealRecapSrvContract1"
        Me.txtDealRecapSrvContract1.ReadOnly = True
        Me.txtDealRecapSrvContract1.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapSrvContract1.TabIndex = 56
        Me.txtDealRecapSrvContract1.TabStop = False
        Me.txtDealRecapSrvContract1.Text = "$0.00"
        Me.txtDealRecapSrvContract1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDealRecapVehIns
        '
        Me.txtDealRecapVehIns.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapVehIns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapVehIns.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapVehIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapVehIns.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapVehIns.Location = New System.Drawing.Point(353, 415)
        Me.txtDealRecapVehIns.Name = "txtDealRecapVehIns"
        Me.txtDealRecapVehIns.ReadOnly = True
        Me.txtDealRecapVehIns.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapVehIns.TabIndex = 55
        Me.txtDealRecapVehIns.TabStop = False
        Me.txtDealRecapVehIns.Text = "$0.00"
        Me.txtDealRecapVehIns.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDealRecapAHDisability
        '
        Me.txtDealRecapAHDisability.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapAHDisability.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapAHDisability.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapAHDisability.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapAHDisability.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapAHDisability.Location = New System.Drawing.Point(353, 386)
        Me.txtDealRecapAHDisability.Name = "txtDealRecapAHDisability"
        Me.txtDealRecapAHDisability.ReadOnly = True
        Me.txtDealRecapAHDisability.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapAHDisability.TabIndex = 54
        Me.txtDealRecapAHDisability.TabStop = False
        Me.txtDealRecapAHDisability.Text = "$0.00"
        Me.txtDealRecapAHDisability.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDealRecapCreditLife
        '
        Me.txtDealRecapCreditLife.BackColor = System.Drawing.Color.Blue
        Me.txtDealRecapCreditLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealRecapCreditLife.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealRecapCreditLife.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealRecapCreditLife.ForeColor = System.Drawing.Color.White
        Me.txtDealRecapCreditLife.Location = New System.Drawing.Point(353, 357)
        Me.txtDealRecapCreditLife.Name = "txtDealRecapCreditLife"
        Me.txtDealRecapCreditLife.ReadOnly = True
        Me.txtDealRecapCreditLife.Size = New System.Drawing.Size(104, 23)
        Me.txtDealRecapCreditLife.TabIndex = 53
        Me.txtDealRecapCreditLife.TabStop = False
        Me.txtDealRecapCreditLife.Text = "$0.00"
        Me.txtDealRecapCreditLife.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAllowAcces
        '
        Me.txtAllowAcces.BackColor = System.Drawing.Color.Blue
        Me.txtAllowAcces.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAllowAcces.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAllowAcces.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllowAcces.ForeColor = System.Drawing.Color.White
        Me.txtAllowAcces.Location = New System.Drawing.Point(243, 214)
        Me.txtAllowAcces.Name = "txtAllowAcces"
        Me.txtAllowAcces.ReadOnly = True
        Me.txtAllowAcces.Size = New System.Drawing.Size(104, 23)
        Me.txtAllowAcces.TabIndex = 52
        Me.txtAllowAcces.TabStop = False
        Me.txtAllowAcces.Text = "$0.00"
        Me.txtAllowAcces.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAllowTradeIn2
        '
        Me.txtAllowTradeIn2.BackColor = System.Drawing.Color.Blue
        Me.txtAllowTradeIn2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAllowTradeIn2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAllowTradeIn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllowTradeIn2.ForeColor = System.Drawing.Color.White
        Me.txtAllowTradeIn2.Location = New System.Drawing.Point(243, 185)
        Me.txtAllowTradeIn2.Name = "txtAllowTradeIn2"
        Me.txtAllowTradeIn2.ReadOnly = True
        Me.txtAllowTradeIn2.Size = New System.Drawing.Size(104, 23)
        Me.txtAllowTradeIn2.TabIndex = 51
        Me.txtAllowTradeIn2.TabStop = False
        Me.txtAllowTradeIn2.Text = "$0.00"
        Me.txtAllowTradeIn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAllowTradeIn1
        '
        Me.txtAllowTradeIn1.BackColor = System.Drawing.Color.Blue
        Me.txtAllowTradeIn1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAllowTradeIn1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAllowTradeIn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllowTradeIn1.ForeColor = System.Drawing.Color.White
        Me.txtAllowTradeIn1.Location = New System.Drawing.Point(243, 156)
        Me.txtAllowTradeIn1.Name = "txtAllowTradeIn1"
        Me.txtAllowTradeIn1.ReadOnly = True
        Me.txtAllowTradeIn1.Size = New System.Drawing.Size(104, 23)
        Me.txtAllowTradeIn1.TabIndex = 50
        Me.txtAllowTradeIn1.TabStop = False
        Me.txtAllowTradeIn1.Text = "$0.00"
        Me.txtAllowTradeIn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtACVFinChrg
        '
        Me.txtACVFinChrg.BackColor = System.Drawing.Color.Blue
        Me.txtACVFinChrg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtACVFinChrg.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtACVFinChrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACVFinChrg.ForeColor = System.Drawing.Color.White
        Me.txtACVFinChrg.Location = New System.Drawing.Point(133, 299)
        Me.txtACVFinChrg.Name = "txtACVFinChrg"
        Me.txtACVFinChrg.ReadOnly = True
        Me.txtACVFinChrg.Size = New System.Drawing.Size(104, 23)
        Me.txtACVFinChrg.TabIndex = 48
        Me.txtACVFinChrg.TabStop = False
        Me.txtACVFinChrg.Text = "$0.00"
        Me.txtACVFinChrg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 355)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(121, 24)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "Credit Life"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtACVGapIns
        '
        Me.txtACVGapIns.BackColor = System.Drawing.Color.Blue
        Me.txtACVGapIns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtACVGapIns.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtACVGapIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACVGapIns.ForeColor = System.Drawing.Color.White
        Me.txtACVGapIns.Location = New System.Drawing.Point(133, 502)
        Me.txtACVGapIns.Name = "txtACVGapIns"
        Me.txtACVGapIns.ReadOnly = True
        Me.txtACVGapIns.Size = New System.Drawing.Size(104, 23)
        Me.txtACVGapIns.TabIndex = 38
        Me.txtACVGapIns.TabStop = False
        Me.txtACVGapIns.Text = "$0.00"
        Me.txtACVGapIns.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 298)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 24)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "Finance Chrg"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtACVSrvContract2
        '
        Me.txtACVSrvContract2.BackColor = System.Drawing.Color.Blue
        Me.txtACVSrvContract2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtACVSrvContract2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtACVSrvContract2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACVSrvContract2.ForeColor = System.Drawing.Color.White
        Me.txtACVSrvContract2.Location = New System.Drawing.Point(133, 473)
        Me.txtACVSrvContract2.Name = "txtACVSrvContract2"
        Me.txtACVSrvContract2.ReadOnly = True
        Me.txtACVSrvContract2.Size = New System.Drawing.Size(104, 23)
        Me.txtACVSrvContract2.TabIndex = 36
        Me.txtACVSrvContract2.TabStop = False
        Me.txtACVSrvContract2.Text = "$0.00"
        Me.txtACVSrvContract2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 500)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 24)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "GAP Insurance"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtACVSrvContract1
        '
        Me.txtACVSrvContract1.BackColor = System.Drawing.Color.Blue
        Me.txtACVSrvContract1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtACVSrvContract1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtACVSrvContract1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACVSrvContract1.ForeColor = System.Drawing.Color.White
        Me.txtACVSrvContract1.Location = New System.Drawing.Point(133, 444)
        Me.txtACVSrvContract1.Name = "txtACVSrvContract1"
        Me.txtACVSrvContract1.ReadOnly = True
        Me.txtACVSrvContract1.Size = New System.Drawing.Size(104, 23)
        Me.txtACVSrvContract1.TabIndex = 34
        Me.txtACVSrvContract1.TabStop = False
        Me.txtACVSrvContract1.Text = "$0.00"
        Me.txtACVSrvContract1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 471)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 24)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Srv Contract 2"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtACVVehIns
        '
        Me.txtACVVehIns.BackColor = System.Drawing.Color.Blue
        Me.txtACVVehIns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtACVVehIns.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtACVVehIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACVVehIns.ForeColor = System.Drawing.Color.White
        Me.txtACVVehIns.Location = New System.Drawing.Point(133, 415)
        Me.txtACVVehIns.Name = "txtACVVehIns"
        Me.txtACVVehIns.ReadOnly = True
        Me.txtACVVehIns.Size = New System.Drawing.Size(104, 23)
        Me.txtACVVehIns.TabIndex = 32
        Me.txtACVVehIns.TabStop = False
        Me.txtACVVehIns.Text = "$0.00"
        Me.txtACVVehIns.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 442)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 24)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Srv Contract 1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 154)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 24)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Trade In(s) 1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtACVAHDisability
        '
        Me.txtACVAHDisability.BackColor = System.Drawing.Color.Blue
        Me.txtACVAHDisability.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtACVAHDisability.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtACVAHDisability.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACVAHDisability.ForeColor = System.Drawing.Color.White
        Me.txtACVAHDisability.Location = New System.Drawing.Point(133, 386)
        Me.txtACVAHDisability.Name = "txtACVAHDisability"
        Me.txtACVAHDisability.ReadOnly = True
        Me.txtACVAHDisability.Size = New System.Drawing.Size(104, 23)
        Me.txtACVAHDisability.TabIndex = 28
        Me.txtACVAHDisability.TabStop = False
        Me.txtACVAHDisability.Text = "$0.00"
        Me.txtACVAHDisability.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 413)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 24)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Vehicle Ins."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtACVCreditLife
        '
        Me.txtACVCreditLife.BackColor = System.Drawing.Color.Blue
        Me.txtACVCreditLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtACVCreditLife.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtACVCreditLife.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACVCreditLife.ForeColor = System.Drawing.Color.White
        Me.txtACVCreditLife.Location = New System.Drawing.Point(133, 357)
        Me.txtACVCreditLife.Name = "txtACVCreditLife"
        Me.txtACVCreditLife.ReadOnly = True
        Me.txtACVCreditLife.Size = New System.Drawing.Size(104, 23)
        Me.txtACVCreditLife.TabIndex = 26
        Me.txtACVCreditLife.TabStop = False
        Me.txtACVCreditLife.Text = "$0.00"
        Me.txtACVCreditLife.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 384)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 24)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "A/H Disability"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtACVPaidOther
        '
        Me.txtACVPaidOther.BackColor = System.Drawing.Color.Blue
        Me.txtACVPaidOther.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtACVPaidOther.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtACVPaidOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACVPaidOther.ForeColor = System.Drawing.Color.White
        Me.txtACVPaidOther.Location = New System.Drawing.Point(133, 241)
        Me.txtACVPaidOther.Name = "txtACVPaidOther"

    End Sub
#End Region
    
End Class
