#Region " Public Class frmDeals "

Partial Public Class frmDeals
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeals))
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Label191.Size = New System.Drawing.Size(152, 24)
        Label191.TabIndex = 42
        Label191.Text = "Paid Other"
        Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblTotalCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblTotalCost.ForeColor = System.Drawing.Color.White
        lblTotalCost.Location = New System.Drawing.Point(752, 160)
        lblTotalCost.Name = "lblTotalCost"
        lblTotalCost.Size = New System.Drawing.Size(104, 24)
        lblTotalCost.TabIndex = 41
        lblTotalCost.Text = "$0.00"
        lblTotalCost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label181.ForeColor = System.Drawing.Color.White
        Label181.Location = New System.Drawing.Point(592, 160)
        Label181.Name = "Label181"
        Label181.Size = New System.Drawing.Size(160, 24)
        Label181.TabIndex = 40
        Label181.Text = "Total"
        Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblMFRRebates.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblMFRRebates.ForeColor = System.Drawing.Color.White
        lblMFRRebates.Location = New System.Drawing.Point(456, 152)
        lblMFRRebates.Name = "lblMFRRebates"
        lblMFRRebates.Size = New System.Drawing.Size(104, 24)
        lblMFRRebates.TabIndex = 39
        lblMFRRebates.Text = "$0.00"
        lblMFRRebates.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label183.ForeColor = System.Drawing.Color.White
        Label183.Location = New System.Drawing.Point(296, 152)
        Label183.Name = "Label183"
        Label183.Size = New System.Drawing.Size(160, 24)
        Label183.TabIndex = 38
        Label183.Text = "MFR's Rebate"
        Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblServiceContracts.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblServiceContracts.ForeColor = System.Drawing.Color.White
        lblServiceContracts.Location = New System.Drawing.Point(160, 152)
        lblServiceContracts.Name = "lblServiceContracts"
        lblServiceContracts.Size = New System.Drawing.Size(104, 24)
        lblServiceContracts.TabIndex = 37
        lblServiceContracts.Text = "$0.00"
        lblServiceContracts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label185.ForeColor = System.Drawing.Color.White
        Label185.Location = New System.Drawing.Point(8, 152)
        Label185.Name = "Label185"
        Label185.Size = New System.Drawing.Size(152, 24)
        Label185.TabIndex = 36
        Label185.Text = "Service Contract (s)"
        Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblMisc.ForeColor = System.Drawing.Color.White
        lblMisc.Location = New System.Drawing.Point(752, 128)
        lblMisc.Name = "lblMisc"
        lblMisc.Size = New System.Drawing.Size(104, 24)
        lblMisc.TabIndex = 35
        lblMisc.Text = "$0.00"
        lblMisc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label175.ForeColor = System.Drawing.Color.White
        Label175.Location = New System.Drawing.Point(592, 128)
        Label175.Name = "Label175"
        Label175.Size = New System.Drawing.Size(160, 24)
        Label175.TabIndex = 34
        Label175.Text = "Misc."
        Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblTotDeffered.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblTotDeffered.ForeColor = System.Drawing.Color.White
        lblTotDeffered.Location = New System.Drawing.Point(456, 128)
        lblTotDeffered.Name = "lblTotDeffered"
        lblTotDeffered.Size = New System.Drawing.Size(104, 24)
        lblTotDeffered.TabIndex = 33
        lblTotDeffered.Text = "$0.00"
        lblTotDeffered.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label177.ForeColor = System.Drawing.Color.White
        Label177.Location = New System.Drawing.Point(296, 128)
        Label177.Name = "Label177"
        Label177.Size = New System.Drawing.Size(160, 24)
        Label177.TabIndex = 32
        Label177.Text = "Total Deferred"
        Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblLuxuryTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblLuxuryTax.ForeColor = System.Drawing.Color.White
        lblLuxuryTax.Location = New System.Drawing.Point(160, 128)
        lblLuxuryTax.Name = "lblLuxuryTax"
        lblLuxuryTax.Size = New System.Drawing.Size(104, 24)
        lblLuxuryTax.TabIndex = 31
        lblLuxuryTax.Text = "$0.00"
        lblLuxuryTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label179.ForeColor = System.Drawing.Color.White
        Label179.Location = New System.Drawing.Point(8, 128)
        Label179.Name = "Label179"
        Label179.Size = New System.Drawing.Size(152, 24)
        Label179.TabIndex = 30
        Label179.Text = "Luxury Tax"
        Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblSmogCert.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblSmogCert.ForeColor = System.Drawing.Color.White
        lblSmogCert.Location = New System.Drawing.Point(752, 104)
        lblSmogCert.Name = "lblSmogCert"
        lblSmogCert.Size = New System.Drawing.Size(104, 24)
        lblSmogCert.TabIndex = 29
        lblSmogCert.Text = "$0.00"
        lblSmogCert.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label169.ForeColor = System.Drawing.Color.White
        Label169.Location = New System.Drawing.Point(592, 104)
        Label169.Name = "Label169"
        Label169.Size = New System.Drawing.Size(160, 24)
        Label169.TabIndex = 28
        Label169.Text = "Smog Cert."
        Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label170.ForeColor = System.Drawing.Color.White
        Label170.Location = New System.Drawing.Point(456, 104)
        Label170.Name = "Label170"
        Label170.Size = New System.Drawing.Size(104, 24)
        Label170.TabIndex = 27
        Label170.Text = "$0.00"
        Label170.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label170.Visible = False

        Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label171.ForeColor = System.Drawing.Color.White
        Label171.Location = New System.Drawing.Point(296, 104)
        Label171.Name = "Label171"
        Label171.Size = New System.Drawing.Size(160, 24)
        Label171.TabIndex = 26
        Label171.Text = "Something"
        Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label171.Visible = False

        lblSalesTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblSalesTax.ForeColor = System.Drawing.Color.White
        lblSalesTax.Location = New System.Drawing.Point(160, 104)
        lblSalesTax.Name = "lblSalesTax"
        lblSalesTax.Size = New System.Drawing.Size(104, 24)
        lblSalesTax.TabIndex = 25
        lblSalesTax.Text = "$0.00"
        lblSalesTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label173.ForeColor = System.Drawing.Color.White
        Label173.Location = New System.Drawing.Point(8, 104)
        Label173.Name = "Label173"
        Label173.Size = New System.Drawing.Size(152, 24)
        Label173.TabIndex = 24
        Label173.Text = "Sales Tax"
        Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblGapInsurance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblGapInsurance.ForeColor = System.Drawing.Color.White
        lblGapInsurance.Location = New System.Drawing.Point(752, 80)
        lblGapInsurance.Name = "lblGapInsurance"
        lblGapInsurance.Size = New System.Drawing.Size(104, 24)
        lblGapInsurance.TabIndex = 23
        lblGapInsurance.Text = "$0.00"
        lblGapInsurance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label163.ForeColor = System.Drawing.Color.White
        Label163.Location = New System.Drawing.Point(592, 80)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(160, 24)
        Label163.TabIndex = 22
        Label163.Text = "GAP Insurance"
        Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        lblNetTrades.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblNetTrades.ForeColor = System.Drawing.Color.White
        lblNetTrades.Location = New System.Drawing.Point(456, 80)
        lblNetTrades.Name = "lblNetTrades"
        lblNetTrades.Size = New System.Drawing.Size(104, 24)
        lblNetTrades.TabIndex = 21
        lblNetTrades.Text = "$0.00"
        lblNetTrades.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label165.ForeColor = System.Drawing.Color.White
        Label165.Location = New System.Drawing.Point(296, 80)
        Label165.Name = "Label165"
        Label165.Size = New System.Drawing.Size(160, 24)
        Label165.TabIndex = 20
        Label165.Text = "Net Trade (s)"
        Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblDealerSmog.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDealerSmog.ForeColor = System.Drawing.Color.White
        lblDealerSmog.Location = New System.Drawing.Point(160, 80)
        lblDealerSmog.Name = "lblDealerSmog"
        lblDealerSmog.Size = New System.Drawing.Size(104, 24)
        lblDealerSmog.TabIndex = 19
        lblDealerSmog.Text = "$0.00"
        lblDealerSmog.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label167.ForeColor = System.Drawing.Color.White
        Label167.Location = New System.Drawing.Point(8, 80)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(152, 24)
        Label167.TabIndex = 18
        Label167.Text = "Dealer Smog"
        Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblInsurance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblInsurance.ForeColor = System.Drawing.Color.White
        lblInsurance.Location = New System.Drawing.Point(752, 56)
        lblInsurance.Name = "lblInsurance"
        lblInsurance.Size = New System.Drawing.Size(104, 24)
        lblInsurance.TabIndex = 17
        lblInsurance.Text = "$0.00"
        lblInsurance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label157.ForeColor = System.Drawing.Color.White
        Label157.Location = New System.Drawing.Point(592, 56)
        Label157.Name = "Label157"
        Label157.Size = New System.Drawing.Size(160, 24)
        Label157.TabIndex = 16
        Label157.Text = "Insurance"
        Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label158.ForeColor = System.Drawing.Color.White
        Label158.Location = New System.Drawing.Point(456, 56)
        Label158.Name = "Label158"
        Label158.Size = New System.Drawing.Size(104, 24)
        Label158.TabIndex = 15
        Label158.Text = "$0.00"
        Label158.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label158.Visible = False

        Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label159.ForeColor = System.Drawing.Color.White
        Label159.Location = New System.Drawing.Point(296, 56)
        Label159.Name = "Label159"
        Label159.Size = New System.Drawing.Size(160, 24)
        Label159.TabIndex = 14
        Label159.Text = "Something"
        Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label159.Visible = False

        lblDocFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDocFees.ForeColor = System.Drawing.Color.White
        lblDocFees.Location = New System.Drawing.Point(160, 56)
        lblDocFees.Name = "lblDocFees"
        lblDocFees.Size = New System.Drawing.Size(104, 24)
        lblDocFees.TabIndex = 13
        lblDocFees.Text = "$0.00"
        lblDocFees.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label161.ForeColor = System.Drawing.Color.White
        Label161.Location = New System.Drawing.Point(8, 56)
        Label161.Name = "Label161"
        Label161.Size = New System.Drawing.Size(152, 24)
        Label161.TabIndex = 12
        Label161.Text = "Doc Fees"
        Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblOffiialFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblOffiialFees.ForeColor = System.Drawing.Color.White
        lblOffiialFees.Location = New System.Drawing.Point(752, 32)
        lblOffiialFees.Name = "lblOffiialFees"
        lblOffiialFees.Size = New System.Drawing.Size(104, 24)
        lblOffiialFees.TabIndex = 11
        lblOffiialFees.Text = "$0.00"
        lblOffiialFees.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label151.ForeColor = System.Drawing.Color.White
        Label151.Location = New System.Drawing.Point(592, 32)
        Label151.Name = "Label151"
        Label151.Size = New System.Drawing.Size(160, 24)
        Label151.TabIndex = 10
        Label151.Text = "Official Fees"
        Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblPayOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblPayOff.ForeColor = System.Drawing.Color.White
        lblPayOff.Location = New System.Drawing.Point(456, 32)
        lblPayOff.Name = "lblPayOff"
        lblPayOff.Size = New System.Drawing.Size(104, 24)
        lblPayOff.TabIndex = 9
        lblPayOff.Text = "$0.00"
        lblPayOff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label153.ForeColor = System.Drawing.Color.White
        Label153.Location = New System.Drawing.Point(296, 32)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(160, 24)
        Label153.TabIndex = 8
        Label153.Text = "Pay Off"
        Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblVehicleAccossories.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblVehicleAccossories.ForeColor = System.Drawing.Color.White
        lblVehicleAccossories.Location = New System.Drawing.Point(160, 32)
        lblVehicleAccossories.Name = "lblVehicleAccossories"
        lblVehicleAccossories.Size = New System.Drawing.Size(104, 24)
        lblVehicleAccossories.TabIndex = 7
        lblVehicleAccossories.Text = "$0.00"
        lblVehicleAccossories.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label155.ForeColor = System.Drawing.Color.White
        Label155.Location = New System.Drawing.Point(8, 32)
        Label155.Name = "Label155"
        Label155.Size = New System.Drawing.Size(152, 24)
        Label155.TabIndex = 6
        Label155.Text = "Access / After Market"
        Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblCashPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCashPrice.ForeColor = System.Drawing.Color.White
        lblCashPrice.Location = New System.Drawing.Point(752, 8)
        lblCashPrice.Name = "lblCashPrice"
        lblCashPrice.Size = New System.Drawing.Size(104, 24)
        lblCashPrice.TabIndex = 5
        lblCashPrice.Text = "$0.00"
        lblCashPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label149.ForeColor = System.Drawing.Color.White
        Label149.Location = New System.Drawing.Point(592, 8)
        Label149.Name = "Label149"
        Label149.Size = New System.Drawing.Size(160, 24)
        Label149.TabIndex = 4
        Label149.Text = "Cash Price"
        Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblTradeIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblTradeIns.ForeColor = System.Drawing.Color.White
        lblTradeIns.Location = New System.Drawing.Point(456, 8)
        lblTradeIns.Name = "lblTradeIns"
        lblTradeIns.Size = New System.Drawing.Size(104, 24)
        lblTradeIns.TabIndex = 3
        lblTradeIns.Text = "$0.00"
        lblTradeIns.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label147.ForeColor = System.Drawing.Color.White
        Label147.Location = New System.Drawing.Point(296, 8)
        Label147.Name = "Label147"
        Label147.Size = New System.Drawing.Size(160, 24)
        Label147.TabIndex = 2
        Label147.Text = "Trade In (s)"
        Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblVehiclePrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblVehiclePrice.ForeColor = System.Drawing.Color.White
        lblVehiclePrice.Location = New System.Drawing.Point(160, 8)
        lblVehiclePrice.Name = "lblVehiclePrice"
        lblVehiclePrice.Size = New System.Drawing.Size(104, 24)
        lblVehiclePrice.TabIndex = 1
        lblVehiclePrice.Text = "$0.00"
        lblVehiclePrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.White
        Label4.Location = New System.Drawing.Point(8, 8)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(152, 24)
        Label4.TabIndex = 0
        Label4.Text = "Vehicle Price"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Panel12.Controls.Add(Me.cmdPrintPurchaseOrder)
        Panel12.Controls.Add(Me.cmdPrintSummary)
        Panel12.Controls.Add(Me.lblDealDetailsBuyer)
        Panel12.Controls.Add(Me.lblDealDetailsStock)
        Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Panel12.Location = New System.Drawing.Point(0, 0)
        Panel12.Name = "Panel12"
        Panel12.Size = New System.Drawing.Size(896, 88)
        Panel12.TabIndex = 0
        cmdPrintPurchaseOrder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                                      Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmdPrintPurchaseOrder.Cursor = System.Windows.Forms.Cursors.Hand
        cmdPrintPurchaseOrder.FlatAppearance.BorderSize = 0
        cmdPrintPurchaseOrder.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmdPrintPurchaseOrder.ForeColor = System.Drawing.Color.Blue
        cmdPrintPurchaseOrder.Image = CType(resources.GetObject("cmdPrintPurchaseOrder.Image"), System.Drawing.Image)
        cmdPrintPurchaseOrder.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        cmdPrintPurchaseOrder.Location = New System.Drawing.Point(712, 32)
        cmdPrintPurchaseOrder.Margin = New System.Windows.Forms.Padding(0)
        cmdPrintPurchaseOrder.Name = "cmdPrintPurchaseOrder"
        cmdPrintPurchaseOrder.Size = New System.Drawing.Size(168, 48)
        cmdPrintPurchaseOrder.TabIndex = 73
        cmdPrintPurchaseOrder.Text = "Print Purchase Order"
        cmdPrintPurchaseOrder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        cmdPrintSummary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmdPrintSummary.Cursor = System.Windows.Forms.Cursors.Hand
        cmdPrintSummary.FlatAppearance.BorderSize = 0
        cmdPrintSummary.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmdPrintSummary.ForeColor = System.Drawing.Color.Blue
        cmdPrintSummary.Image = CType(resources.GetObject("cmdPrintSummary.Image"), System.Drawing.Image)
        cmdPrintSummary.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        cmdPrintSummary.Location = New System.Drawing.Point(530, 32)
        cmdPrintSummary.Margin = New System.Windows.Forms.Padding(0)
        cmdPrintSummary.Name = "cmdPrintSummary"
        cmdPrintSummary.Size = New System.Drawing.Size(168, 48)
        cmdPrintSummary.TabIndex = 73
        cmdPrintSummary.Text = "Print Summary"
        cmdPrintSummary.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblDealDetailsBuyer.Location = New System.Drawing.Point(8, 56)
        lblDealDetailsBuyer.Name = "lblDealDetailsBuyer"
        lblDealDetailsBuyer.Size = New System.Drawing.Size(272, 24)
        lblDealDetailsBuyer.TabIndex = 1
        lblDealDetailsBuyer.Text = "Buyeer: Jane B. Doe"
        lblDealDetailsStock.Location = New System.Drawing.Point(8, 32)
        lblDealDetailsStock.Name = "lblDealDetailsStock"
        lblDealDetailsStock.Size = New System.Drawing.Size(272, 24)
        lblDealDetailsStock.TabIndex = 0
        lblDealDetailsStock.Text = "Stock Number: 1234567890"


        UltraTabPageControl5.Controls.Add(Me.UltraTabControl1)
        UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        UltraTabPageControl5.Name = "UltraTabPageControl5"
        UltraTabPageControl5.Size = New System.Drawing.Size(896, 619)


        UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage3)
        UltraTabControl1.Controls.Add(Me.UltraTabPageControl9)
        UltraTabControl1.Controls.Add(Me.UltraTabPageControl10)
        UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        UltraTabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraTabControl1.Location = New System.Drawing.Point(0, 0)
        UltraTabControl1.Name = "UltraTabControl1"
        UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage3
        UltraTabControl1.Size = New System.Drawing.Size(896, 619)
        UltraTabControl1.TabIndex = 5
        UltraTabControl1.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowFixed
        Appearance3.Image = 1
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraTab7.Appearance = Appearance3
        UltraTab7.TabPage = Me.UltraTabPageControl9
        UltraTab7.Text = "Sales Notes"
        Appearance4.Image = 1
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraTab8.Appearance = Appearance4
        UltraTab8.TabPage = Me.UltraTabPageControl10
        UltraTab8.Text = "Vehicle Deal Notes"
        UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab7, UltraTab8})
        UltraTabControl1.TabSize = New System.Drawing.Size(175, 0)
        UltraTabSharedControlsPage3.Location = New System.Drawing.Point(-10000, -10000)
        UltraTabSharedControlsPage3.Name = "UltraTabSharedControlsPage3"
        UltraTabSharedControlsPage3.Size = New System.Drawing.Size(892, 592)
        imgTabs.ImageStream = CType(resources.GetObject("imgTabs.ImageStream"), System.Windows.Forms.ImageListStreamer)
        imgTabs.TransparentColor = System.Drawing.Color.Transparent
        imgTabs.Images.SetKeyName(0, "")
        imgTabs.Images.SetKeyName(1, "")
        imgTabs.Images.SetKeyName(2, "")
        imgTabs.Images.SetKeyName(3, "")
        imgTabs.Images.SetKeyName(4, "")
        npDeal.BackColor = System.Drawing.Color.Transparent
        npDeal.CollapseButton = False
        npDeal.ContextMenuButton = False
        npDeal.Controls.Add(Me.Panel2)
        npDeal.Controls.Add(Me.Panel1)
        npDeal.Dock = System.Windows.Forms.DockStyle.Fill
        npDeal.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        npDeal.FooterVisible = False
        npDeal.ForeColor = System.Drawing.Color.Black
        npDeal.HeaderText = "Add / Edit Deal"
        npDeal.IsExpanded = True
        npDeal.Location = New System.Drawing.Point(0, 0)
        npDeal.Name = "npDeal"
        npDeal.OriginalFooterVisible = False
        npDeal.OriginalHeight = 0
        npDeal.Resizable = False
        npDeal.Size = New System.Drawing.Size(900, 671)
        npDeal.TabIndex = 1
        Panel2.Controls.Add(Me.utDeals)
        Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Panel2.Location = New System.Drawing.Point(0, 25)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(900, 646)
        Panel2.TabIndex = 1
        utDeals.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        utDeals.Controls.Add(Me.UltraTabSharedControlsPage1)
        utDeals.Controls.Add(Me.UltraTabPageControl1)
        utDeals.Controls.Add(Me.UltraTabPageControl2)
        utDeals.Controls.Add(Me.UltraTabPageControl3)
        utDeals.Controls.Add(Me.UltraTabPageControl4)
        utDeals.Controls.Add(Me.UltraTabPageControl5)
        utDeals.Cursor = System.Windows.Forms.Cursors.Arrow
        utDeals.Dock = System.Windows.Forms.DockStyle.Fill
        utDeals.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        utDeals.HotTrack = True
        utDeals.Location = New System.Drawing.Point(0, 0)
        utDeals.Name = "utDeals"
        utDeals.RightToLeft = System.Windows.Forms.RightToLeft.No
        utDeals.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.Panel6})
        utDeals.SharedControlsPage = Me.UltraTabSharedControlsPage1
        utDeals.Size = New System.Drawing.Size(900, 646)
        utDeals.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005
        utDeals.TabButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPClose
        utDeals.TabIndex = 0
        utDeals.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowSizeToFit
        Appearance1.Image = 0
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        UltraTab9.Appearance = Appearance1
        UltraTab9.TabPage = Me.UltraTabPageControl1
        UltraTab9.Text = "  Deal Information"
        Appearance2.Image = 1
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Left
        UltraTab10.Appearance = Appearance2
        UltraTab10.TabPage = Me.UltraTabPageControl2
        UltraTab10.Text = "  Customer(s)"
        Appearance5.Image = 2
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Left
        UltraTab1.Appearance = Appearance5
        UltraTab1.TabPage = Me.UltraTabPageControl3
        UltraTab1.Text = "  Vehicle"
        Appearance6.Image = 3
        Appearance6.TextHAlign = Infragistics.Win.HAlign.Left
        UltraTab2.Appearance = Appearance6
        UltraTab2.TabPage = Me.UltraTabPageControl4
        UltraTab2.Text = "  Deal Details"
        Appearance7.Image = 4
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Left
        UltraTab3.Appearance = Appearance7
        UltraTab3.TabPage = Me.UltraTabPageControl5
        UltraTab3.Text = "  Comments"
        UltraTab3.Visible = False
        utDeals.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab9, UltraTab10, UltraTab1, UltraTab2, UltraTab3})
        utDeals.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.VerticalLeftFacing90
        UltraTabSharedControlsPage1.Controls.Add(Me.Panel6)
        UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        UltraTabSharedControlsPage1.Size = New System.Drawing.Size(896, 619)
        Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Panel1.Location = New System.Drawing.Point(0, 0)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(900, 25)
        Panel1.TabIndex = 0
        Me.ClientSize = New System.Drawing.Size(900, 671)
        Me.Controls.Add(Me.npDeal)
        Me.Name = "frmDeals"
        Me.Text = "Process Deals"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        UltraTabPageControl6.ResumeLayout(False)
        Panel10.ResumeLayout(False)
        npCustomer.ResumeLayout(False)
        Panel18.ResumeLayout(False)
        GroupBox6.ResumeLayout(False)
        GroupBox6.PerformLayout()
        CType(Me.tblBuySpouseAge, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox5.ResumeLayout(False)
        GroupBox5.PerformLayout()
        CType(Me.tblBuyConAge, System.ComponentModel.ISupportInitialize).EndInit()
        UltraTabPageControl7.ResumeLayout(False)
        npCoBuyer.ResumeLayout(False)
        Panel20.ResumeLayout(False)
        GroupBox8.ResumeLayout(False)
        GroupBox8.PerformLayout()
        CType(Me.txtCoBuyAge, System.ComponentModel.ISupportInitialize).EndInit()
        UltraTabPageControl8.ResumeLayout(False)
        NicePanel2.ResumeLayout(False)
        Panel22.ResumeLayout(False)
        UltraTabPageControl9.ResumeLayout(False)
        Panel15.ResumeLayout(False)
        NicePanel5.ResumeLayout(False)
        GroupBox15.ResumeLayout(False)
        GroupBox15.PerformLayout()
        GroupBox16.ResumeLayout(False)
        GroupBox16.PerformLayout()
        UltraTabPageControl10.ResumeLayout(False)
        NicePanel6.ResumeLayout(False)
        GroupBox17.ResumeLayout(False)
        GroupBox17.PerformLayout()
        UltraTabPageControl1.ResumeLayout(False)
        ndDealInfo.ResumeLayout(False)
        Panel5.ResumeLayout(False)
        Panel11.ResumeLayout(False)
        Panel11.PerformLayout()
        CType(Me.txtPaidOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMisc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMFRRebate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCashDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAskingPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCustomerSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLender, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        Panel7.ResumeLayout(False)
        Panel7.PerformLayout()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        CType(Me.ucLoanTerm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ucLoanFrequincy, System.ComponentModel.ISupportInitialize).EndInit()
        Panel4.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        Panel6.ResumeLayout(False)
        GroupBox2.ResumeLayout(False)
        UltraTabPageControl2.ResumeLayout(False)
        Panel8.ResumeLayout(False)
        CType(Me.utCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        utCustomer.ResumeLayout(False)
        UltraTabPageControl3.ResumeLayout(False)
        npVehicleInfo.ResumeLayout(False)
        Panel24.ResumeLayout(False)
        Panel24.PerformLayout()
        GroupBox13.ResumeLayout(False)
        GroupBox13.PerformLayout()
        gbPricing.ResumeLayout(False)
        gbPricing.PerformLayout()
        gbCosts.ResumeLayout(False)
        gbCosts.PerformLayout()
        GroupBox10.ResumeLayout(False)
        GroupBox10.PerformLayout()
        GroupBox9.ResumeLayout(False)
        GroupBox9.PerformLayout()
        UltraTabPageControl4.ResumeLayout(False)
        Panel14.ResumeLayout(False)
        npDealStructure.ResumeLayout(False)
        Panel13.ResumeLayout(False)
        GroupBox14.ResumeLayout(False)
        Panel12.ResumeLayout(False)
        UltraTabPageControl5.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        UltraTabControl1.ResumeLayout(False)
        npDeal.ResumeLayout(False)
        Panel2.ResumeLayout(False)
        CType(Me.utDeals, System.ComponentModel.ISupportInitialize).EndInit()
        utDeals.ResumeLayout(False)
        UltraTabSharedControlsPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

#End Region
