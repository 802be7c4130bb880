Option Strict Off
Option Explicit On
Imports DealDirectorCustomControls
Imports DealDirectorCustomForms
Imports System.Data.SqlClient

Partial Public Class frmDeals
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeals))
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
        'txtTaxPercent
        '
        Me.txtTaxPercent.Size = New System.Drawing.Size(160, 23)
        Me.txtTaxPercent.TabIndex = 7
        Me.txtTaxPercent.TabStop = False
        Me.txtTaxPercent.Text = "8.250%"
        '
        'cmdTaxRates
        '
        Me.cmdTaxRates.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdTaxRates.FlatAppearance.BorderSize = 0
        Me.cmdTaxRates.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdTaxRates.ForeColor = System.Drawing.Color.Blue
        Me.cmdTaxRates.Location = New System.Drawing.Point(8, 16)
        Me.cmdTaxRates.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdTaxRates.Name = "cmdTaxRates"
        Me.cmdTaxRates.Size = New System.Drawing.Size(128, 48)
        Me.cmdTaxRates.TabIndex = 73
        Me.cmdTaxRates.Text = "Tax Info"
        Me.cmdTaxRates.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(288, 336)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(144, 24)
        Me.Label16.TabIndex = 51
        Me.Label16.Text = "Customer Source"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(288, 304)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(144, 24)
        Me.Label17.TabIndex = 50
        Me.Label17.Text = "Lender"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtToWhom
        '
        Me.txtToWhom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtToWhom.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtToWhom.Location = New System.Drawing.Point(440, 240)
        Me.txtToWhom.Name = "txtToWhom"
        Me.txtToWhom.Size = New System.Drawing.Size(152, 23)
        Me.txtToWhom.TabIndex = 6
        Me.txtToWhom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(288, 240)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(144, 24)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "To Whom"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLienHolder
        '
        Me.txtLienHolder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLienHolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLienHolder.Location = New System.Drawing.Point(440, 208)
        Me.txtLienHolder.Name = "txtLienHolder"
        Me.txtLienHolder.Size = New System.Drawing.Size(152, 23)
        Me.txtLienHolder.TabIndex = 5
        Me.txtLienHolder.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(288, 208)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(144, 24)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "Lien Holder"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCreditDisability
        '
        Me.txtCreditDisability.BackColor = System.Drawing.Color.Blue
        Me.txtCreditDisability.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCreditDisability.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCreditDisability.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditDisability.ForeColor = System.Drawing.Color.White
        Me.txtCreditDisability.Location = New System.Drawing.Point(440, 176)
        Me.txtCreditDisability.Name = "txtCreditDisability"
        Me.txtCreditDisability.ReadOnly = True
        Me.txtCreditDisability.Size = New System.Drawing.Size(152, 23)
        Me.txtCreditDisability.TabIndex = 33
        Me.txtCreditDisability.TabStop = False
        Me.txtCreditDisability.Text = "$0.00"
        Me.txtCreditDisability.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVehicleInsurance
        '
        Me.txtVehicleInsurance.BackColor = System.Drawing.Color.Blue
        Me.txtVehicleInsurance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehicleInsurance.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehicleInsurance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehicleInsurance.ForeColor = System.Drawing.Color.White
        Me.txtVehicleInsurance.Location = New System.Drawing.Point(440, 144)
        Me.txtVehicleInsurance.Name = "txtVehicleInsurance"
        Me.txtVehicleInsurance.Size = New System.Drawing.Size(152, 23)
        Me.txtVehicleInsurance.TabIndex = 31
        Me.txtVehicleInsurance.TabStop = False
        Me.txtVehicleInsurance.Text = "$0.00"
        Me.txtVehicleInsurance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtServiceContract2
        '
        Me.txtServiceContract2.BackColor = System.Drawing.Color.Blue
        Me.txtServiceContract2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtServiceContract2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtServiceContract2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServiceContract2.ForeColor = System.Drawing.Color.White
        Me.txtServiceContract2.Location = New System.Drawing.Point(440, 112)
        Me.txtServiceContract2.Name = "txtServiceContract2"
        Me.txtServiceContract2.ReadOnly = True
        Me.txtServiceContract2.Size = New System.Drawing.Size(152, 23)
        Me.txtServiceContract2.TabIndex = 29
        Me.txtServiceContract2.TabStop = False
        Me.txtServiceContract2.Text = "$0.00"
        Me.txtServiceContract2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtServiceContract1
        '
        Me.txtServiceContract1.BackColor = System.Drawing.Color.Blue
        Me.txtServiceContract1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtServiceContract1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtServiceContract1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServiceContract1.ForeColor = System.Drawing.Color.White
        Me.txtServiceContract1.Location = New System.Drawing.Point(440, 80)
        Me.txtServiceContract1.Name = "txtServiceContract1"
        Me.txtServiceContract1.ReadOnly = True
        Me.txtServiceContract1.Size = New System.Drawing.Size(152, 23)
        Me.txtServiceContract1.TabIndex = 27
        Me.txtServiceContract1.TabStop = False
        Me.txtServiceContract1.Text = "$0.00"
        Me.txtServiceContract1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellerFees
        '
        Me.txtSellerFees.BackColor = System.Drawing.Color.Blue
        Me.txtSellerFees.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSellerFees.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSellerFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSellerFees.ForeColor = System.Drawing.Color.White
        Me.txtSellerFees.Location = New System.Drawing.Point(440, 48)
        Me.txtSellerFees.Name = "txtSellerFees"
        Me.txtSellerFees.Size = New System.Drawing.Size(152, 23)
        Me.txtSellerFees.TabIndex = 25
        Me.txtSellerFees.TabStop = False
        Me.txtSellerFees.Text = "$0.00"
        Me.txtSellerFees.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOffialFees
        '
        Me.txtOffialFees.BackColor = System.Drawing.Color.Blue
        Me.txtOffialFees.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOffialFees.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtOffialFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOffialFees.ForeColor = System.Drawing.Color.White
        Me.txtOffialFees.Location = New System.Drawing.Point(440, 16)
        Me.txtOffialFees.Name = "txtOffialFees"
        Me.txtOffialFees.Size = New System.Drawing.Size(152, 23)
        Me.txtOffialFees.TabIndex = 23
        Me.txtOffialFees.TabStop = False
        Me.txtOffialFees.Text = "$0.00"
        Me.txtOffialFees.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGAPInsAmount
        '
        Me.txtGAPInsAmount.BackColor = System.Drawing.Color.Blue
        Me.txtGAPInsAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGAPInsAmount.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtGAPInsAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGAPInsAmount.ForeColor = System.Drawing.Color.White
        Me.txtGAPInsAmount.Location = New System.Drawing.Point(144, 336)
        Me.txtGAPInsAmount.Name = "txtGAPInsAmount"
        Me.txtGAPInsAmount.ReadOnly = True
        Me.txtGAPInsAmount.Size = New System.Drawing.Size(136, 23)
        Me.txtGAPInsAmount.TabIndex = 21
        Me.txtGAPInsAmount.TabStop = False
        Me.txtGAPInsAmount.Text = "$0.00"
        Me.txtGAPInsAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(16, 304)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 24)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Paid Other"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNetTrade
        '
        Me.txtNetTrade.BackColor = System.Drawing.Color.Blue
        Me.txtNetTrade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNetTrade.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtNetTrade.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNetTrade.ForeColor = System.Drawing.Color.White
        Me.txtNetTrade.Location = New System.Drawing.Point(144, 272)
        Me.txtNetTrade.Name = "txtNetTrade"
        Me.txtNetTrade.ReadOnly = True
        Me.txtNetTrade.Size = New System.Drawing.Size(136, 23)
        Me.txtNetTrade.TabIndex = 17
        Me.txtNetTrade.TabStop = False
        Me.txtNetTrade.Text = "$0.00"
        Me.txtNetTrade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(16, 272)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 24)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "Net Trade"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayOff
        '
        Me.txtPayOff.BackColor = System.Drawing.Color.Blue
        Me.txtPayOff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPayOff.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtPayOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPayOff.ForeColor = System.Drawing.Color.White
        Me.txtPayOff.Location = New System.Drawing.Point(144, 240)
        Me.txtPayOff.Name = "txtPayOff"
        Me.txtPayOff.ReadOnly = True
        Me.txtPayOff.Size = New System.Drawing.Size(136, 23)
        Me.txtPayOff.TabIndex = 15
        Me.txtPayOff.TabStop = False
        Me.txtPayOff.Text = "$0.00"
        Me.txtPayOff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 240)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 24)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Pay Off"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTradeIns
        '
        Me.txtTradeIns.BackColor = System.Drawing.Color.Blue
        Me.txtTradeIns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTradeIns.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTradeIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTradeIns.ForeColor = System.Drawing.Color.White
        Me.txtTradeIns.Location = New System.Drawing.Point(144, 208)
        Me.txtTradeIns.Name = "txtTradeIns"
        Me.txtTradeIns.ReadOnly = True
        Me.txtTradeIns.Size = New System.Drawing.Size(136, 23)
        Me.txtTradeIns.TabIndex = 13
        Me.txtTradeIns.TabStop = False
        Me.txtTradeIns.Text = "$0.00"
        Me.txtTradeIns.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDeferredDown
        '
        Me.txtDeferredDown.BackColor = System.Drawing.Color.Blue
        Me.txtDeferredDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDeferredDown.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDeferredDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeferredDown.ForeColor = System.Drawing.Color.White
        Me.txtDeferredDown.Location = New System.Drawing.Point(144, 176)
        Me.txtDeferredDown.Name = "txtDeferredDown"
        Me.txtDeferredDown.ReadOnly = True
        Me.txtDeferredDown.Size = New System.Drawing.Size(136, 23)
        Me.txtDeferredDown.TabIndex = 11
        Me.txtDeferredDown.TabStop = False
        Me.txtDeferredDown.Text = "$0.00"
        Me.txtDeferredDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAccessories
        '
        Me.txtAccessories.BackColor = System.Drawing.Color.Blue
        Me.txtAccessories.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccessories.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAccessories.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccessories.ForeColor = System.Drawing.Color.White
        Me.txtAccessories.Location = New System.Drawing.Point(144, 144)
        Me.txtAccessories.Name = "txtAccessories"
        Me.txtAccessories.ReadOnly = True
        Me.txtAccessories.Size = New System.Drawing.Size(136, 23)
        Me.txtAccessories.TabIndex = 9
        Me.txtAccessories.TabStop = False
        Me.txtAccessories.Text = "$0.00"
        Me.txtAccessories.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 24)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Miscellaneous"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 24)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "MFR's Rebate"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Asking Price"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdCashDown
        '
        Me.cmdCashDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCashDown.FlatAppearance.BorderSize = 0
        Me.cmdCashDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCashDown.ForeColor = System.Drawing.Color.Blue
        Me.cmdCashDown.Location = New System.Drawing.Point(8, 48)
        Me.cmdCashDown.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCashDown.Name = "cmdCashDown"
        Me.cmdCashDown.Size = New System.Drawing.Size(128, 24)
        Me.cmdCashDown.TabIndex = 73
        Me.cmdCashDown.Text = "Cash Down"
        Me.cmdCashDown.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdGapInsurance
        '
        Me.cmdGapInsurance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdGapInsurance.FlatAppearance.BorderSize = 0
        Me.cmdGapInsurance.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdGapInsurance.ForeColor = System.Drawing.Color.Blue
        Me.cmdGapInsurance.Location = New System.Drawing.Point(8, 336)
        Me.cmdGapInsurance.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdGapInsurance.Name = "cmdGapInsurance"
        Me.cmdGapInsurance.Size = New System.Drawing.Size(128, 24)
        Me.cmdGapInsurance.TabIndex = 73
        Me.cmdGapInsurance.Text = "Gap Insurance"
        Me.cmdGapInsurance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdTransIns
        '
        Me.cmdTransIns.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdTransIns.FlatAppearance.BorderSize = 0
        Me.cmdTransIns.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdTransIns.ForeColor = System.Drawing.Color.Blue
        Me.cmdTransIns.Location = New System.Drawing.Point(8, 208)
        Me.cmdTransIns.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdTransIns.Name = "cmdTransIns"
        Me.cmdTransIns.Size = New System.Drawing.Size(128, 24)
        Me.cmdTransIns.TabIndex = 73
        Me.cmdTransIns.Text = "Trade Ins"
        Me.cmdTransIns.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdDeferredDown
        '
        Me.cmdDeferredDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDeferredDown.FlatAppearance.BorderSize = 0
        Me.cmdDeferredDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDeferredDown.ForeColor = System.Drawing.Color.Blue
        Me.cmdDeferredDown.Location = New System.Drawing.Point(8, 176)
        Me.cmdDeferredDown.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdDeferredDown.Name = "cmdDeferredDown"
        Me.cmdDeferredDown.Size = New System.Drawing.Size(128, 24)
        Me.cmdDeferredDown.TabIndex = 73
        Me.cmdDeferredDown.Text = "Deferred Down"
        Me.cmdDeferredDown.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdAccessories
        '
        Me.cmdAccessories.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdAccessories.FlatAppearance.BorderSize = 0
        Me.cmdAccessories.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAccessories.ForeColor = System.Drawing.Color.Blue
        Me.cmdAccessories.Location = New System.Drawing.Point(8, 144)
        Me.cmdAccessories.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdAccessories.Name = "cmdAccessories"
        Me.cmdAccessories.Size = New System.Drawing.Size(128, 24)
        Me.cmdAccessories.TabIndex = 73
        Me.cmdAccessories.Text = "Accessories"
        Me.cmdAccessories.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdCeditDisability
        '
        Me.cmdCeditDisability.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCeditDisability.FlatAppearance.BorderSize = 0
        Me.cmdCeditDisability.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCeditDisability.ForeColor = System.Drawing.Color.Blue
        Me.cmdCeditDisability.Location = New System.Drawing.Point(283, 176)
        Me.cmdCeditDisability.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCeditDisability.Name = "cmdCeditDisability"
        Me.cmdCeditDisability.Size = New System.Drawing.Size(149, 24)
        Me.cmdCeditDisability.TabIndex = 73
        Me.cmdCeditDisability.Text = "Cedit / Disability"
        Me.cmdCeditDisability.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdVehicleInsurance
        '
        Me.cmdVehicleInsurance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdVehicleInsurance.FlatAppearance.BorderSize = 0
        Me.cmdVehicleInsurance.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdVehicleInsurance.ForeColor = System.Drawing.Color.Blue
        Me.cmdVehicleInsurance.Location = New System.Drawing.Point(283, 144)
        Me.cmdVehicleInsurance.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdVehicleInsurance.Name = "cmdVehicleInsurance"
        Me.cmdVehicleInsurance.Size = New System.Drawing.Size(149, 24)
        Me.cmdVehicleInsurance.TabIndex = 73
        Me.cmdVehicleInsurance.Text = "Vehicle Insurance"
        Me.cmdVehicleInsurance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdServiceContract2
        '
        Me.cmdServiceContract2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdServiceContract2.FlatAppearance.BorderSize = 0
        Me.cmdServiceContract2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdServiceContract2.ForeColor = System.Drawing.Color.Blue
        Me.cmdServiceContract2.Location = New System.Drawing.Point(283, 112)
        Me.cmdServiceContract2.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdServiceContract2.Name = "cmdServiceContract2"
        Me.cmdServiceContract2.Size = New System.Drawing.Size(149, 24)
        Me.cmdServiceContract2.TabIndex = 73
        Me.cmdServiceContract2.Text = "Service Contract 2"
        Me.cmdServiceContract2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdServiceContract1
        '
        Me.cmdServiceContract1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdServiceContract1.FlatAppearance.BorderSize = 0
        Me.cmdServiceContract1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdServiceContract1.ForeColor = System.Drawing.Color.Blue
        Me.cmdServiceContract1.Location = New System.Drawing.Point(283, 80)
        Me.cmdServiceContract1.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdServiceContract1.Name = "cmdServiceContract1"
        Me.cmdServiceContract1.Size = New System.Drawing.Size(149, 24)
        Me.cmdServiceContract1.TabIndex = 73
        Me.cmdServiceContract1.Text = "Service Contract 1"
        Me.cmdServiceContract1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdSellerFees
        '
        Me.cmdSellerFees.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSellerFees.FlatAppearance.BorderSize = 0
        Me.cmdSellerFees.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSellerFees.ForeColor = System.Drawing.Color.Blue
        Me.cmdSellerFees.Location = New System.Drawing.Point(283, 48)
        Me.cmdSellerFees.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdSellerFees.Name = "cmdSellerFees"
        Me.cmdSellerFees.Size = New System.Drawing.Size(149, 24)
        Me.cmdSellerFees.TabIndex = 73
        Me.cmdSellerFees.Text = "Seller Fees"
        Me.cmdSellerFees.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Controls.Add(Me.dtSalesDate)
        Me.Panel7.Controls.Add(Me.GroupBox3)
        Me.Panel7.Controls.Add(Me.Label35)
        Me.Panel7.Controls.Add(Me.txtRefference)
        Me.Panel7.Controls.Add(Me.Label36)
        Me.Panel7.Controls.Add(Me.lblDealStatus)
        Me.Panel7.Controls.Add(Me.cmdDealRecap)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(632, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(264, 437)
        Me.Panel7.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 24)
        Me.Label5.TabIndex = 74
        Me.Label5.Text = "Status"
        '
        'dtSalesDate
        '
        Me.dtSalesDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtSalesDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtSalesDate.Location = New System.Drawing.Point(104, 69)
        Me.dtSalesDate.Name = "dtSalesDate"
        Me.dtSalesDate.Size = New System.Drawing.Size(152, 23)
        Me.dtSalesDate.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.dtFirstDue)
        Me.GroupBox3.Controls.Add(Me.ucLoanTerm)
        Me.GroupBox3.Controls.Add(Me.ucLoanFrequincy)
        Me.GroupBox3.Controls.Add(Me.txtFinanceAmt)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.txtPaymentFinalAmt)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.txtPaymentAmt)
        Me.GroupBox3.Controls.Add(Me.txtDealAddOn)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.txtDealAPR)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.cmdRollBackPayment)
        Me.GroupBox3.Controls.Add(Me.cmdPayment)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 94)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(248, 287)
        Me.GroupBox3.TabIndex = 45
        Me.GroupBox3.TabStop = False
        '
        'dtFirstDue
        '
        Me.dtFirstDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFirstDue.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFirstDue.Location = New System.Drawing.Point(120, 56)
        Me.dtFirstDue.Name = "dtFirstDue"
        Me.dtFirstDue.Size = New System.Drawing.Size(120, 23)
        Me.dtFirstDue.TabIndex = 1
        '
        'ucLoanTerm
        '
        Me.ucLoanTerm.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance1.BackColor = System.Drawing.Color.White
        Me.ucLoanTerm.DisplayLayout.Appearance = Appearance1
        Me.ucLoanTerm.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ucLoanTerm.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ucLoanTerm.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.ucLoanTerm.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Me.ucLoanTerm.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ucLoanTerm.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ucLoanTerm.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.ucLoanTerm.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ucLoanTerm.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ucLoanTerm.DisplayLayout.Override.SelectedRowAppearance = Appearance5
        Me.ucLoanTerm.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ucLoanTerm.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ucLoanTerm.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ucLoanTerm.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ucLoanTerm.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ucLoanTerm.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ucLoanTerm.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ucLoanTerm.DisplayMember = ""
        Me.ucLoanTerm.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.ucLoanTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ucLoanTerm.Location = New System.Drawing.Point(120, 88)
        Me.ucLoanTerm.Name = "ucLoanTerm"
        Me.ucLoanTerm.Size = New System.Drawing.Size(120, 24)
        Me.ucLoanTerm.TabIndex = 2
        Me.ucLoanTerm.Text = "48"
        Me.ucLoanTerm.ValueMember = ""
        '
        'ucLoanFrequincy
        '
        Me.ucLoanFrequincy.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance6.BackColor = System.Drawing.Color.White
        Me.ucLoanFrequincy.DisplayLayout.Appearance = Appearance6
        Me.ucLoanFrequincy.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ucLoanFrequincy.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ucLoanFrequincy.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Me.ucLoanFrequincy.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Me.ucLoanFrequincy.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ucLoanFrequincy.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColor = System.Drawing.Color.White
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ucLoanFrequincy.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.ucLoanFrequincy.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ucLoanFrequincy.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ucLoanFrequincy.DisplayLayout.Override.SelectedRowAppearance = Appearance10
        Me.ucLoanFrequincy.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ucLoanFrequincy.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ucLoanFrequincy.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ucLoanFrequincy.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ucLoanFrequincy.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ucLoanFrequincy.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ucLoanFrequincy.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ucLoanFrequincy.DisplayMember = ""
        Me.ucLoanFrequincy.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.ucLoanFrequincy.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ucLoanFrequincy.Location = New System.Drawing.Point(120, 22)
        Me.ucLoanFrequincy.Name = "ucLoanFrequincy"
        Me.ucLoanFrequincy.Size = New System.Drawing.Size(120, 24)
        Me.ucLoanFrequincy.TabIndex = 0
        Me.ucLoanFrequincy.Text = "Monthly"
        Me.ucLoanFrequincy.ValueMember = ""
        '
        'txtFinanceAmt
        '
        Me.txtFinanceAmt.BackColor = System.Drawing.Color.Blue
        Me.txtFinanceAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFinanceAmt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtFinanceAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFinanceAmt.ForeColor = System.Drawing.Color.White
        Me.txtFinanceAmt.Location = New System.Drawing.Point(120, 248)
        Me.txtFinanceAmt.Name = "txtFinanceAmt"
        Me.txtFinanceAmt.ReadOnly = True
        Me.txtFinanceAmt.Size = New System.Drawing.Size(120, 23)
        Me.txtFinanceAmt.TabIndex = 59
        Me.txtFinanceAmt.TabStop = False
        Me.txtFinanceAmt.Text = "$0.00"
        Me.txtFinanceAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(16, 248)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(96, 24)
        Me.Label27.TabIndex = 58
        Me.Label27.Text = "Amt Finance"
        '
        'txtPaymentFinalAmt
        '
        Me.txtPaymentFinalAmt.BackColor = System.Drawing.Color.Blue
        Me.txtPaymentFinalAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPaymentFinalAmt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtPaymentFinalAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaymentFinalAmt.ForeColor = System.Drawing.Color.White
        Me.txtPaymentFinalAmt.Location = New System.Drawing.Point(120, 216)
        Me.txtPaymentFinalAmt.Name = "txtPaymentFinalAmt"
        Me.txtPaymentFinalAmt.ReadOnly = True
        Me.txtPaymentFinalAmt.Size = New System.Drawing.Size(120, 23)
        Me.txtPaymentFinalAmt.TabIndex = 57
        Me.txtPaymentFinalAmt.TabStop = False
        Me.txtPaymentFinalAmt.Text = "$0.00"
        Me.txtPaymentFinalAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(16, 216)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 24)
        Me.Label28.TabIndex = 56
        Me.Label28.Text = "Final Pmt"
        '
        'txtPaymentAmt
        '
        Me.txtPaymentAmt.BackColor = System.Drawing.Color.Blue
        Me.txtPaymentAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPaymentAmt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtPaymentAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaymentAmt.ForeColor = System.Drawing.Color.White
        Me.txtPaymentAmt.Location = New System.Drawing.Point(120, 184)
        Me.txtPaymentAmt.Name = "txtPaymentAmt"
        Me.txtPaymentAmt.ReadOnly = True
        Me.txtPaymentAmt.Size = New System.Drawing.Size(88, 23)
        Me.txtPaymentAmt.TabIndex = 55
        Me.txtPaymentAmt.TabStop = False
        Me.txtPaymentAmt.Text = "$0.00"
        Me.txtPaymentAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDealAddOn
        '
        Me.txtDealAddOn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealAddOn.Enabled = False
        Me.txtDealAddOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealAddOn.Location = New System.Drawing.Point(120, 152)
        Me.txtDealAddOn.Name = "txtDealAddOn"
        Me.txtDealAddOn.ReadOnly = True
        Me.txtDealAddOn.Size = New System.Drawing.Size(120, 23)
        Me.txtDealAddOn.TabIndex = 4
        Me.txtDealAddOn.Text = "10.00%"
        Me.txtDealAddOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(16, 152)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(96, 24)
        Me.Label30.TabIndex = 52
        Me.Label30.Text = "ADD On %"
        '
        'txtDealAPR
        '
        Me.txtDealAPR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealAPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealAPR.Location = New System.Drawing.Point(120, 120)
        Me.txtDealAPR.Name = "txtDealAPR"
        Me.txtDealAPR.Size = New System.Drawing.Size(120, 23)
        Me.txtDealAPR.TabIndex = 3
        Me.txtDealAPR.Text = "8.99%"
        Me.txtDealAPR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(16, 120)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(96, 24)
        Me.Label31.TabIndex = 50
        Me.Label31.Text = "APR %"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(16, 88)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(96, 24)
        Me.Label32.TabIndex = 48
        Me.Label32.Text = "Loan Term"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(16, 56)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(96, 24)
        Me.Label33.TabIndex = 46
        Me.Label33.Text = "1st Due Date"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(16, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 24)
        Me.Label34.TabIndex = 44
        Me.Label34.Text = "Frequincy"
        '
        'cmdRollBackPayment
        '
        Me.cmdRollBackPayment.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdRollBackPayment.FlatAppearance.BorderSize = 0
        Me.cmdRollBackPayment.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdRollBackPayment.ForeColor = System.Drawing.Color.Blue
        Me.cmdRollBackPayment.Location = New System.Drawing.Point(208, 184)
        Me.cmdRollBackPayment.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdRollBackPayment.Name = "cmdRollBackPayment"
        Me.cmdRollBackPayment.Size = New System.Drawing.Size(32, 23)
        Me.cmdRollBackPayment.TabIndex = 73
        Me.cmdRollBackPayment.Text = "C"
        Me.cmdRollBackPayment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdPayment
        '
        Me.cmdPayment.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPayment.FlatAppearance.BorderSize = 0
        Me.cmdPayment.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPayment.ForeColor = System.Drawing.Color.Blue
        Me.cmdPayment.Location = New System.Drawing.Point(11, 184)
        Me.cmdPayment.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdPayment.Name = "cmdPayment"
        Me.cmdPayment.Size = New System.Drawing.Size(101, 24)
        Me.cmdPayment.TabIndex = 5
        Me.cmdPayment.Text = "Payment"
        Me.cmdPayment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(8, 72)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(88, 24)
        Me.Label35.TabIndex = 26
        Me.Label35.Text = "Sale Date"
        '
        'txtRefference
        '
        Me.txtRefference.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRefference.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRefference.Location = New System.Drawing.Point(104, 40)
        Me.txtRefference.Name = "txtRefference"
        Me.txtRefference.Size = New System.Drawing.Size(152, 23)
        Me.txtRefference.TabIndex = 0
        Me.txtRefference.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(8, 40)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(88, 24)
        Me.Label36.TabIndex = 24
        Me.Label36.Text = "Reference"
        '
        'lblDealStatus
        '
        Me.lblDealStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDealStatus.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblDealStatus.Location = New System.Drawing.Point(104, 8)
        Me.lblDealStatus.Name = "lblDealStatus"
        Me.lblDealStatus.Size = New System.Drawing.Size(152, 24)
        Me.lblDealStatus.TabIndex = 22
        Me.lblDealStatus.Text = "Pending"
        Me.lblDealStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdDealRecap
        '
        Me.cmdDealRecap.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDealRecap.FlatAppearance.BorderSize = 0
        Me.cmdDealRecap.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDealRecap.ForeColor = System.Drawing.Color.Blue
        Me.cmdDealRecap.Image = CType(resources.GetObject("cmdDealRecap.Image"), System.Drawing.Image)
        Me.cmdDealRecap.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDealRecap.Location = New System.Drawing.Point(8, 384)
        Me.cmdDealRecap.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdDealRecap.Name = "cmdDealRecap"
        Me.cmdDealRecap.Size = New System.Drawing.Size(248, 48)
        Me.cmdDealRecap.TabIndex = 73
        Me.cmdDealRecap.Text = "Deal Recap"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.Controls.Add(Me.GroupBox1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(896, 80)
        Me.Panel4.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtVehicleInformation)
        Me.GroupBox1.Controls.Add(Me.txtStockNumber)
        Me.GroupBox1.Controls.Add(Me.txtDealType)
        Me.GroupBox1.Controls.Add(Me.cmdSelectVehicle)
        Me.GroupBox1.Controls.Add(Me.cmdDealType)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(896, 80)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'txtVehicleInformation
        '
        Me.txtVehicleInformation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVehicleInformation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtVehicleInformation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehicleInformation.Location = New System.Drawing.Point(340, 16)
        Me.txtVehicleInformation.Multiline = True
        Me.txtVehicleInformation.Name = "txtVehicleInformation"
        Me.txtVehicleInformation.Size = New System.Drawing.Size(544, 56)
        Me.txtVehicleInformation.TabIndex = 6
        Me.txtVehicleInformation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStockNumber
        '
        Me.txtStockNumber.BackColor = System.Drawing.Color.Blue
        Me.txtStockNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStockNumber.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtStockNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStockNumber.ForeColor = System.Drawing.Color.White
        Me.txtStockNumber.Location = New System.Drawing.Point(144, 48)
    End Sub
End Class
