Partial Public Class frmDeals

    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeals))
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.npCustomer = New PureComponents.NicePanel.NicePanel
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.tblBuySpouseAge = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.tblBuySpouseSSN = New System.Windows.Forms.MaskedTextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.tblBuySpouseBDay = New System.Windows.Forms.DateTimePicker
        Me.Label59 = New System.Windows.Forms.Label
        Me.tblBuySpouseDLExp = New System.Windows.Forms.DateTimePicker
        Me.Label60 = New System.Windows.Forms.Label
        Me.tblBuySpouseDLState = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.tblBuySpouseDLNo = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.tblBuySpouseJrSr = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.tblBuySpouseMI = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.tblBuySpouseLast = New System.Windows.Forms.TextBox
        Me.tblBuySpouseFirst = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cmdScanBuyerLicense = New System.Windows.Forms.Button
        Me.tblBuyConAge = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.tblBuyConSSN = New System.Windows.Forms.MaskedTextBox
        Me.cmdCreditAppBuyer = New System.Windows.Forms.Button
        Me.tblBuyConOffice = New System.Windows.Forms.MaskedTextBox
        Me.tblBuyConPhone = New System.Windows.Forms.MaskedTextBox
        Me.cmdCustomerDetails1 = New System.Windows.Forms.Button
        Me.cmdBuyerSearch = New System.Windows.Forms.Button
        Me.cmdCopyCurAddressBuyer = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.tblBuyPrevSince = New System.Windows.Forms.DateTimePicker
        Me.Label21 = New System.Windows.Forms.Label
        Me.tblBuyCurSince = New System.Windows.Forms.DateTimePicker
        Me.Label53 = New System.Windows.Forms.Label
        Me.tblBuyConDLExp = New System.Windows.Forms.DateTimePicker
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.tblBuyConDLState = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.tblBuyPrevPostal = New System.Windows.Forms.TextBox
        Me.tblBuyPrevState = New System.Windows.Forms.TextBox
        Me.tblBuyPrevCity = New System.Windows.Forms.TextBox
        Me.tblBuyPrevAddr2 = New System.Windows.Forms.TextBox
        Me.tblBuyPrevAddr1 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.tblBuyConBDay = New System.Windows.Forms.DateTimePicker
        Me.Label44 = New System.Windows.Forms.Label
        Me.tblBuyConJrSr = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.tblBuyConMI = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.tblBuyConDLNo = New System.Windows.Forms.TextBox
        Me.tblBuyConEmail = New System.Windows.Forms.TextBox
        Me.tblBuyCurPostal = New System.Windows.Forms.TextBox
        Me.tblBuyCurState = New System.Windows.Forms.TextBox
        Me.tblBuyCurCity = New System.Windows.Forms.TextBox
        Me.tblBuyCurAddr2 = New System.Windows.Forms.TextBox
        Me.tblBuyCurAddr1 = New System.Windows.Forms.TextBox
        Me.tblBuyConLast = New System.Windows.Forms.TextBox
        Me.tblBuyConFirst = New System.Windows.Forms.TextBox
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.npCoBuyer = New PureComponents.NicePanel.NicePanel
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.cmdScanCoBuyerLicense = New System.Windows.Forms.Button
        Me.txtCoBuyAge = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtCoBuySSN = New System.Windows.Forms.MaskedTextBox
        Me.txtCoBuyOffice = New System.Windows.Forms.MaskedTextBox
        Me.txtCoBuyPhone = New System.Windows.Forms.MaskedTextBox
        Me.cmdRemoveCoBuyer = New System.Windows.Forms.Button
        Me.cmdCoCustomerDetails = New System.Windows.Forms.Button
        Me.cmdCoBuyerSearch = New System.Windows.Forms.Button
        Me.cmdCopyCurAddressCoBuyer = New System.Windows.Forms.Button
        Me.Label74 = New System.Windows.Forms.Label
        Me.txtCoBuyPrevSince = New System.Windows.Forms.DateTimePicker
        Me.Label75 = New System.Windows.Forms.Label
        Me.txtCoBuyCurSince = New System.Windows.Forms.DateTimePicker
        Me.Label76 = New System.Windows.Forms.Label
        Me.txtCoBuyDLExp = New System.Windows.Forms.DateTimePicker
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.txtCoBuyDLState = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.txtCoBuyPrevPostal = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevState = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevCity = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevAddr2 = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevAddr1 = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.txtCoBuyBDay = New System.Windows.Forms.DateTimePicker
        Me.Label88 = New System.Windows.Forms.Label
        Me.txtCoBuyJrSr = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.txtCoBuyMI = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.txtCoBuyDLNo = New System.Windows.Forms.TextBox
        Me.txtCoBuyEmail = New System.Windows.Forms.TextBox
        Me.txtCoBuyCurPostal = New System.Windows.Forms.TextBox
        Me.txtCoBuyCurState = New System.Windows.Forms.TextBox
        Me.txtCoBuyCurCity = New System.Windows.Forms.TextBox
        Me.txtCoBuyCurAddr2 = New System.Windows.Forms.TextBox
        Me.txtCoBuyCurAddr1 = New System.Windows.Forms.TextBox
        Me.txtCoBuyLast = New System.Windows.Forms.TextBox
        Me.txtCoBuyFirst = New System.Windows.Forms.TextBox
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.UltraTabPageControl9 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.TextBox125 = New System.Windows.Forms.TextBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.TextBox133 = New System.Windows.Forms.TextBox
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.UltraTabPageControl10 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.NicePanel6 = New PureComponents.NicePanel.NicePanel
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.TextBox134 = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ndDealInfo = New PureComponents.NicePanel.NicePanel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.txtPaidOther = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtMisc = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtMFRRebate = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtCashDown = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtAskingPrice = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.cboCustomerSource = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboLender = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmdOffialFees = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtSalesTaxAmt = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtTaxCounty = New System.Windows.Forms.TextBox
        Me.txtTaxPercent = New System.Windows.Forms.TextBox
        Me.cmdTaxRates = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtToWhom = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtLienHolder = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtCreditDisability = New System.Windows.Forms.TextBox
        Me.txtVehicleInsurance = New System.Windows.Forms.TextBox
        Me.txtServiceContract2 = New System.Windows.Forms.TextBox
        Me.txtServiceContract1 = New System.Windows.Forms.TextBox
        Me.txtSellerFees = New System.Windows.Forms.TextBox
        Me.txtOffialFees = New System.Windows.Forms.TextBox
        Me.txtGAPInsAmount = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtNetTrade = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtPayOff = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtTradeIns = New System.Windows.Forms.TextBox
        Me.txtDeferredDown = New System.Windows.Forms.TextBox
        Me.txtAccessories = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdCashDown = New System.Windows.Forms.Button
        Me.cmdGapInsurance = New System.Windows.Forms.Button
        Me.cmdTransIns = New System.Windows.Forms.Button
        Me.cmdDeferredDown = New System.Windows.Forms.Button
        Me.cmdAccessories = New System.Windows.Forms.Button
        Me.cmdCeditDisability = New System.Windows.Forms.Button
        Me.cmdVehicleInsurance = New System.Windows.Forms.Button
        Me.cmdServiceContract2 = New System.Windows.Forms.Button
        Me.cmdServiceContract1 = New System.Windows.Forms.Button
        Me.cmdSellerFees = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.dtSalesDate = New System.Windows.Forms.DateTimePicker
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.dtFirstDue = New System.Windows.Forms.DateTimePicker
        Me.ucLoanTerm = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.ucLoanFrequincy = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtFinanceAmt = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtPaymentFinalAmt = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtPaymentAmt = New System.Windows.Forms.TextBox
        Me.txtDealAddOn = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtDealAPR = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.cmdRollBackPayment = New System.Windows.Forms.Button
        Me.cmdPayment = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtRefference = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.lblDealStatus = New System.Windows.Forms.Label
        Me.cmdDealRecap = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtVehicleInformation = New System.Windows.Forms.TextBox
        Me.txtStockNumber = New System.Windows.Forms.TextBox
        Me.txtDealType = New System.Windows.Forms.TextBox
        Me.cmdSelectVehicle = New System.Windows.Forms.Button
        Me.cmdDealType = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdOpen = New System.Windows.Forms.Button
        Me.cmdNew = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdPrintForms = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.utCustomer = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.npVehicleInfo = New PureComponents.NicePanel.NicePanel
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.cmdVehRecon = New System.Windows.Forms.Button
        Me.cmdInvDetails = New System.Windows.Forms.Button
        Me.cmdViewCostInformation = New System.Windows.Forms.Button
        Me.cmdViewPricingBook = New System.Windows.Forms.Button
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.txtVehDealPack = New System.Windows.Forms.TextBox
        Me.txtVehNewUsed = New System.Windows.Forms.TextBox
        Me.Label144 = New System.Windows.Forms.Label
        Me.txtVehSource = New System.Windows.Forms.TextBox
        Me.gbPricing = New System.Windows.Forms.GroupBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.txtVehMSRP = New System.Windows.Forms.TextBox
        Me.txtVehWholeSalePrice = New System.Windows.Forms.TextBox
        Me.txtVehRetailBook = New System.Windows.Forms.TextBox
        Me.txtVehAskingPrice = New System.Windows.Forms.TextBox
        Me.gbCosts = New System.Windows.Forms.GroupBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.txtVehTotalCost = New System.Windows.Forms.TextBox
        Me.txtVehROTotal = New System.Windows.Forms.TextBox
        Me.txtVehCost = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtVehROS = New System.Windows.Forms.TextBox
        Me.txtVehicleMileOut = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.txtVehRegExpDate = New System.Windows.Forms.TextBox
        Me.txtVehStateRegistered = New System.Windows.Forms.TextBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.txtVehDateIn = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.txtVehDriveTrain = New System.Windows.Forms.TextBox
        Me.txtVehEngine = New System.Windows.Forms.TextBox
        Me.txtVehFueldType = New System.Windows.Forms.TextBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.txtVehTrans = New System.Windows.Forms.TextBox
        Me.txtVehCylinders = New System.Windows.Forms.TextBox
        Me.txtVehLicense = New System.Windows.Forms.TextBox
        Me.txtVehMileIn = New System.Windows.Forms.TextBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.txtVehTrimColor = New System.Windows.Forms.TextBox
        Me.txtVehExColor = New System.Windows.Forms.TextBox
        Me.txtVehBodyStyle = New System.Windows.Forms.TextBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.txtVehModel = New System.Windows.Forms.TextBox
        Me.txtVehMake = New System.Windows.Forms.TextBox
        Me.txtVehYear = New System.Windows.Forms.TextBox
        Me.txtVehVIN = New System.Windows.Forms.TextBox
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.npDealStructure = New PureComponents.NicePanel.NicePanel
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.lblTotalOffFees = New System.Windows.Forms.Label
        Me.Label242 = New System.Windows.Forms.Label
        Me.lblTotalIns = New System.Windows.Forms.Label
        Me.Label244 = New System.Windows.Forms.Label
        Me.lblTotalDown = New System.Windows.Forms.Label
        Me.Label238 = New System.Windows.Forms.Label
        Me.lblTotalCashPrice = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label236 = New System.Windows.Forms.Label
        Me.Label235 = New System.Windows.Forms.Label
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.lblPaymentsOf = New System.Windows.Forms.Label
        Me.lblFirstPaymentDue = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.lblPaymentAmountFinal = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.lblPaymentAmount = New System.Windows.Forms.Label
        Me.Label227 = New System.Windows.Forms.Label
        Me.lblTotalSalePrice = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.lblTotalPayments = New System.Windows.Forms.Label
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.Label222 = New System.Windows.Forms.Label
        Me.lblTireWasteFee = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.lblFinCharge = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.lblFilingFee = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.lblVehIns = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.lblAPR = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.lblTitleFee = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.lblDisability = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.lblAddOn = New System.Windows.Forms.Label
        Me.Label199 = New System.Windows.Forms.Label
        Me.lblRegistration = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.lblJointLife = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.lblAmtFinianced = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.lblLicenseFee = New System.Windows.Forms.Label
        Me.Label195 = New System.Windows.Forms.Label
        Me.lblSingleLife = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.lblTotalCostDown = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.lblCashDown = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.lblPaidOther = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.lblTotalCost = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.lblMFRRebates = New System.Windows.Forms.Label
        Me.Label183 = New System.Windows.Forms.Label
        Me.lblServiceContracts = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.lblMisc = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.lblTotDeffered = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.lblLuxuryTax = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.lblSmogCert = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.lblSalesTax = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.lblGapInsurance = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.lblNetTrades = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.lblDealerSmog = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.lblInsurance = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.lblDocFees = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.lblOffiialFees = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.lblPayOff = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.lblVehicleAccossories = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.lblCashPrice = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.lblTradeIns = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.lblVehiclePrice = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.cmdPrintPurchaseOrder = New System.Windows.Forms.Button
        Me.cmdPrintSummary = New System.Windows.Forms.Button
        Me.lblDealDetailsBuyer = New System.Windows.Forms.Label
        Me.lblDealDetailsStock = New System.Windows.Forms.Label
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage3 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.imgTabs = New System.Windows.Forms.ImageList(Me.components)
        Me.npDeal = New PureComponents.NicePanel.NicePanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.utDeals = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.UltraTabPageControl6.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.npCustomer.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.tblBuySpouseAge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.tblBuyConAge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl7.SuspendLayout()
        Me.npCoBuyer.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.txtCoBuyAge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl8.SuspendLayout()
        Me.NicePanel2.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.UltraTabPageControl9.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.NicePanel5.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.UltraTabPageControl10.SuspendLayout()
        Me.NicePanel6.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.ndDealInfo.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.txtPaidOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMisc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMFRRebate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCashDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAskingPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCustomerSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLender, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ucLoanTerm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ucLoanFrequincy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.utCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utCustomer.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.npVehicleInfo.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.gbPricing.SuspendLayout()
        Me.gbCosts.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.npDealStructure.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.npDeal.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.utDeals, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utDeals.SuspendLayout()
        Me.UltraTabSharedControlsPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.Panel10)
        Me.UltraTabPageControl6.Controls.Add(Me.Panel9)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(2, 25)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(872, 572)
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.npCustomer)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(872, 572)
        Me.Panel10.TabIndex = 1
        '
        'npCustomer
        '
        Me.npCustomer.BackColor = System.Drawing.Color.Transparent
        Me.npCustomer.CollapseButton = False
        Me.npCustomer.ContextMenuButton = False
        Me.npCustomer.Controls.Add(Me.Panel18)
        Me.npCustomer.Controls.Add(Me.Panel17)
        Me.npCustomer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npCustomer.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npCustomer.FooterVisible = False
        Me.npCustomer.ForeColor = System.Drawing.Color.Black
        Me.npCustomer.HeaderText = "Buyer and Souse Information"
        Me.npCustomer.IsExpanded = True
        Me.npCustomer.Location = New System.Drawing.Point(0, 0)
        Me.npCustomer.Name = "npCustomer"
        Me.npCustomer.OriginalFooterVisible = False
        Me.npCustomer.OriginalHeight = 0
        Me.npCustomer.Resizable = False
        Me.npCustomer.Size = New System.Drawing.Size(872, 572)
        Me.npCustomer.TabIndex = 4
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel18.Controls.Add(Me.GroupBox6)
        Me.Panel18.Controls.Add(Me.GroupBox5)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(0, 32)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(872, 540)
        Me.Panel18.TabIndex = 1
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseAge)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseSSN)
        Me.GroupBox6.Controls.Add(Me.Label62)
        Me.GroupBox6.Controls.Add(Me.Label63)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseBDay)
        Me.GroupBox6.Controls.Add(Me.Label59)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseDLExp)
        Me.GroupBox6.Controls.Add(Me.Label60)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseDLState)
        Me.GroupBox6.Controls.Add(Me.Label61)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseDLNo)
        Me.GroupBox6.Controls.Add(Me.Label54)
        Me.GroupBox6.Controls.Add(Me.Label55)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseJrSr)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseMI)
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.Label58)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseLast)
        Me.GroupBox6.Controls.Add(Me.tblBuySpouseFirst)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 414)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(860, 120)
        Me.GroupBox6.TabIndex = 36
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Spouse Information"
        '
        'tblBuySpouseAge
        '
        Me.tblBuySpouseAge.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.tblBuySpouseAge.Location = New System.Drawing.Point(686, 40)
        Me.tblBuySpouseAge.Margin = New System.Windows.Forms.Padding(0)
        Me.tblBuySpouseAge.Name = "tblBuySpouseAge"
        Me.tblBuySpouseAge.NullText = "0"
        Me.tblBuySpouseAge.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tblBuySpouseAge.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tblBuySpouseAge.Size = New System.Drawing.Size(52, 24)
        Me.tblBuySpouseAge.TabIndex = 6
        '
        'tblBuySpouseSSN
        '
        Me.tblBuySpouseSSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuySpouseSSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseSSN.Location = New System.Drawing.Point(422, 40)
        Me.tblBuySpouseSSN.Mask = "000-00-0000"
        Me.tblBuySpouseSSN.Name = "tblBuySpouseSSN"
        Me.tblBuySpouseSSN.Size = New System.Drawing.Size(156, 23)
        Me.tblBuySpouseSSN.TabIndex = 4
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(688, 24)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(40, 16)
        Me.Label62.TabIndex = 102
        Me.Label62.Text = "Age"
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(584, 24)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(96, 16)
        Me.Label63.TabIndex = 100
        Me.Label63.Text = "Birth Date"
        '
        'tblBuySpouseBDay
        '
        Me.tblBuySpouseBDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseBDay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tblBuySpouseBDay.Location = New System.Drawing.Point(584, 40)
        Me.tblBuySpouseBDay.Name = "tblBuySpouseBDay"
        Me.tblBuySpouseBDay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tblBuySpouseBDay.Size = New System.Drawing.Size(96, 23)
        Me.tblBuySpouseBDay.TabIndex = 5
        Me.tblBuySpouseBDay.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(200, 72)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(96, 16)
        Me.Label59.TabIndex = 96
        Me.Label59.Text = "Exp Date"
        '
        'tblBuySpouseDLExp
        '
        Me.tblBuySpouseDLExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseDLExp.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tblBuySpouseDLExp.Location = New System.Drawing.Point(200, 88)
        Me.tblBuySpouseDLExp.Name = "tblBuySpouseDLExp"
        Me.tblBuySpouseDLExp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tblBuySpouseDLExp.Size = New System.Drawing.Size(96, 23)
        Me.tblBuySpouseDLExp.TabIndex = 9
        Me.tblBuySpouseDLExp.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(136, 72)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(40, 16)
        Me.Label60.TabIndex = 94
        Me.Label60.Text = "State"
        '
        'tblBuySpouseDLState
        '
        Me.tblBuySpouseDLState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuySpouseDLState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseDLState.Location = New System.Drawing.Point(136, 88)
        Me.tblBuySpouseDLState.Name = "tblBuySpouseDLState"
        Me.tblBuySpouseDLState.Size = New System.Drawing.Size(56, 23)
        Me.tblBuySpouseDLState.TabIndex = 8
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(8, 72)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(96, 16)
        Me.Label61.TabIndex = 92
        Me.Label61.Text = "Drivers License"
        '
        'tblBuySpouseDLNo
        '
        Me.tblBuySpouseDLNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuySpouseDLNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseDLNo.Location = New System.Drawing.Point(8, 88)
        Me.tblBuySpouseDLNo.Name = "tblBuySpouseDLNo"
        Me.tblBuySpouseDLNo.Size = New System.Drawing.Size(120, 23)
        Me.tblBuySpouseDLNo.TabIndex = 7
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(424, 24)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(136, 16)
        Me.Label54.TabIndex = 79
        Me.Label54.Text = "Social Security #"
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(376, 24)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(40, 16)
        Me.Label55.TabIndex = 77
        Me.Label55.Text = "Jr/Sr"
        '
        'tblBuySpouseJrSr
        '
        Me.tblBuySpouseJrSr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuySpouseJrSr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseJrSr.Location = New System.Drawing.Point(376, 40)
        Me.tblBuySpouseJrSr.Name = "tblBuySpouseJrSr"
        Me.tblBuySpouseJrSr.Size = New System.Drawing.Size(40, 23)
        Me.tblBuySpouseJrSr.TabIndex = 3
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(168, 24)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(40, 16)
        Me.Label56.TabIndex = 75
        Me.Label56.Text = "MI"
        '
        'tblBuySpouseMI
        '
        Me.tblBuySpouseMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuySpouseMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseMI.Location = New System.Drawing.Point(168, 40)
        Me.tblBuySpouseMI.Name = "tblBuySpouseMI"
        Me.tblBuySpouseMI.Size = New System.Drawing.Size(40, 23)
        Me.tblBuySpouseMI.TabIndex = 1
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(216, 24)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(144, 16)
        Me.Label57.TabIndex = 73
        Me.Label57.Text = "Last Name or Company"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(8, 24)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(96, 16)
        Me.Label58.TabIndex = 72
        Me.Label58.Text = "First Name"
        '
        'tblBuySpouseLast
        '
        Me.tblBuySpouseLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuySpouseLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseLast.Location = New System.Drawing.Point(216, 40)
        Me.tblBuySpouseLast.Name = "tblBuySpouseLast"
        Me.tblBuySpouseLast.Size = New System.Drawing.Size(152, 23)
        Me.tblBuySpouseLast.TabIndex = 2
        '
        'tblBuySpouseFirst
        '
        Me.tblBuySpouseFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuySpouseFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuySpouseFirst.Location = New System.Drawing.Point(8, 40)
        Me.tblBuySpouseFirst.Name = "tblBuySpouseFirst"
        Me.tblBuySpouseFirst.Size = New System.Drawing.Size(152, 23)
        Me.tblBuySpouseFirst.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.cmdScanBuyerLicense)
        Me.GroupBox5.Controls.Add(Me.tblBuyConAge)
        Me.GroupBox5.Controls.Add(Me.tblBuyConSSN)
        Me.GroupBox5.Controls.Add(Me.cmdCreditAppBuyer)
        Me.GroupBox5.Controls.Add(Me.tblBuyConOffice)
        Me.GroupBox5.Controls.Add(Me.tblBuyConPhone)
        Me.GroupBox5.Controls.Add(Me.cmdCustomerDetails1)
        Me.GroupBox5.Controls.Add(Me.cmdBuyerSearch)
        Me.GroupBox5.Controls.Add(Me.cmdCopyCurAddressBuyer)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.tblBuyPrevSince)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.tblBuyCurSince)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.tblBuyConDLExp)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.tblBuyConDLState)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.tblBuyPrevPostal)
        Me.GroupBox5.Controls.Add(Me.tblBuyPrevState)
        Me.GroupBox5.Controls.Add(Me.tblBuyPrevCity)
        Me.GroupBox5.Controls.Add(Me.tblBuyPrevAddr2)
        Me.GroupBox5.Controls.Add(Me.tblBuyPrevAddr1)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.tblBuyConBDay)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.tblBuyConJrSr)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.tblBuyConMI)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.tblBuyConDLNo)
        Me.GroupBox5.Controls.Add(Me.tblBuyConEmail)
        Me.GroupBox5.Controls.Add(Me.tblBuyCurPostal)
        Me.GroupBox5.Controls.Add(Me.tblBuyCurState)
        Me.GroupBox5.Controls.Add(Me.tblBuyCurCity)
        Me.GroupBox5.Controls.Add(Me.tblBuyCurAddr2)
        Me.GroupBox5.Controls.Add(Me.tblBuyCurAddr1)
        Me.GroupBox5.Controls.Add(Me.tblBuyConLast)
        Me.GroupBox5.Controls.Add(Me.tblBuyConFirst)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(860, 304)
        Me.GroupBox5.TabIndex = 35
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Buyer Information"
        '
        'cmdScanBuyerLicense
        '
        Me.cmdScanBuyerLicense.Location = New System.Drawing.Point(9, 22)
        Me.cmdScanBuyerLicense.Name = "cmdScanBuyerLicense"
        Me.cmdScanBuyerLicense.Size = New System.Drawing.Size(151, 31)
        Me.cmdScanBuyerLicense.TabIndex = 100
        Me.cmdScanBuyerLicense.Text = "Scan License"
        Me.cmdScanBuyerLicense.UseVisualStyleBackColor = True
        '
        'tblBuyConAge
        '
        Me.tblBuyConAge.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.tblBuyConAge.Location = New System.Drawing.Point(685, 71)
        Me.tblBuyConAge.Margin = New System.Windows.Forms.Padding(0)
        Me.tblBuyConAge.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.tblBuyConAge.MaxValue = 300
        Me.tblBuyConAge.MinValue = -300
        Me.tblBuyConAge.Name = "tblBuyConAge"
        Me.tblBuyConAge.NullText = "0"
        Me.tblBuyConAge.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tblBuyConAge.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tblBuyConAge.Size = New System.Drawing.Size(51, 24)
        Me.tblBuyConAge.TabIndex = 6
        '
        'tblBuyConSSN
        '
        Me.tblBuyConSSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConSSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConSSN.Location = New System.Drawing.Point(424, 72)
        Me.tblBuyConSSN.Mask = "000-00-0000"
        Me.tblBuyConSSN.Name = "tblBuyConSSN"
        Me.tblBuyConSSN.Size = New System.Drawing.Size(154, 23)
        Me.tblBuyConSSN.TabIndex = 4
        '
        'cmdCreditAppBuyer
        '
        Me.cmdCreditAppBuyer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCreditAppBuyer.FlatAppearance.BorderSize = 0
        Me.cmdCreditAppBuyer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCreditAppBuyer.ForeColor = System.Drawing.Color.Blue
        Me.cmdCreditAppBuyer.Image = CType(resources.GetObject("cmdCreditAppBuyer.Image"), System.Drawing.Image)
        Me.cmdCreditAppBuyer.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdCreditAppBuyer.Location = New System.Drawing.Point(748, 224)
        Me.cmdCreditAppBuyer.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCreditAppBuyer.Name = "cmdCreditAppBuyer"
        Me.cmdCreditAppBuyer.Size = New System.Drawing.Size(93, 71)
        Me.cmdCreditAppBuyer.TabIndex = 27
        Me.cmdCreditAppBuyer.Text = "Credit App"
        Me.cmdCreditAppBuyer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'tblBuyConOffice
        '
        Me.tblBuyConOffice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConOffice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConOffice.Location = New System.Drawing.Point(443, 272)
        Me.tblBuyConOffice.Mask = "(999) 000-0000"
        Me.tblBuyConOffice.Name = "tblBuyConOffice"
        Me.tblBuyConOffice.Size = New System.Drawing.Size(127, 23)
        Me.tblBuyConOffice.TabIndex = 23
        '
        'tblBuyConPhone
        '
        Me.tblBuyConPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblBuyConPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBuyConPhone.Location = New System.Drawing.Point(302, 272)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

#End Region

End Class
