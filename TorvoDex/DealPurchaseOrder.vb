' Builds a report whose layout is read from an embedded layout resource, then ties named fields to
' controls found by position in that layout. The constructor runs InitializeReport, which loads
' the layout, caches the data source, looks up the three sections by name and then fills the
' control fields from the page header's and detail section's control collections in a fixed index
' order. The fields and the layout share one contract: the order of controls in the resource must
' match the indexes used here, or a field points at the wrong control or its assignment fails at
' run time. With Option Strict Off, the untyped section and control lookups can be assigned to
' typed fields without explicit casts, so a type mismatch only shows up when the assignment runs.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

''' <summary>
''' Derives from ActiveReport, so LoadLayout, Sections, DataSource and the section event model come
''' from the base class; this class adds the wiring of fields to layout controls.
''' </summary>
Public Class DealPurchaseOrder
    Inherits DataDynamics.ActiveReports.ActiveReport
    ''' <summary>
    ''' The base constructor runs first, then VB runs the field initializers, then InitializeReport,
    ''' so the "= Nothing" initializers cannot overwrite what InitializeReport assigns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub
    ''' <summary>
    ''' Public, so code outside the class can reach the object the report reads data from; it is
    ''' Nothing if DataSource is Nothing after the layout loads.
    ''' </summary>
    Public ds As DataDynamics.ActiveReports.DataSources.OleDBDataSource = Nothing
    ''' <summary>
    ''' WithEvents lets methods attach to these sections' events with Handles clauses; the sections
    ''' themselves are taken from Sections by name in InitializeReport.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    ''' <summary>
    ''' Every control field stays Nothing until this runs. The order of steps matters: LoadLayout
    ''' creates the sections and controls that each later lookup reads, so moving a lookup above it
    ''' would not find them.
    ''' </summary>
    Public Sub InitializeReport()
        ' Reads the layout from a resource embedded in this type's assembly; the string must match
        ' the resource's full name, namespace prefix included, so renaming or moving the .rpx file
        ' means changing this string too.
        Me.LoadLayout(Me.GetType, "TorvoDex.DealPurchaseOrder.rpx")
        ' Taken after LoadLayout so it sees a data source defined in the layout; under Option
        ' Strict Off the implicit narrowing to OleDBDataSource throws InvalidCastException at run
        ' time if the source is of another type.
        ds = DataSource
        ' Section names are matched as strings and must equal the names given in the layout.
        Me.PageHeader = Me.Sections("PageHeader")
        Me.Detail = Me.Sections("Detail")
        Me.PageFooter = Me.Sections("PageFooter")
        ' Controls are bound by position, not by name: index 0 here is the page header's first
        ' control in layout order. Adding, removing or reordering controls in the layout shifts
        ' these indexes, so each one must be rechecked after a layout edit.
        Me.Label55 = PageHeader.Controls(0)
        ' The detail bindings use indexes 0 to 129 in layout order. For example, if a control were
        ' inserted in the layout just before the VIN box, Controls(17) would return the new
        ' control, and txtVinNumber and each field after it would be bound one place off, or fail
        ' to cast where a Label field now meets a TextBox or Line.
        Me.txtBuyerFirst = Detail.Controls(0)
        Me.txtBuyerLast = Detail.Controls(1)
        Me.txtBuyerAddr = Detail.Controls(2)
        Me.txtBuyerCity = Detail.Controls(3)
        Me.txtBuyerState = Detail.Controls(4)
        Me.txtBuyerZip = Detail.Controls(5)
        Me.txtBuyerPhone = Detail.Controls(6)
        Me.txtBuyerWork = Detail.Controls(7)
        Me.txtCoBuyerFirst = Detail.Controls(8)
        Me.txtCoBuyerLast = Detail.Controls(9)
        Me.txtCoBuyerAddr = Detail.Controls(10)
        Me.txtCoBuyerCity = Detail.Controls(11)
        Me.txtCoBuyerState = Detail.Controls(12)
        Me.txtCoBuyerZip = Detail.Controls(13)
        Me.txtCoBuyerPhone = Detail.Controls(14)
        Me.txtCoBuyerWork = Detail.Controls(15)
        Me.txtStockNumber = Detail.Controls(16)
        Me.txtVinNumber = Detail.Controls(17)
        Me.txtVehicleYear = Detail.Controls(18)
        Me.txtMake = Detail.Controls(19)
        Me.txtModel = Detail.Controls(20)
        Me.txtMileageOut = Detail.Controls(21)
        Me.txtLicense = Detail.Controls(22)
        Me.txtTAskingPrice = Detail.Controls(23)
        Me.txtTAssessories = Detail.Controls(24)
        Me.txtDocFee = Detail.Controls(25)
        Me.txtDealerSmog = Detail.Controls(26)
        Me.txtTTax = Detail.Controls(27)
        Me.txtTService = Detail.Controls(28)
        Me.txtTPaidOther = Detail.Controls(29)
        Me.txtTTradeIns = Detail.Controls(30)
        Me.txtTNetTrade = Detail.Controls(31)
        Me.txtTTradePayOff = Detail.Controls(32)
        Me.txtTDefeeredDown = Detail.Controls(33)
        Me.txtTCashDown = Detail.Controls(34)
        Me.txtTMFRRebates = Detail.Controls(35)
        Me.txtTDown = Detail.Controls(36)
        ' Bindings follow layout order, not meaning: txtLicenseFee at 37 comes after the
        ' down-payment boxes, so a new binding belongs at its index position rather than beside
        ' similarly named fields.
        Me.txtLicenseFee = Detail.Controls(37)
        Me.txtRegistrationFee = Detail.Controls(38)
        Me.txtTitleFee = Detail.Controls(39)
        Me.txtFilingFee = Detail.Controls(40)
        Me.txtTireWasteFee = Detail.Controls(41)
        Me.txtFeeTotal = Detail.Controls(42)
        Me.txtSmogCert = Detail.Controls(43)
        Me.txtTSales = Detail.Controls(44)
        Me.txtTBalance = Detail.Controls(45)
        ' From index 46 on, labels, lines and text boxes are mixed, so each field's declared type
        ' must match the control at its index; a Label field given a Line control fails when its
        ' assignment runs.
        Me.Label2 = Detail.Controls(46)
        Me.Label3 = Detail.Controls(47)
        Me.Line = Detail.Controls(48)
        Me.Label4 = Detail.Controls(49)
        Me.Label5 = Detail.Controls(50)
        Me.Label6 = Detail.Controls(51)
        Me.Label7 = Detail.Controls(52)
        Me.Label8 = Detail.Controls(53)
        Me.Label9 = Detail.Controls(54)
        Me.Line1 = Detail.Controls(55)
        Me.Label = Detail.Controls(56)
        Me.Label1 = Detail.Controls(57)
        Me.Label10 = Detail.Controls(58)
        Me.Label11 = Detail.Controls(59)
        Me.Label12 = Detail.Controls(60)
        Me.Label13 = Detail.Controls(61)
        Me.Label14 = Detail.Controls(62)
        Me.Label15 = Detail.Controls(63)
        Me.Label16 = Detail.Controls(64)
        Me.Label17 = Detail.Controls(65)
        Me.Label18 = Detail.Controls(66)
        Me.Label19 = Detail.Controls(67)
        Me.Line2 = Detail.Controls(68)
        Me.Label20 = Detail.Controls(69)
        Me.Label21 = Detail.Controls(70)
        Me.Label22 = Detail.Controls(71)
        Me.Label23 = Detail.Controls(72)
        Me.Label24 = Detail.Controls(73)
        Me.Label25 = Detail.Controls(74)
        Me.Label26 = Detail.Controls(75)
        Me.Label27 = Detail.Controls(76)
        Me.Label28 = Detail.Controls(77)
        Me.Line3 = Detail.Controls(78)
        ' Label30 is bound at 79 before Label29 at 80; the indexes follow the layout, not the
        ' numbers in the names, so these lines must not be sorted by name.
        Me.Label30 = Detail.Controls(79)
        Me.Label29 = Detail.Controls(80)
        Me.Label31 = Detail.Controls(81)
        Me.Label32 = Detail.Controls(82)
        Me.Label33 = Detail.Controls(83)
        Me.Label34 = Detail.Controls(84)
        Me.Line4 = Detail.Controls(85)
        Me.Label35 = Detail.Controls(86)
        Me.Line5 = Detail.Controls(87)
        Me.Label36 = Detail.Controls(88)
        Me.TextBox = Detail.Controls(89)
        Me.Label37 = Detail.Controls(90)
        Me.TextBox1 = Detail.Controls(91)
        Me.Label38 = Detail.Controls(92)
        Me.TextBox2 = Detail.Controls(93)
        Me.Label39 = Detail.Controls(94)
        Me.Label40 = Detail.Controls(95)
        ' These two text boxes sit at 96 and 97, far from the other money fields at 23 to 45,
        ' another sign that layout order rather than grouping decides each index.
        Me.txtTVehIns = Detail.Controls(96)
        Me.txtTCreditDisability = Detail.Controls(97)
        Me.Label41 = Detail.Controls(98)
        Me.Line6 = Detail.Controls(99)
        Me.Label42 = Detail.Controls(100)
        Me.Line7 = Detail.Controls(101)
        Me.Label43 = Detail.Controls(102)
        Me.txtInsTotal = Detail.Controls(103)
        Me.Label44 = Detail.Controls(104)
        Me.TextBox3 = Detail.Controls(105)
        Me.txtTMisc = Detail.Controls(106)
        Me.Label45 = Detail.Controls(107)
        Me.txtGTotal = Detail.Controls(108)
        Me.Label46 = Detail.Controls(109)
        Me.Line8 = Detail.Controls(110)
        Me.Line9 = Detail.Controls(111)
        Me.TextBox4 = Detail.Controls(112)
        Me.TextBox5 = Detail.Controls(113)
        Me.Label47 = Detail.Controls(114)
        Me.Line10 = Detail.Controls(115)
        Me.Label48 = Detail.Controls(116)
        Me.Line11 = Detail.Controls(117)
        Me.Label49 = Detail.Controls(118)
        Me.Line12 = Detail.Controls(119)
        Me.Label50 = Detail.Controls(120)
        Me.Line13 = Detail.Controls(121)
        Me.Label51 = Detail.Controls(122)
        Me.Line14 = Detail.Controls(123)
        Me.Label52 = Detail.Controls(124)
        Me.Line15 = Detail.Controls(125)
        Me.Label53 = Detail.Controls(126)
        Me.Line16 = Detail.Controls(127)
        Me.Label54 = Detail.Controls(128)
        ' Index 129 is the last one bound here, so a control appended at the end of the layout
        ' leaves every existing index unchanged, while one inserted in the middle forces the lines
        ' above to be renumbered.
        Me.Line17 = Detail.Controls(129)
    End Sub
    ''' <summary>
    ''' Private and typed to the control kind expected at its index; like the fields below, it is
    ''' set only by InitializeReport, so code using these fields must run after construction.
    ''' </summary>
    Private Label55 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBuyerFirst As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerLast As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerAddr As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerCity As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerState As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerZip As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerPhone As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerWork As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtCoBuyerFirst As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtCoBuyerLast As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtCoBuyerAddr As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtCoBuyerCity As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtCoBuyerState As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtCoBuyerZip As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtCoBuyerPhone As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtCoBuyerWork As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtStockNumber As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVinNumber As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVehicleYear As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtMake As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtModel As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtMileageOut As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtLicense As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTAskingPrice As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTAssessories As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDocFee As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDealerSmog As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTTax As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTService As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTPaidOther As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTTradeIns As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTNetTrade As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTTradePayOff As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTDefeeredDown As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTCashDown As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTMFRRebates As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTDown As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtLicenseFee As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtRegistrationFee As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTitleFee As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtFilingFee As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTireWasteFee As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtFeeTotal As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtSmogCert As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTSales As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTBalance As DataDynamics.ActiveReports.TextBox = Nothing
    ''' <summary>
    ''' Declared in the same order as their detail indexes in InitializeReport, so a control added
    ''' to the layout can be declared and bound at matching places in both lists.
    ''' </summary>
    Private Label2 As DataDynamics.ActiveReports.Label = Nothing
    Private Label3 As DataDynamics.ActiveReports.Label = Nothing
    ''' <summary>
    ''' Shares its name with its type, which compiles because the type is written fully qualified;
    ''' Label and TextBox further down follow the same pattern.
    ''' </summary>
    Private Line As DataDynamics.ActiveReports.Line = Nothing
    Private Label4 As DataDynamics.ActiveReports.Label = Nothing
    Private Label5 As DataDynamics.ActiveReports.Label = Nothing
    Private Label6 As DataDynamics.ActiveReports.Label = Nothing
    Private Label7 As DataDynamics.ActiveReports.Label = Nothing
    Private Label8 As DataDynamics.ActiveReports.Label = Nothing
    Private Label9 As DataDynamics.ActiveReports.Label = Nothing
    Private Line1 As DataDynamics.ActiveReports.Line = Nothing
    Private Label As DataDynamics.ActiveReports.Label = Nothing
    Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private Label10 As DataDynamics.ActiveReports.Label = Nothing
    Private Label11 As DataDynamics.ActiveReports.Label = Nothing
    Private Label12 As DataDynamics.ActiveReports.Label = Nothing
    Private Label13 As DataDynamics.ActiveReports.Label = Nothing
    Private Label14 As DataDynamics.ActiveReports.Label = Nothing
    Private Label15 As DataDynamics.ActiveReports.Label = Nothing
    Private Label16 As DataDynamics.ActiveReports.Label = Nothing
    Private Label17 As DataDynamics.ActiveReports.Label = Nothing
    Private Label18 As DataDynamics.ActiveReports.Label = Nothing
    Private Label19 As DataDynamics.ActiveReports.Label = Nothing
    Private Line2 As DataDynamics.ActiveReports.Line = Nothing
    Private Label20 As DataDynamics.ActiveReports.Label = Nothing
    Private Label21 As DataDynamics.ActiveReports.Label = Nothing
    Private Label22 As DataDynamics.ActiveReports.Label = Nothing
    Private Label23 As DataDynamics.ActiveReports.Label = Nothing
    Private Label24 As DataDynamics.ActiveReports.Label = Nothing
    Private Label25 As DataDynamics.ActiveReports.Label = Nothing
    Private Label26 As DataDynamics.ActiveReports.Label = Nothing
    Private Label27 As DataDynamics.ActiveReports.Label = Nothing
    Private Label28 As DataDynamics.ActiveReports.Label = Nothing
    Private Line3 As DataDynamics.ActiveReports.Line = Nothing
    Private Label30 As DataDynamics.ActiveReports.Label = Nothing
    Private Label29 As DataDynamics.ActiveReports.Label = Nothing
    Private Label31 As DataDynamics.ActiveReports.Label = Nothing
    Private Label32 As DataDynamics.ActiveReports.Label = Nothing
    Private Label33 As DataDynamics.ActiveReports.Label = Nothing
    Private Label34 As DataDynamics.ActiveReports.Label = Nothing
    Private Line4 As DataDynamics.ActiveReports.Line = Nothing
    Private Label35 As DataDynamics.ActiveReports.Label = Nothing
    Private Line5 As DataDynamics.ActiveReports.Line = Nothing
    Private Label36 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label37 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label38 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label39 As DataDynamics.ActiveReports.Label = Nothing
    Private Label40 As DataDynamics.ActiveReports.Label = Nothing
    Private txtTVehIns As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTCreditDisability As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label41 As DataDynamics.ActiveReports.Label = Nothing
    Private Line6 As DataDynamics.ActiveReports.Line = Nothing
    Private Label42 As DataDynamics.ActiveReports.Label = Nothing
    Private Line7 As DataDynamics.ActiveReports.Line = Nothing
    Private Label43 As DataDynamics.ActiveReports.Label = Nothing
    Private txtInsTotal As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label44 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTMisc As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label45 As DataDynamics.ActiveReports.Label = Nothing
    Private txtGTotal As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label46 As DataDynamics.ActiveReports.Label = Nothing
    Private Line8 As DataDynamics.ActiveReports.Line = Nothing
    Private Line9 As DataDynamics.ActiveReports.Line = Nothing
    Private TextBox4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label47 As DataDynamics.ActiveReports.Label = Nothing
    Private Line10 As DataDynamics.ActiveReports.Line = Nothing
    Private Label48 As DataDynamics.ActiveReports.Label = Nothing
    Private Line11 As DataDynamics.ActiveReports.Line = Nothing
    Private Label49 As DataDynamics.ActiveReports.Label = Nothing
    Private Line12 As DataDynamics.ActiveReports.Line = Nothing
    Private Label50 As DataDynamics.ActiveReports.Label = Nothing
    Private Line13 As DataDynamics.ActiveReports.Line = Nothing
    Private Label51 As DataDynamics.ActiveReports.Label = Nothing
    Private Line14 As DataDynamics.ActiveReports.Line = Nothing
    Private Label52 As DataDynamics.ActiveReports.Label = Nothing
    Private Line15 As DataDynamics.ActiveReports.Line = Nothing
    Private Label53 As DataDynamics.ActiveReports.Label = Nothing
    Private Line16 As DataDynamics.ActiveReports.Line = Nothing
    Private Label54 As DataDynamics.ActiveReports.Label = Nothing
    Private Line17 As DataDynamics.ActiveReports.Line = Nothing
End Class
