' Builds an ActiveReports report whose layout, sections and controls come from a layout resource
' embedded in the assembly rather than from code. The constructor calls InitializeReport, which
' loads that layout and then fills every private field with a typed reference to a control.
' Sections are found by name, but controls are found by their position in each section's Controls
' collection. The field assignments therefore depend on the exact order and type of controls in
' the layout resource. Until InitializeReport has run, every field holds Nothing.
#Region " Option Statements "

Option Explicit On
Option Strict On

#End Region

#Region " Imports "

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.DataSources

#End Region

''' <summary>
''' Report class whose fields are filled only by InitializeReport; no field is filled anywhere else
''' in this class. Option Strict On is why each lookup below needs an explicit CType cast from the
''' generic section or control type.
''' </summary>
Public Class DealRecapSummary
#Region " Designer Generated Code "
    Inherits ActiveReport
    ''' <summary>
    ''' Public, so callers can reach the XML data source without casting DataSource themselves. It
    ''' stays Nothing until InitializeReport runs, and stays Nothing afterwards if the loaded layout
    ''' defines no data source.
    ''' </summary>
    Public ds As XMLDataSource = Nothing
    ''' <summary>
    ''' The three sections are declared WithEvents so section event handlers can be attached to
    ''' these fields. They are resolved by name in InitializeReport, so they keep working if the
    ''' layout reorders sections, but not if a section is renamed.
    ''' </summary>
    Private WithEvents PageHeader As PageHeader = Nothing
    Private WithEvents Detail As Detail = Nothing
    Private WithEvents PageFooter As PageFooter = Nothing
    ''' <summary>
    ''' The label and text box fields from here down mirror controls defined in the layout resource.
    ''' Their names come from that layout, so a name describes what was intended, not what the
    ''' control shows at run time.
    ''' </summary>
    Private Label As Label = Nothing
    Private Label1 As Label = Nothing
    Private txtTodaysDate As TextBox = Nothing
    Private Label2 As Label = Nothing
    Private Label3 As Label = Nothing
    Private txtBuyerInfoContactFirstName As TextBox = Nothing
    Private txtBuyerInfoContactLastName As TextBox = Nothing
    Private txtBuyerInfoAddress1 As TextBox = Nothing
    Private txtBuyerInfoAddress2 As TextBox = Nothing
    Private txtBuyerInfoCity As TextBox = Nothing
    Private txtBuyerInfoState As TextBox = Nothing
    Private txtBuyerInfoPostalCode As TextBox = Nothing
    ''' <summary>
    ''' These fields share the name of their own type. In the CType casts below, the second argument
    ''' is read in a type context, so it still means the control type and not this field.
    ''' </summary>
    Private TextBox As TextBox = Nothing
    Private TextBox1 As TextBox = Nothing
    Private TextBox2 As TextBox = Nothing
    Private TextBox3 As TextBox = Nothing
    Private TextBox4 As TextBox = Nothing
    Private TextBox5 As TextBox = Nothing
    Private TextBox6 As TextBox = Nothing
    ''' <summary>
    ''' Line controls take up their own positions in the Detail index sequence. Removing or adding
    ''' one in the layout shifts every later index.
    ''' </summary>
    Private Line As Line = Nothing
    Private txtBuyerInfoPhoneNumber As TextBox = Nothing
    Private txtBuyerInfoWorkPhone As TextBox = Nothing
    Private TextBox7 As TextBox = Nothing
    Private TextBox8 As TextBox = Nothing
    Private Label4 As Label = Nothing
    Private Label5 As Label = Nothing
    Private Label6 As Label = Nothing
    Private Label7 As Label = Nothing
    Private Label8 As Label = Nothing
    Private Label9 As Label = Nothing
    Private txtDealDataStockNumber As TextBox = Nothing
    Private txtVehicleInfoVinNumber As TextBox = Nothing
    Private txtVehicleInfoVehicleYear As TextBox = Nothing
    Private txtVehicleInfoMileageOut As TextBox = Nothing
    Private txtVehicleInfoLicense As TextBox = Nothing
    Private txtVehicleInfoMake As TextBox = Nothing
    Private txtVehicleInfoModel As TextBox = Nothing
    Private Line1 As Line = Nothing
    Private Label10 As Label = Nothing
    Private Label11 As Label = Nothing
    Private Label12 As Label = Nothing
    Private Label13 As Label = Nothing
    Private Label14 As Label = Nothing
    Private txtDealDataTAskingPrice As TextBox = Nothing
    Private txtDealDataVehProfit As TextBox = Nothing
    Private txtVehicleInfoPurchaseAmount As TextBox = Nothing
    Private txtVehicleInfoROTotals As TextBox = Nothing
    Private Label15 As Label = Nothing
    Private Label16 As Label = Nothing
    Private Label17 As Label = Nothing
    Private Label18 As Label = Nothing
    Private Label19 As Label = Nothing
    Private Label20 As Label = Nothing
    Private Label21 As Label = Nothing
    Private txtDealDataTradeIn1Profit As TextBox = Nothing
    Private txtDealDataTradeIn2Profit As TextBox = Nothing
    Private txtDealDataAccessoryProfit As TextBox = Nothing
    Private txtDealDataPaidOtherProfit As TextBox = Nothing
    Private txtDealDataAllowPaidOther As TextBox = Nothing
    Private txtTradeInValuesTrdACV1 As TextBox = Nothing
    Private txtTradeInValuesTrdACV2 As TextBox = Nothing
    Private txtTradeInValuesTrdAllowance1 As TextBox = Nothing
    Private txtTradeInValuesTrdAllowance2 As TextBox = Nothing
    Private txtDealDataTPaidOther As TextBox = Nothing
    Private txtDealDataTAssessories As TextBox = Nothing
    Private txtAccessoriesAccessCost As TextBox = Nothing
    Private Label22 As Label = Nothing
    Private Label23 As Label = Nothing
    Private Label24 As Label = Nothing
    Private Label25 As Label = Nothing
    Private Label26 As Label = Nothing
    Private Label27 As Label = Nothing
    Private Label28 As Label = Nothing
    Private txtDealDataTServiceCon1 As TextBox = Nothing
    Private txtDealDataTServiceCon2 As TextBox = Nothing
    Private txtDealDataTGAPIns As TextBox = Nothing
    Private txtDealDataAllowAHDisability As TextBox = Nothing
    Private txtDealDataAllowFinChrg As TextBox = Nothing
    Private txtDealDataAllowCreditLife As TextBox = Nothing
    Private txtDealDataAllowVehIns As TextBox = Nothing
    Private txtDealDataAllowGAPIns As TextBox = Nothing
    Private txtDealDataFinanceChargeProfit As TextBox = Nothing
    Private txtDealDataAHDisabilityProfit As TextBox = Nothing
    Private txtDealDataVehInsProfit As TextBox = Nothing
    Private txtDealDataSrvContract1Profit As TextBox = Nothing
    Private txtDealDataSrvContract2Profit As TextBox = Nothing
    Private txtDealDataGAPInsProfit As TextBox = Nothing
    Private txtDealDataCreditLifeProfit As TextBox = Nothing
    Private txtServiceContract1ContractCost As TextBox = Nothing
    Private txtDealDataTotalFinanceCharge As TextBox = Nothing
    Private txtDealDataTVehIns As TextBox = Nothing
    Private txtServiceContract2ContractCost As TextBox = Nothing
    Private txtCreditDisabilityDisAmt As TextBox = Nothing
    Private txtCreditDisabilityDisCredit As TextBox = Nothing
    Private Label29 As Label = Nothing
    Private Label30 As Label = Nothing
    Private Label31 As Label = Nothing
    Private Label32 As Label = Nothing
    Private Label33 As Label = Nothing
    Private Label34 As Label = Nothing
    Private Label35 As Label = Nothing
    Private Line2 As Line = Nothing
    Private Line3 As Line = Nothing
    Private txtDealDataFrontEndVehGross As TextBox = Nothing
    Private txtDealDataFrontEndCommGross As TextBox = Nothing
    Private txtDealDataFrontEndSalesGross As TextBox = Nothing
    Private Label36 As Label = Nothing
    Private Label37 As Label = Nothing
    Private Line4 As Line = Nothing
    Private Label38 As Label = Nothing
    Private Label39 As Label = Nothing
    Private Label40 As Label = Nothing
    Private txtDealDataBackEndFIGross As TextBox = Nothing
    Private txtDealDataBackEndReserve As TextBox = Nothing
    Private txtDealDataBackEndTotalGross As TextBox = Nothing
    Private txtDealDataBackEndGrossProfit As TextBox = Nothing
    Private txtVehicleInfoDealerPack As TextBox = Nothing
    Private txtDealDataDealRecapBankDiscount As TextBox = Nothing
    Private txtDealDataTOfficiaFees As TextBox = Nothing
    Private Line5 As Line = Nothing
    ''' <summary>
    ''' Runs the layout load as part of construction, so a new instance is ready to bind and run
    ''' with no extra setup. Any failure in InitializeReport surfaces as an exception from New.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub
    ''' <summary>
    ''' Public and callable again after construction. Each call reloads the layout and reassigns
    ''' every field from the newly loaded sections, so references taken before a second call can
    ''' point at controls that are no longer in the report.
    ''' </summary>
    Public Sub InitializeReport()
        ' Loads the layout from a manifest resource in the assembly that defines this report's
        ' runtime type. The string must match the embedded resource's full name, default namespace
        ' included. If it does not, no layout is loaded and the section lookups that follow fail.
        Me.LoadLayout(Me.GetType, "TorvoDex.DealRecapSummary.rpx")
        ' CType of a Nothing DataSource gives Nothing. If the layout sets a data source of some
        ' other type, the cast throws InvalidCastException before any section or control field is
        ' assigned.
        ds = CType(Me.DataSource, XMLDataSource)
        ' The section names used here must match the names stored in the layout. Each lookup must
        ' succeed before the index-based control lookups further down can run.
        PageHeader = CType(Me.Sections("PageHeader"), PageHeader)
        Detail = CType(Me.Sections("Detail"), Detail)
        PageFooter = CType(Me.Sections("PageFooter"), PageFooter)
        ' The page header must hold at least three controls: two labels followed by a text box, in
        ' that order. With fewer, the third lookup fails on its index; a different control type at
        ' any slot throws an invalid cast.
        Label = CType(PageHeader.Controls(0), Label)
        Label1 = CType(PageHeader.Controls(1), Label)
        txtTodaysDate = CType(PageHeader.Controls(2), TextBox)
        ' The Detail section lookups run from index 0 to 116 without a gap, so the layout must
        ' hold at least 117 Detail controls. For example, swapping a label and a text box in the
        ' designer leaves the count unchanged but makes the cast at the first changed slot throw.
        Label2 = CType(Detail.Controls(0), Label)
        Label3 = CType(Detail.Controls(1), Label)
        txtBuyerInfoContactFirstName = CType(Detail.Controls(2), TextBox)
        txtBuyerInfoContactLastName = CType(Detail.Controls(3), TextBox)
        txtBuyerInfoAddress1 = CType(Detail.Controls(4), TextBox)
        txtBuyerInfoAddress2 = CType(Detail.Controls(5), TextBox)
        txtBuyerInfoCity = CType(Detail.Controls(6), TextBox)
        txtBuyerInfoState = CType(Detail.Controls(7), TextBox)
        txtBuyerInfoPostalCode = CType(Detail.Controls(8), TextBox)
        ' Indices 9 to 15 are seven text boxes in a row. Moving one of them in the layout does not
        ' break these lines as long as a text box still sits at each slot. It only silently
        ' changes which control each field refers to.
        TextBox = CType(Detail.Controls(9), TextBox)
        TextBox1 = CType(Detail.Controls(10), TextBox)
        TextBox2 = CType(Detail.Controls(11), TextBox)
        TextBox3 = CType(Detail.Controls(12), TextBox)
        TextBox4 = CType(Detail.Controls(13), TextBox)
        TextBox5 = CType(Detail.Controls(14), TextBox)
        TextBox6 = CType(Detail.Controls(15), TextBox)
        ' A Line object at index 16 separates the two runs of text boxes. The layout must have a
        ' line here, not a label or text box, or this cast fails.
        Line = CType(Detail.Controls(16), Line)
        txtBuyerInfoPhoneNumber = CType(Detail.Controls(17), TextBox)
        txtBuyerInfoWorkPhone = CType(Detail.Controls(18), TextBox)
        TextBox7 = CType(Detail.Controls(19), TextBox)
        TextBox8 = CType(Detail.Controls(20), TextBox)
        Label4 = CType(Detail.Controls(21), Label)
        Label5 = CType(Detail.Controls(22), Label)
        Label6 = CType(Detail.Controls(23), Label)
        Label7 = CType(Detail.Controls(24), Label)
        Label8 = CType(Detail.Controls(25), Label)
        Label9 = CType(Detail.Controls(26), Label)
        ' Seven text boxes at indices 27 to 33, followed by a line at 34. This is the same pattern
        ' of a group of values closed by a separator line.
        txtDealDataStockNumber = CType(Detail.Controls(27), TextBox)
        txtVehicleInfoVinNumber = CType(Detail.Controls(28), TextBox)
        txtVehicleInfoVehicleYear = CType(Detail.Controls(29), TextBox)
        txtVehicleInfoMileageOut = CType(Detail.Controls(30), TextBox)
        txtVehicleInfoLicense = CType(Detail.Controls(31), TextBox)
        txtVehicleInfoMake = CType(Detail.Controls(32), TextBox)
        txtVehicleInfoModel = CType(Detail.Controls(33), TextBox)
        Line1 = CType(Detail.Controls(34), Line)
        Label10 = CType(Detail.Controls(35), Label)
        Label11 = CType(Detail.Controls(36), Label)
        Label12 = CType(Detail.Controls(37), Label)
        Label13 = CType(Detail.Controls(38), Label)
        Label14 = CType(Detail.Controls(39), Label)
        ' Four consecutive text boxes at 40 to 43, after five labels at 35 to 39. A later label or
        ' text box keeps its meaning only while every slot before it is preserved.
        txtDealDataTAskingPrice = CType(Detail.Controls(40), TextBox)
        txtDealDataVehProfit = CType(Detail.Controls(41), TextBox)
        txtVehicleInfoPurchaseAmount = CType(Detail.Controls(42), TextBox)
        txtVehicleInfoROTotals = CType(Detail.Controls(43), TextBox)
        Label15 = CType(Detail.Controls(44), Label)
        Label16 = CType(Detail.Controls(45), Label)
        Label17 = CType(Detail.Controls(46), Label)
        Label18 = CType(Detail.Controls(47), Label)
        Label19 = CType(Detail.Controls(48), Label)
        Label20 = CType(Detail.Controls(49), Label)
        Label21 = CType(Detail.Controls(50), Label)
        txtDealDataTradeIn1Profit = CType(Detail.Controls(51), TextBox)
        txtDealDataTradeIn2Profit = CType(Detail.Controls(52), TextBox)
        txtDealDataAccessoryProfit = CType(Detail.Controls(53), TextBox)
        txtDealDataPaidOtherProfit = CType(Detail.Controls(54), TextBox)
        txtDealDataAllowPaidOther = CType(Detail.Controls(55), TextBox)
        txtTradeInValuesTrdACV1 = CType(Detail.Controls(56), TextBox)
        txtTradeInValuesTrdACV2 = CType(Detail.Controls(57), TextBox)
        txtTradeInValuesTrdAllowance1 = CType(Detail.Controls(58), TextBox)
        txtTradeInValuesTrdAllowance2 = CType(Detail.Controls(59), TextBox)
        txtDealDataTPaidOther = CType(Detail.Controls(60), TextBox)
        txtDealDataTAssessories = CType(Detail.Controls(61), TextBox)
        txtAccessoriesAccessCost = CType(Detail.Controls(62), TextBox)
        ' Seven labels at 63 to 69, then text boxes from 70 through 90 with no other control
        ' between them. Inserting a control anywhere in the layout shifts this whole run.
        Label22 = CType(Detail.Controls(63), Label)
        Label23 = CType(Detail.Controls(64), Label)
        Label24 = CType(Detail.Controls(65), Label)
        Label25 = CType(Detail.Controls(66), Label)
        Label26 = CType(Detail.Controls(67), Label)
        Label27 = CType(Detail.Controls(68), Label)
        Label28 = CType(Detail.Controls(69), Label)
        txtDealDataTServiceCon1 = CType(Detail.Controls(70), TextBox)
        txtDealDataTServiceCon2 = CType(Detail.Controls(71), TextBox)
        txtDealDataTGAPIns = CType(Detail.Controls(72), TextBox)
        txtDealDataAllowAHDisability = CType(Detail.Controls(73), TextBox)
        txtDealDataAllowFinChrg = CType(Detail.Controls(74), TextBox)
        txtDealDataAllowCreditLife = CType(Detail.Controls(75), TextBox)
        txtDealDataAllowVehIns = CType(Detail.Controls(76), TextBox)
        txtDealDataAllowGAPIns = CType(Detail.Controls(77), TextBox)
        txtDealDataFinanceChargeProfit = CType(Detail.Controls(78), TextBox)
        txtDealDataAHDisabilityProfit = CType(Detail.Controls(79), TextBox)
        txtDealDataVehInsProfit = CType(Detail.Controls(80), TextBox)
        txtDealDataSrvContract1Profit = CType(Detail.Controls(81), TextBox)
        txtDealDataSrvContract2Profit = CType(Detail.Controls(82), TextBox)
        txtDealDataGAPInsProfit = CType(Detail.Controls(83), TextBox)
        txtDealDataCreditLifeProfit = CType(Detail.Controls(84), TextBox)
        ' Service contract, finance charge, vehicle insurance and credit disability text boxes are
        ' interleaved by position here. Their order follows the layout's control order, not any
        ' grouping by subject.
        txtServiceContract1ContractCost = CType(Detail.Controls(85), TextBox)
        txtDealDataTotalFinanceCharge = CType(Detail.Controls(86), TextBox)
        txtDealDataTVehIns = CType(Detail.Controls(87), TextBox)
        txtServiceContract2ContractCost = CType(Detail.Controls(88), TextBox)
        txtCreditDisabilityDisAmt = CType(Detail.Controls(89), TextBox)
        txtCreditDisabilityDisCredit = CType(Detail.Controls(90), TextBox)
        Label29 = CType(Detail.Controls(91), Label)
        Label30 = CType(Detail.Controls(92), Label)
        Label31 = CType(Detail.Controls(93), Label)
        Label32 = CType(Detail.Controls(94), Label)
        Label33 = CType(Detail.Controls(95), Label)
        Label34 = CType(Detail.Controls(96), Label)
        Label35 = CType(Detail.Controls(97), Label)
        ' Two lines back to back at 98 and 99, after seven labels at 91 to 97. Both slots must
        ' hold Line controls.
        Line2 = CType(Detail.Controls(98), Line)
        Line3 = CType(Detail.Controls(99), Line)
        ' Text boxes at 100 to 102, labels at 103 and 104, and a line at 105 follow in that order.
        ' Each slot must match its declared type for the cast to succeed.
        txtDealDataFrontEndVehGross = CType(Detail.Controls(100), TextBox)
        txtDealDataFrontEndCommGross = CType(Detail.Controls(101), TextBox)
        txtDealDataFrontEndSalesGross = CType(Detail.Controls(102), TextBox)
        Label36 = CType(Detail.Controls(103), Label)
        Label37 = CType(Detail.Controls(104), Label)
        Line4 = CType(Detail.Controls(105), Line)
        Label38 = CType(Detail.Controls(106), Label)
        Label39 = CType(Detail.Controls(107), Label)
        Label40 = CType(Detail.Controls(108), Label)
        ' Seven text boxes at 109 to 115 end the value fields, after three labels at 106 to 108.
        txtDealDataBackEndFIGross = CType(Detail.Controls(109), TextBox)
        txtDealDataBackEndReserve = CType(Detail.Controls(110), TextBox)
        txtDealDataBackEndTotalGross = CType(Detail.Controls(111), TextBox)
        txtDealDataBackEndGrossProfit = CType(Detail.Controls(112), TextBox)
        txtVehicleInfoDealerPack = CType(Detail.Controls(113), TextBox)
        txtDealDataDealRecapBankDiscount = CType(Detail.Controls(114), TextBox)
        txtDealDataTOfficiaFees = CType(Detail.Controls(115), TextBox)
        ' Index 116 is the last lookup, and it must hold a Line. Extra controls after it stay in
        ' the section and still render, but no field refers to them.
        Line5 = CType(Detail.Controls(116), Line)
    End Sub
#End Region

End Class
