' Declares the fields of a Windows Forms form for editing a deal. There are two groups: CalvaLia
' objects that hold the deal record and each of its parts, and the controls that show them across
' nested tab pages. The object fields (cDeal, cBuyer, cCoBuyer, cVeh and the fee, warranty,
' trade-in and insurance holders) are Friend, so any code in the same assembly can read or replace
' them, and each starts as Nothing. The controls are declared WithEvents, so frmDeals methods can
' wire their events with Handles clauses. Importing CalvaLia classes such as csVehicle and
' csDealMain brings their shared members and nested types into scope without qualification.
Imports CalvaLia
Imports CalvaLia.csVehicle
Imports CalvaLia.csBuyer
Imports CalvaLia.csDealML
Imports CalvaLia.csDealMain
Imports CalvaLia.csVehicleTypes
Imports System.Data.SqlClient
Partial Public Class frmDeals
    Inherits System.Windows.Forms.Form
#Region "Build classes and forms"

#Region "Declaration"
    ''' <summary>
    ''' Dim at class level makes this string Private to frmDeals, and it starts as Nothing rather
    ''' than an empty string, so code concatenating or executing it must assign it first.
    ''' </summary>
    Dim sSQL As String
    ''' <summary>
    ''' Being Shared, this holds one frmDeals reference common to every instance of the form rather
    ''' than one per instance. Being Private, only members of frmDeals can read or set it, and it
    ''' stays Nothing until some member assigns it.
    ''' </summary>
    Private Shared m_GlobalForm As frmDeals
    'Sheet objects
    Friend cDeal As csDealMain
    ''' <summary>
    ''' The buyer and co-buyer use the same csBuyer type, so only the field they are stored in tells
    ''' the two parties apart. Both are Nothing until assigned, so member access on either before
    ''' then throws NullReferenceException.
    ''' </summary>
    Friend cBuyer As csBuyer
    ''' <summary>
    ''' Because cCoBuyer shares csBuyer with cBuyer, one instance must not be assigned to both
    ''' fields, or edits made through one field show up through the other.
    ''' </summary>
    Friend cCoBuyer As csBuyer
    ''' <summary>
    ''' Holds the csVehicle object; like the other sheet objects it is a reference field, so
    ''' assigning it points the form at another vehicle object rather than copying values.
    ''' </summary>
    Friend cVeh As csVehicle
    ''' <summary>
    ''' The field name keeps the spelling cOffialFees, which matches the txtOffialFees text box
    ''' declared further down; searches for the usual spelling will miss both.
    ''' </summary>
    Friend cOffialFees As csDealOfficialFees
    Friend cSellerFees As csDealSellerFees
    Friend cCreditLife As csDealCreditLife
    ''' <summary>
    ''' Two separate csDealWarranties fields give the deal room for exactly two service contracts,
    ''' matching the txtServiceContract1 and txtServiceContract2 text boxes.
    ''' </summary>
    Friend cServiceContract1 As csDealWarranties
    Friend cServiceContract2 As csDealWarranties
    ''' <summary>
    ''' cDealTrades is typed csDealTradeIns, one field for the trade-in side of the deal, alongside
    ''' the txtTradeIns, txtPayOff and txtNetTrade boxes.
    ''' </summary>
    Friend cDealTrades As csDealTradeIns
    ''' <summary>
    ''' Vehicle insurance and GAP insurance use different types, csDealInsurance and csDealGAPIns,
    ''' so the two cannot be swapped or stored in one field.
    ''' </summary>
    Friend cVehIns As csDealInsurance
    Friend cGapIns As csDealGAPIns
#End Region


#End Region

