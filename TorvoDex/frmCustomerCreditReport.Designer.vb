Partial Class frmCustomerCreditReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerImage30 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage21 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage22 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerCreditReport))
        Dim PanelStyle7 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle14 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle15 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.npBuyerInfo = New PureComponents.NicePanel.NicePanel
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label170 = New System.Windows.Forms.Label
        Me.txtBuyMonthlyTotalIncome = New System.Windows.Forms.TextBox
        Me.txtBuyMonthlyOtherIncome = New System.Windows.Forms.TextBox
        Me.txtBuyMonthlyAlimonyIncome = New System.Windows.Forms.TextBox
        Me.txtBuyMonthlyGrossIncome = New System.Windows.Forms.TextBox
        Me.txtBuyBankruptcy = New System.Windows.Forms.TextBox
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtBuyNearRel = New System.Windows.Forms.TextBox
        Me.txtBuyNearState = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtBuyNearPhone = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtBuyNearZip = New System.Windows.Forms.TextBox
        Me.txtBuyNearCity = New System.Windows.Forms.TextBox
        Me.txtBuyNearAddr = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtBuyNearName = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtBuyPrevEmployerHLMonths2 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtBuyPrevEmployerHLYears2 = New System.Windows.Forms.TextBox
        Me.txtBuyPrevEmployerHLMonths1 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtBuyPrevEmployerHLYears1 = New System.Windows.Forms.TextBox
        Me.txtBuyCurEmployerHLMonths = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtBuyCurEmployerHLYears = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtBuyPrevEmployerPhone2 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtBuyPrevEmployer2 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtBuyPrevEmployerZip2 = New System.Windows.Forms.TextBox
        Me.txtBuyPrevEmployerState2 = New System.Windows.Forms.TextBox
        Me.txtBuyPrevEmployerCity2 = New System.Windows.Forms.TextBox
        Me.txtBuyPrevEmployerAddr2 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtBuyPrevEmployerPhone1 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtBuyPrevEmployer1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtBuyPrevEmployerZip1 = New System.Windows.Forms.TextBox
        Me.txtBuyPrevEmployerState1 = New System.Windows.Forms.TextBox
        Me.txtBuyPrevEmployerCity1 = New System.Windows.Forms.TextBox
        Me.txtBuyPrevEmployerAddr1 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtBuyCurEmployerPhone = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtBuyCurEmployer = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtBuyCurEmployerZip = New System.Windows.Forms.TextBox
        Me.txtBuyCurEmployerState = New System.Windows.Forms.TextBox
        Me.txtBuyCurEmployerCity = New System.Windows.Forms.TextBox
        Me.txtBuyCurEmployerAddr = New System.Windows.Forms.TextBox
        Me.txtBuyOccupation = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label151 = New System.Windows.Forms.Label
        Me.txtBuyDependents = New System.Windows.Forms.TextBox
        Me.txtBuyPrev2AddrYear = New System.Windows.Forms.TextBox
        Me.Label144 = New System.Windows.Forms.Label
        Me.txtBuyPrev2AddrMo = New System.Windows.Forms.TextBox
        Me.txtBuyPrev1AddrYear = New System.Windows.Forms.TextBox
        Me.Label145 = New System.Windows.Forms.Label
        Me.txtBuyPrev1AddrMo = New System.Windows.Forms.TextBox
        Me.txtBuyCurAddrYear = New System.Windows.Forms.TextBox
        Me.Label146 = New System.Windows.Forms.Label
        Me.txtBuyCurAddrMo = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtBuyPrevPhone2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtBuyPrevPostal2 = New System.Windows.Forms.TextBox
        Me.txtBuyPrevState2 = New System.Windows.Forms.TextBox
        Me.txtBuyPrevCity2 = New System.Windows.Forms.TextBox
        Me.txtBuyPrevAddr2 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtBuyPrevPhone1 = New System.Windows.Forms.TextBox
        Me.txtBuyConPhone = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtBuyPrevPostal1 = New System.Windows.Forms.TextBox
        Me.txtBuyPrevState1 = New System.Windows.Forms.TextBox
        Me.txtBuyPrevCity1 = New System.Windows.Forms.TextBox
        Me.txtBuyPrevAddr1 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtBuyConSSN = New System.Windows.Forms.TextBox
        Me.dtBuyConBDay = New System.Windows.Forms.DateTimePicker
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtBuyConJrSr = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtBuyConMI = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtBuyConDLNo = New System.Windows.Forms.TextBox
        Me.txtBuyCurPostal = New System.Windows.Forms.TextBox
        Me.txtBuyCurState = New System.Windows.Forms.TextBox
        Me.txtBuyCurCity = New System.Windows.Forms.TextBox
        Me.txtBuyCurAddr1 = New System.Windows.Forms.TextBox
        Me.txtBuyConLast = New System.Windows.Forms.TextBox
        Me.txtBuyConFirst = New System.Windows.Forms.TextBox
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.npCoBuyer = New PureComponents.NicePanel.NicePanel
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label171 = New System.Windows.Forms.Label
        Me.txtCoBuyMonthlyTotalIncome = New System.Windows.Forms.TextBox
        Me.txtCoBuyMonthlyOtherIncome = New System.Windows.Forms.TextBox
        Me.txtCoBuyMonthlyAlimonyIncome = New System.Windows.Forms.TextBox
        Me.txtCoBuyMonthlyGrossIncome = New System.Windows.Forms.TextBox
        Me.txtCoBuyBankruptcy = New System.Windows.Forms.TextBox
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtCoBuyNearRel = New System.Windows.Forms.TextBox
        Me.txtCoBuyNearState = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.txtCoBuyNearPhone = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.txtCoBuyNearZip = New System.Windows.Forms.TextBox
        Me.txtCoBuyNearCity = New System.Windows.Forms.TextBox
        Me.txtCoBuyNearAddr = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtCoBuyNearName = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtCoBuyPrevEmployerHLMonths2 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.txtCoBuyPrevEmployerHLYears2 = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevEmployerHLMonths1 = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtCoBuyPrevEmployerHLYears1 = New System.Windows.Forms.TextBox
        Me.txtCoBuyCurEmployerHLMonths = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtCoBuyCurEmployerHLYears = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.txtCoBuyPrevEmployerPhone2 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.txtCoBuyPrevEmployer2 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.txtCoBuyPrevEmployerZip2 = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevEmployerState2 = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevEmployerCity2 = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevEmployerAddr2 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.txtCoBuyPrevEmployerPhone1 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.txtCoBuyPrevEmployer1 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.txtCoBuyPrevEmployerZip1 = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevEmployerState1 = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevEmployerCity1 = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevEmployerAddr1 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.txtCoBuyCurEmployerPhone = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.txtCoBuyCurEmployer = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.txtCoBuyCurEmployerZip = New System.Windows.Forms.TextBox
        Me.txtCoBuyCurEmployerState = New System.Windows.Forms.TextBox
        Me.txtCoBuyCurEmployerCity = New System.Windows.Forms.TextBox
        Me.txtCoBuyCurEmployerAddr = New System.Windows.Forms.TextBox
        Me.txtCoBuyOccupation = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label150 = New System.Windows.Forms.Label
        Me.txtCoBuyDependents = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrev2AddrYear = New System.Windows.Forms.TextBox
        Me.Label147 = New System.Windows.Forms.Label
        Me.txtCoBuyPrev2AddrMo = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrev1AddrYear = New System.Windows.Forms.TextBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.txtCoBuyPrev1AddrMo = New System.Windows.Forms.TextBox
        Me.txtCoBuyCurAddrYear = New System.Windows.Forms.TextBox
        Me.Label149 = New System.Windows.Forms.Label
        Me.txtCoBuyCurAddrMo = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.txtCoBuyPrevPhone2 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.txtCoBuyPrevPostal2 = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevState2 = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevCity2 = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevAddr2 = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.txtCoBuyPrevPhone1 = New System.Windows.Forms.TextBox
        Me.txtCoBuyConPhone = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.txtCoBuyPrevPostal1 = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevState1 = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevCity1 = New System.Windows.Forms.TextBox
        Me.txtCoBuyPrevAddr1 = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.txtCoBuyConSSN = New System.Windows.Forms.TextBox
        Me.txtCoBuyConBDay = New System.Windows.Forms.DateTimePicker
        Me.Label94 = New System.Windows.Forms.Label
        Me.txtCoBuyConJrSr = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.txtCoBuyConMI = New System.Windows.Forms.TextBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.txtCoBuyConDLNo = New System.Windows.Forms.TextBox
        Me.txtCoBuyCurPostal = New System.Windows.Forms.TextBox
        Me.txtCoBuyCurState = New System.Windows.Forms.TextBox
        Me.txtCoBuyCurCity = New System.Windows.Forms.TextBox
        Me.txtCoBuyCurAddr = New System.Windows.Forms.TextBox
        Me.txtCoBuyConLast = New System.Windows.Forms.TextBox
        Me.txtCoBuyConFirst = New System.Windows.Forms.TextBox
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.npAssetsDebts = New PureComponents.NicePanel.NicePanel
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.txtBuyPerRefMo2 = New System.Windows.Forms.TextBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.txtBuyPerRefYrs2 = New System.Windows.Forms.TextBox
        Me.txtBuyPerRefMo1 = New System.Windows.Forms.TextBox
        Me.Label156 = New System.Windows.Forms.Label
        Me.txtBuyPerRefYrs1 = New System.Windows.Forms.TextBox
        Me.Label157 = New System.Windows.Forms.Label
        Me.txtBuyPerRefPhone2 = New System.Windows.Forms.TextBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.txtBuyPerRefName2 = New System.Windows.Forms.TextBox
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.txtBuyPerRefZip2 = New System.Windows.Forms.TextBox
        Me.txtBuyPerRefState2 = New System.Windows.Forms.TextBox
        Me.txtBuyPerRefCity2 = New System.Windows.Forms.TextBox
        Me.txtBuyPerRefAddr2 = New System.Windows.Forms.TextBox
        Me.Label163 = New System.Windows.Forms.Label
        Me.txtBuyPerRefPhone1 = New System.Windows.Forms.TextBox
        Me.Label164 = New System.Windows.Forms.Label
        Me.txtBuyPerRefName1 = New System.Windows.Forms.TextBox
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.txtBuyPerRefZip1 = New System.Windows.Forms.TextBox
        Me.txtBuyPerRefState1 = New System.Windows.Forms.TextBox
        Me.txtBuyPerRefCity1 = New System.Windows.Forms.TextBox
        Me.txtBuyPerRefAddr1 = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label140 = New System.Windows.Forms.Label
        Me.txtBuyCurVehFinPmt2 = New System.Windows.Forms.TextBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.txtBuyCurVehFinName2 = New System.Windows.Forms.TextBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.txtBuyCurVehFinAcct2 = New System.Windows.Forms.TextBox
        Me.txtBuyCurVehFinAddr2 = New System.Windows.Forms.TextBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.txtBuyCurVehFinPmt1 = New System.Windows.Forms.TextBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.txtBuyCurVehFinName1 = New System.Windows.Forms.TextBox
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.txtBuyCurVehFinAcct1 = New System.Windows.Forms.TextBox
        Me.txtBuyCurVehFinAddr1 = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.txtBuyOtherCreditType3 = New System.Windows.Forms.TextBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.UltraCombo3 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label131 = New System.Windows.Forms.Label
        Me.txtBuyOtherCreditPmt3 = New System.Windows.Forms.TextBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.txtBuyOtherCreditName3 = New System.Windows.Forms.TextBox
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.txtBuyOtherCreditBalance3 = New System.Windows.Forms.TextBox
        Me.txtBuyOtherCreditAcct3 = New System.Windows.Forms.TextBox
        Me.txtBuyOtherCreditAddr3 = New System.Windows.Forms.TextBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.txtBuyOtherCreditType2 = New System.Windows.Forms.TextBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.UltraCombo2 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label124 = New System.Windows.Forms.Label
        Me.txtBuyOtherCreditPmt2 = New System.Windows.Forms.TextBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.txtBuyOtherCreditName2 = New System.Windows.Forms.TextBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.txtBuyOtherCreditBalance2 = New System.Windows.Forms.TextBox
        Me.txtBuyOtherCreditAcct2 = New System.Windows.Forms.TextBox
        Me.txtBuyOtherCreditAddr2 = New System.Windows.Forms.TextBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.txtBuyOtherCreditType1 = New System.Windows.Forms.TextBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.UltraCombo1 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label106 = New System.Windows.Forms.Label
        Me.txtBuyOtherCreditPmt1 = New System.Windows.Forms.TextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.txtBuyOtherCreditName1 = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.txtBuyOtherCreditBalance1 = New System.Windows.Forms.TextBox
        Me.txtBuyOtherCreditAcct1 = New System.Windows.Forms.TextBox
        Me.txtBuyOtherCreditAddr1 = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.dtBuyLandLordDtPurchased = New System.Windows.Forms.DateTimePicker
        Me.txtBuyLandLordName = New System.Windows.Forms.TextBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.txtBuyLandLord2ndMortPmt = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.txtBuyLandLord2ndMortAmt = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.txtBuyLandLordMarket = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.txtBuyLandLordPricePaid = New System.Windows.Forms.TextBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.cboLender = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.txtBuyLandLordHmAge = New System.Windows.Forms.TextBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.txtBuyLandLordPmt = New System.Windows.Forms.TextBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.txtBuyLandLordMortBal = New System.Windows.Forms.TextBox
        Me.txtBuyLandLordAcctNum = New System.Windows.Forms.TextBox
        Me.txtBuyLandLordAddr = New System.Windows.Forms.TextBox
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.utCustomer = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.pnCustomerInfo3 = New System.Windows.Forms.Panel
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.npCustomer = New PureComponents.NicePanel.NicePanel
        Me.pnCustomerInfo1 = New System.Windows.Forms.Panel
        Me.UltraTabPageControl6.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.npBuyerInfo.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.UltraTabPageControl7.SuspendLayout()
        Me.npCoBuyer.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.UltraTabPageControl8.SuspendLayout()
        Me.npAssetsDebts.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.UltraCombo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.cboLender, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.utCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utCustomer.SuspendLayout()
        Me.pnCustomerInfo3.SuspendLayout()
        Me.npCustomer.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.Panel10)
        Me.UltraTabPageControl6.Controls.Add(Me.Panel9)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(863, 568)
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.npBuyerInfo)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(863, 568)
        Me.Panel10.TabIndex = 1
        '
        'npBuyerInfo
        '
        Me.npBuyerInfo.BackColor = System.Drawing.Color.Transparent
        Me.npBuyerInfo.CollapseButton = False
        ContainerImage30.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage30.ClipArt = PureComponents.NicePanel.ImageClipArt.NoClipArt
        ContainerImage30.Image = Nothing
        ContainerImage30.Size = PureComponents.NicePanel.ContainerImageSize.OriginalSize
        ContainerImage30.Transparency = 50
        Me.npBuyerInfo.ContainerImage = ContainerImage30
        Me.npBuyerInfo.ContextMenuButton = False
        Me.npBuyerInfo.Controls.Add(Me.Panel18)
        Me.npBuyerInfo.Controls.Add(Me.Panel17)
        Me.npBuyerInfo.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage21.ClipArt = PureComponents.NicePanel.ImageClipArt.NoClipArt
        HeaderImage21.Image = Nothing
        Me.npBuyerInfo.FooterImage = HeaderImage21
        Me.npBuyerInfo.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npBuyerInfo.FooterVisible = False
        Me.npBuyerInfo.ForeColor = System.Drawing.Color.Black
        HeaderImage22.ClipArt = PureComponents.NicePanel.ImageClipArt.NoClipArt
        HeaderImage22.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.npBuyerInfo.HeaderImage = HeaderImage22
        Me.npBuyerInfo.HeaderText = "Buyer and Souse Information"
        Me.npBuyerInfo.IsExpanded = True
        Me.npBuyerInfo.Location = New System.Drawing.Point(0, 0)
        Me.npBuyerInfo.Name = "npBuyerInfo"
        Me.npBuyerInfo.OriginalFooterVisible = False
        Me.npBuyerInfo.OriginalHeight = 0
        Me.npBuyerInfo.Resizable = False
        Me.npBuyerInfo.Size = New System.Drawing.Size(863, 568)
        ContainerStyle2.BackColor = System.Drawing.Color.WhiteSmoke
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.FixedSingle
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.SystemColors.ActiveBorder
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle7.ContainerStyle = ContainerStyle2
        PanelHeaderStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle14.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle14.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle14.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle14.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle14.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle14.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle7.FooterStyle = PanelHeaderStyle14
        PanelHeaderStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(54, Byte), Integer))
        PanelHeaderStyle15.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle15.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle15.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalLine
        PanelHeaderStyle15.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle15.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle15.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        PanelHeaderStyle15.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle7.HeaderStyle = PanelHeaderStyle15
        Me.npBuyerInfo.Style = PanelStyle7
        Me.npBuyerInfo.TabIndex = 4
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.GroupBox11)
        Me.Panel18.Controls.Add(Me.GroupBox2)
        Me.Panel18.Controls.Add(Me.GroupBox1)
        Me.Panel18.Controls.Add(Me.GroupBox5)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(0, 32)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(863, 536)
        Me.Panel18.TabIndex = 1
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.Label170)
        Me.GroupBox11.Controls.Add(Me.txtBuyMonthlyTotalIncome)
        Me.GroupBox11.Controls.Add(Me.txtBuyMonthlyOtherIncome)
        Me.GroupBox11.Controls.Add(Me.txtBuyMonthlyAlimonyIncome)
        Me.GroupBox11.Controls.Add(Me.txtBuyMonthlyGrossIncome)
        Me.GroupBox11.Controls.Add(Me.txtBuyBankruptcy)
        Me.GroupBox11.Controls.Add(Me.Label169)
        Me.GroupBox11.Controls.Add(Me.Label154)
        Me.GroupBox11.Controls.Add(Me.Label153)
        Me.GroupBox11.Controls.Add(Me.Label152)
        Me.GroupBox11.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.Black
        Me.GroupBox11.Location = New System.Drawing.Point(0, 389)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(863, 149)
        Me.GroupBox11.TabIndex = 38
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Other Information "
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Black
        Me.Label170.Location = New System.Drawing.Point(239, 120)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(274, 16)
        Me.Label170.TabIndex = 128
        Me.Label170.Text = "Total Monthly Income"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBuyMonthlyTotalIncome
        '
        Me.txtBuyMonthlyTotalIncome.BackColor = System.Drawing.Color.Blue
        Me.txtBuyMonthlyTotalIncome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyMonthlyTotalIncome.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtBuyMonthlyTotalIncome.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyMonthlyTotalIncome.ForeColor = System.Drawing.Color.White
        Me.txtBuyMonthlyTotalIncome.Location = New System.Drawing.Point(519, 118)
        Me.txtBuyMonthlyTotalIncome.Name = "txtBuyMonthlyTotalIncome"
        Me.txtBuyMonthlyTotalIncome.Size = New System.Drawing.Size(109, 23)
        Me.txtBuyMonthlyTotalIncome.TabIndex = 127
        Me.txtBuyMonthlyTotalIncome.Text = "$0.00"
        Me.txtBuyMonthlyTotalIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBuyMonthlyOtherIncome
        '
        Me.txtBuyMonthlyOtherIncome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyMonthlyOtherIncome.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyMonthlyOtherIncome.Location = New System.Drawing.Point(519, 92)
        Me.txtBuyMonthlyOtherIncome.Name = "txtBuyMonthlyOtherIncome"
        Me.txtBuyMonthlyOtherIncome.Size = New System.Drawing.Size(109, 23)
        Me.txtBuyMonthlyOtherIncome.TabIndex = 3
        Me.txtBuyMonthlyOtherIncome.Text = "$0.00"
        Me.txtBuyMonthlyOtherIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBuyMonthlyAlimonyIncome
        '
        Me.txtBuyMonthlyAlimonyIncome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyMonthlyAlimonyIncome.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyMonthlyAlimonyIncome.Location = New System.Drawing.Point(519, 65)
        Me.txtBuyMonthlyAlimonyIncome.Name = "txtBuyMonthlyAlimonyIncome"
        Me.txtBuyMonthlyAlimonyIncome.Size = New System.Drawing.Size(109, 23)
        Me.txtBuyMonthlyAlimonyIncome.TabIndex = 2
        Me.txtBuyMonthlyAlimonyIncome.Text = "$0.00"
        Me.txtBuyMonthlyAlimonyIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBuyMonthlyGrossIncome
        '
        Me.txtBuyMonthlyGrossIncome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyMonthlyGrossIncome.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyMonthlyGrossIncome.Location = New System.Drawing.Point(519, 39)
        Me.txtBuyMonthlyGrossIncome.Name = "txtBuyMonthlyGrossIncome"
        Me.txtBuyMonthlyGrossIncome.Size = New System.Drawing.Size(109, 23)
        Me.txtBuyMonthlyGrossIncome.TabIndex = 1
        Me.txtBuyMonthlyGrossIncome.Text = "$0.00"
        Me.txtBuyMonthlyGrossIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBuyBankruptcy
        '
        Me.txtBuyBankruptcy.AcceptsTab = True
        Me.txtBuyBankruptcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyBankruptcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyBankruptcy.Location = New System.Drawing.Point(519, 13)
        Me.txtBuyBankruptcy.Name = "txtBuyBankruptcy"
        Me.txtBuyBankruptcy.Size = New System.Drawing.Size(109, 23)
        Me.txtBuyBankruptcy.TabIndex = 0
        Me.txtBuyBankruptcy.Text = "No"
        Me.txtBuyBankruptcy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Location = New System.Drawing.Point(239, 96)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(274, 16)
        Me.Label169.TabIndex = 52
        Me.Label169.Text = "Amount of other monthly income and source(s)"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.Black
        Me.Label154.Location = New System.Drawing.Point(286, 69)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(227, 16)
        Me.Label154.TabIndex = 51
        Me.Label154.Text = "Alimony, child support monthly income"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Location = New System.Drawing.Point(218, 43)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(295, 16)
        Me.Label153.TabIndex = 50
        Me.Label153.Text = "Applicants gross monthly income from employment"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Location = New System.Drawing.Point(77, 17)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(436, 16)
        Me.Label152.TabIndex = 49
        Me.Label152.Text = "Have you ever filed bankruptcy or is a proceeding in progress or expected ................................................................................."
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.txtBuyNearRel)
        Me.GroupBox2.Controls.Add(Me.txtBuyNearState)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.txtBuyNearPhone)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.txtBuyNearZip)
        Me.GroupBox2.Controls.Add(Me.txtBuyNearCity)
        Me.GroupBox2.Controls.Add(Me.txtBuyNearAddr)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Controls.Add(Me.txtBuyNearName)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(0, 327)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(863, 62)
        Me.GroupBox2.TabIndex = 37
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Nearest Reletive"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(749, 19)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 16)
        Me.Label41.TabIndex = 123
        Me.Label41.Text = "Relationship"
        '
        'txtBuyNearRel
        '
        Me.txtBuyNearRel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyNearRel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyNearRel.Location = New System.Drawing.Point(749, 35)
        Me.txtBuyNearRel.Name = "txtBuyNearRel"
        Me.txtBuyNearRel.Size = New System.Drawing.Size(109, 23)
        Me.txtBuyNearRel.TabIndex = 6
        '
        'txtBuyNearState
        '
        Me.txtBuyNearState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyNearState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyNearState.Location = New System.Drawing.Point(512, 35)
        Me.txtBuyNearState.Name = "txtBuyNearState"
        Me.txtBuyNearState.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyNearState.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(634, 19)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(96, 16)
        Me.Label33.TabIndex = 120
        Me.Label33.Text = "Phone Number"
        '
        'txtBuyNearPhone
        '
        Me.txtBuyNearPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyNearPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyNearPhone.Location = New System.Drawing.Point(634, 35)
        Me.txtBuyNearPhone.Name = "txtBuyNearPhone"
        Me.txtBuyNearPhone.Size = New System.Drawing.Size(109, 23)
        Me.txtBuyNearPhone.TabIndex = 5
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(558, 19)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 16)
        Me.Label34.TabIndex = 118
        Me.Label34.Text = "Postal"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(512, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(40, 16)
        Me.Label35.TabIndex = 117
        Me.Label35.Text = "State"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(400, 19)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(96, 16)
        Me.Label36.TabIndex = 116
        Me.Label36.Text = "City"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(168, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(192, 16)
        Me.Label37.TabIndex = 115
        Me.Label37.Text = "Address"
        '
        'txtBuyNearZip
        '
        Me.txtBuyNearZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyNearZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyNearZip.Location = New System.Drawing.Point(558, 35)
        Me.txtBuyNearZip.Name = "txtBuyNearZip"
        Me.txtBuyNearZip.Size = New System.Drawing.Size(70, 23)
        Me.txtBuyNearZip.TabIndex = 4
        '
        'txtBuyNearCity
        '
        Me.txtBuyNearCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyNearCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyNearCity.Location = New System.Drawing.Point(400, 35)
        Me.txtBuyNearCity.Name = "txtBuyNearCity"
        Me.txtBuyNearCity.Size = New System.Drawing.Size(104, 23)
        Me.txtBuyNearCity.TabIndex = 2
        '
        'txtBuyNearAddr
        '
        Me.txtBuyNearAddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyNearAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyNearAddr.Location = New System.Drawing.Point(166, 35)
        Me.txtBuyNearAddr.Name = "txtBuyNearAddr"
        Me.txtBuyNearAddr.Size = New System.Drawing.Size(228, 23)
        Me.txtBuyNearAddr.TabIndex = 1
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(8, 19)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(96, 16)
        Me.Label56.TabIndex = 48
        Me.Label56.Text = "First Name"
        '
        'txtBuyNearName
        '
        Me.txtBuyNearName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyNearName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyNearName.Location = New System.Drawing.Point(8, 35)
        Me.txtBuyNearName.Name = "txtBuyNearName"
        Me.txtBuyNearName.Size = New System.Drawing.Size(152, 23)
        Me.txtBuyNearName.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployerHLMonths2)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployerHLYears2)
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployerHLMonths1)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployerHLYears1)
        Me.GroupBox1.Controls.Add(Me.txtBuyCurEmployerHLMonths)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.txtBuyCurEmployerHLYears)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployerPhone2)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployer2)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployerZip2)
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployerState2)
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployerCity2)
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployerAddr2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployerPhone1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployer1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployerZip1)
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployerState1)
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployerCity1)
        Me.GroupBox1.Controls.Add(Me.txtBuyPrevEmployerAddr1)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtBuyCurEmployerPhone)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.txtBuyCurEmployer)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.txtBuyCurEmployerZip)
        Me.GroupBox1.Controls.Add(Me.txtBuyCurEmployerState)
        Me.GroupBox1.Controls.Add(Me.txtBuyCurEmployerCity)
        Me.GroupBox1.Controls.Add(Me.txtBuyCurEmployerAddr)
        Me.GroupBox1.Controls.Add(Me.txtBuyOccupation)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(0, 184)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(863, 143)
        Me.GroupBox1.TabIndex = 36
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Employment Information "
        '
        'txtBuyPrevEmployerHLMonths2
        '
        Me.txtBuyPrevEmployerHLMonths2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyPrevEmployerHLMonths2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyPrevEmployerHLMonths2.Location = New System.Drawing.Point(818, 117)
        Me.txtBuyPrevEmployerHLMonths2.Name = "txtBuyPrevEmployerHLMonths2"
        Me.txtBuyPrevEmployerHLMonths2.Size = New System.Drawing.Size(40, 23)
        Me.txtBuyPrevEmployerHLMonths2.TabIndex = 25
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