#Region "Deals"
    ''' <summary>
    ''' The field name keeps the spelling ucLoanFrequincy. As an Infragistics UltraCombo it is a
    ''' drop-down that can show multi-column rows.
    ''' </summary>
    Friend WithEvents ucLoanFrequincy As Infragistics.Win.UltraWinGrid.UltraCombo
    ''' <summary>
    ''' Two DateTimePicker controls always hold a DateTime value, so these dates cannot be blank the
    ''' way a text box can be.
    ''' </summary>
    Friend WithEvents dtFirstDue As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtSalesDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdRemoveCoBuyer As System.Windows.Forms.Button
    ''' <summary>
    ''' MaskedTextBox limits keyed input to the pattern in its Mask property. The buyer's office and
    ''' phone numbers therefore arrive in one fixed layout, possibly with prompt characters where
    ''' digits were skipped.
    ''' </summary>
    Friend WithEvents tblBuyConOffice As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tblBuyConPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtCoBuyOffice As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtCoBuyPhone As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' Buttons are declared WithEvents so a method with Handles cmdCreditAppBuyer.Click can
    ''' respond. Renaming the field without updating that clause breaks compilation.
    ''' </summary>
    Friend WithEvents cmdCreditAppBuyer As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' The buyer, co-buyer and spouse SSN fields are all MaskedTextBox controls. Each value should
    ''' be read through Text, whose content depends on the mask's TextMaskFormat setting.
    ''' </summary>
    Friend WithEvents tblBuyConSSN As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtCoBuySSN As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tblBuySpouseSSN As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' Separate scan buttons for the buyer and the co-buyer license let each handler fill only its
    ''' own party's fields.
    ''' </summary>
    Friend WithEvents cmdScanBuyerLicense As System.Windows.Forms.Button
    Friend WithEvents cmdVehRecon As System.Windows.Forms.Button
    Friend WithEvents cmdScanCoBuyerLicense As System.Windows.Forms.Button
#End Region

    ''' <summary>
    ''' This IContainer can track components such as imgTabs so they are disposed along with the
    ''' form. It does not itself hold the controls declared below.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' An ImageList supplies images that controls look up by index or key. Removing or reordering
    ''' its images changes what any control bound to it displays.
    ''' </summary>
    Friend WithEvents imgTabs As System.Windows.Forms.ImageList
    ''' <summary>
    ''' NicePanel comes from the PureComponents library; npDeal and the other np panels are
    ''' containers, so their child controls move and hide with them.
    ''' </summary>
    Friend WithEvents npDeal As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' utDeals is an Infragistics UltraTabControl. Its UltraTabSharedControlsPage1 holds controls
    ''' that appear on every tab, while each UltraTabPageControl holds the controls of one tab only.
    ''' </summary>
    Friend WithEvents utDeals As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ndDealInfo As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtDealAddOn and txtDealAPR are plain TextBox controls that accept any characters. Code
    ''' converting their text to numbers cannot assume the input is numeric or non-empty.
    ''' </summary>
    Friend WithEvents txtDealAddOn As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtDealAPR As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' txtDealType is also a plain TextBox, so the deal type is free text here rather than a value
    ''' picked from a fixed list.
    ''' </summary>
    Friend WithEvents txtDealType As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    ''' <summary>
    ''' utCustomer is a second UltraTabControl with its own shared page,
    ''' UltraTabSharedControlsPage2. Controls placed there show on every customer tab, not on the
    ''' utDeals tabs.
    ''' </summary>
    Friend WithEvents utCustomer As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents npCustomer As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents UltraTabPageControl7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' npCoBuyer is the panel for the co-buyer's data, matching the txtCoBuy fields and the
    ''' cmdRemoveCoBuyer button.
    ''' </summary>
    Friend WithEvents npCoBuyer As PureComponents.NicePanel.NicePanel
    Friend WithEvents UltraTabPageControl8 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents npVehicleInfo As PureComponents.NicePanel.NicePanel
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    ''' <summary>
    ''' npDealStructure sits with the many numbered labels below. Labels cannot be edited by the
    ''' user, so figures shown in them can only be changed by code.
    ''' </summary>
    Friend WithEvents npDealStructure As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The lbl-named payment labels show results of the deal, such as payment count, first due
    ''' date, payment amounts, total sale price and total payments. Only code sets them.
    ''' </summary>
    Friend WithEvents lblPaymentsOf As System.Windows.Forms.Label
    Friend WithEvents lblFirstPaymentDue As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents lblPaymentAmountFinal As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents lblPaymentAmount As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents lblTotalSalePrice As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents lblTotalPayments As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblTotalCostDown and lblTotalCost are display-only totals and, like every Label, hold text,
    ''' so any arithmetic must parse that text back into a number.
    ''' </summary>
    Friend WithEvents lblTotalCostDown As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents lblTotalCost As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' UltraTabControl1 has its own shared page, UltraTabSharedControlsPage3, separate from the
    ''' shared pages of utDeals and utCustomer.
    ''' </summary>
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage3 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl9 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents NicePanel5 As PureComponents.NicePanel.NicePanel
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' TextBox125, TextBox133 and TextBox134 carry only generic names, so their role shows only
    ''' through the group boxes that contain them.
    ''' </summary>
    Friend WithEvents TextBox125 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents UltraTabPageControl10 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents NicePanel6 As PureComponents.NicePanel.NicePanel
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtSellerFees, txtOffialFees and txtVehicleInsurance are plain TextBox controls that sit
    ''' beside the cSellerFees, cOffialFees and cVehIns objects. Nothing in the declarations binds a
    ''' box to its object.
    ''' </summary>
    Friend WithEvents txtSellerFees As System.Windows.Forms.TextBox
    Friend WithEvents txtOffialFees As System.Windows.Forms.TextBox
    Friend WithEvents txtVehicleInsurance As System.Windows.Forms.TextBox
    Friend WithEvents txtVehicleInformation As System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtStockNumber is free text; lookups by stock number that use it must handle surrounding
    ''' spaces and empty input.
    ''' </summary>
    Friend WithEvents txtStockNumber As System.Windows.Forms.TextBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' The co-buyer's license, email and address fields are plain TextBox controls, unlike the
    ''' co-buyer phone and SSN, which are masked.
    ''' </summary>
    Friend WithEvents txtCoBuyDLNo As System.Windows.Forms.TextBox
    Friend WithEvents txtCoBuyEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtCoBuyCurPostal As System.Windows.Forms.TextBox
    Friend WithEvents txtCoBuyCurState As System.Windows.Forms.TextBox
    Friend WithEvents txtCoBuyCurCity As System.Windows.Forms.TextBox
    Friend WithEvents txtCoBuyCurAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCoBuyCurAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCoBuyLast As System.Windows.Forms.TextBox
    Friend WithEvents txtCoBuyFirst As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The vehicle fields are plain TextBox controls, so year, mileage and cylinders are stored as
    ''' text. txtVehFueldType keeps its spelling.
    ''' </summary>
    Friend WithEvents txtVehDriveTrain As System.Windows.Forms.TextBox
    Friend WithEvents txtVehEngine As System.Windows.Forms.TextBox
    Friend WithEvents txtVehFueldType As System.Windows.Forms.TextBox
    Friend WithEvents txtVehTrans As System.Windows.Forms.TextBox
    Friend WithEvents txtVehCylinders As System.Windows.Forms.TextBox
    Friend WithEvents txtVehLicense As System.Windows.Forms.TextBox
    Friend WithEvents txtVehMileIn As System.Windows.Forms.TextBox
    Friend WithEvents txtVehTrimColor As System.Windows.Forms.TextBox
    Friend WithEvents txtVehExColor As System.Windows.Forms.TextBox
    Friend WithEvents txtVehBodyStyle As System.Windows.Forms.TextBox
    Friend WithEvents txtVehModel As System.Windows.Forms.TextBox
    Friend WithEvents txtVehMake As System.Windows.Forms.TextBox
    Friend WithEvents txtVehYear As System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtVehVIN accepts any length or characters; no mask limits it to a set format.
    ''' </summary>
    Friend WithEvents txtVehVIN As System.Windows.Forms.TextBox
    ''' <summary>
    ''' lblDealStatus is a Label, so the user cannot edit the deal status shown on the form.
    ''' </summary>
    Friend WithEvents lblDealStatus As System.Windows.Forms.Label
    ''' <summary>
    ''' txtToWhom and txtLienHolder are free-text boxes for the lien side of the deal.
    ''' </summary>
    Friend WithEvents txtToWhom As System.Windows.Forms.TextBox
    Friend WithEvents txtLienHolder As System.Windows.Forms.TextBox
    Friend WithEvents txtCreditDisability As System.Windows.Forms.TextBox
    Friend WithEvents txtServiceContract2 As System.Windows.Forms.TextBox
    Friend WithEvents txtServiceContract1 As System.Windows.Forms.TextBox
    Friend WithEvents txtNetTrade As System.Windows.Forms.TextBox
    Friend WithEvents txtPayOff As System.Windows.Forms.TextBox
    Friend WithEvents txtTradeIns As System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtDeferredDown, txtAccessories and txtRefference (its spelling kept) are user-editable,
    ''' unlike the lblTotDeffered label that shows the deferred total.
    ''' </summary>
    Friend WithEvents txtDeferredDown As System.Windows.Forms.TextBox
    Friend WithEvents txtAccessories As System.Windows.Forms.TextBox
    Friend WithEvents txtRefference As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Sales tax amount, tax county and tax percent are three separate free-text boxes, so nothing
    ''' in these declarations keeps the amount in step with the percent.
    ''' </summary>
    Friend WithEvents txtSalesTaxAmt As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxCounty As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxPercent As System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtFinanceAmt, txtPaymentFinalAmt and txtPaymentAmt can be edited, while lblAmtFinianced,
    ''' lblPaymentAmount and lblPaymentAmountFinal display related figures read-only.
    ''' </summary>
    Friend WithEvents txtFinanceAmt As System.Windows.Forms.TextBox
    Friend WithEvents txtPaymentFinalAmt As System.Windows.Forms.TextBox
    Friend WithEvents txtPaymentAmt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These labels show totals and rates, including official fees, insurance, down payment, cash
    ''' price, finance charge, APR and life and disability amounts. The names lblAmtFinianced and
    ''' lblTotDeffered keep their spellings.
    ''' </summary>
    Friend WithEvents lblTotalOffFees As System.Windows.Forms.Label
    Friend WithEvents lblTotalIns As System.Windows.Forms.Label
    Friend WithEvents lblTotalDown As System.Windows.Forms.Label
    Friend WithEvents lblTotalCashPrice As System.Windows.Forms.Label
    Friend WithEvents lblFinCharge As System.Windows.Forms.Label
    Friend WithEvents lblVehIns As System.Windows.Forms.Label
    Friend WithEvents lblAPR As System.Windows.Forms.Label
    Friend WithEvents lblDisability As System.Windows.Forms.Label
    Friend WithEvents lblAddOn As System.Windows.Forms.Label
    Friend WithEvents lblJointLife As System.Windows.Forms.Label
    Friend WithEvents lblAmtFinianced As System.Windows.Forms.Label
    Friend WithEvents lblSingleLife As System.Windows.Forms.Label
    Friend WithEvents lblCashDown As System.Windows.Forms.Label
    Friend WithEvents lblMFRRebates As System.Windows.Forms.Label
    Friend WithEvents lblTotDeffered As System.Windows.Forms.Label
    Friend WithEvents lblNetTrades As System.Windows.Forms.Label
    Friend WithEvents lblPayOff As System.Windows.Forms.Label
    Friend WithEvents lblTradeIns As System.Windows.Forms.Label
    ''' <summary>
    ''' These two labels carry the buyer and stock details in the deal header area, separate from
    ''' the editable fields they would describe.
    ''' </summary>
    Friend WithEvents lblDealDetailsBuyer As System.Windows.Forms.Label
    Friend WithEvents lblDealDetailsStock As System.Windows.Forms.Label

End Class
