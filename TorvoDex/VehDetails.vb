' Defines a report whose layout and data source come from an embedded .rpx layout resource rather
' than from code, and then points typed fields at the objects that layout created. The constructor
' runs the base report setup and then InitializeReport. That method loads the layout, takes the
' XML data source and the three named sections, and picks 110 controls out of the page header's
' Controls collection by position, indices 0 through 109. Every field stays Nothing until that
' load has run. Each field is only correct while the layout keeps the control order and types the
' casts expect.
Imports DataDynamics.ActiveReports
''' <summary>
''' Inheriting ActiveReport supplies LoadLayout, DataSource, Sections and the run and render
''' machinery, so this class only adds typed fields over the loaded layout.
''' </summary>
Public Class VehDetails
  Inherits DataDynamics.ActiveReports.ActiveReport

  ''' <summary>
  ''' When New returns normally, the layout is loaded and every field below has been assigned;
  ''' otherwise an exception has escaped from the load or from one of the casts.
  ''' </summary>
  Public Sub New()
    ' The base constructor runs first so the report's section and control collections exist for
    ' LoadLayout to fill.
    MyBase.New()
    ' In VB, field initializers run right after MyBase.New and before this call, so the
    ' assignments made in InitializeReport are not overwritten by the Nothing initializers below.
    InitializeReport()
  End Sub

#Region "ActiveReports Designer generated code"

  ''' <summary>
  ''' The three section fields are WithEvents so that handlers in this class can attach to section
  ''' events with Handles clauses; they hold Nothing until InitializeReport assigns the layout's
  ''' section objects.
  ''' </summary>
  Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
  Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
  Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
  ''' <summary>
  ''' The only public field, letting callers reach the XML data source defined in the layout before
  ''' the report runs; it stays Nothing if the layout defines no data source.
  ''' </summary>
  Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
  ''' <summary>
  ''' From here on, each control field mirrors one entry of the page header's Controls collection,
  ''' and declarations appear in the same order as the indices used in InitializeReport.
  ''' </summary>
  Private Picture As DataDynamics.ActiveReports.Picture = Nothing
  ''' <summary>
  ''' Nine company text boxes, declared in the same sequence as their indices 1 through 9.
  ''' </summary>
  Private txtCompanyInformationCompanyName As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtCompanyInformationAddress As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtCompanyInformationCity As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtCompanyInformationStateOrProvince As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtCompanyInformationPostalCode As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtCompanyInformationPhoneNumber As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtCompanyInformationFaxNumber As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtCompanyInformationEmailAddr As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtCompanyInformationWebsite As DataDynamics.ActiveReports.TextBox = Nothing
  ''' <summary>
  ''' The number in a label's name says nothing about where it sits; Label is index 10, Label1 is
  ''' 11, Label41 is 12, Label42 is 13, and Label5 is 14, so only the index decides which layout
  ''' label a field holds.
  ''' </summary>
  Private Label As DataDynamics.ActiveReports.Label = Nothing
  Private Label1 As DataDynamics.ActiveReports.Label = Nothing
  Private Label41 As DataDynamics.ActiveReports.Label = Nothing
  Private Label42 As DataDynamics.ActiveReports.Label = Nothing
  Private Label5 As DataDynamics.ActiveReports.Label = Nothing
  Private Label6 As DataDynamics.ActiveReports.Label = Nothing
  Private Label7 As DataDynamics.ActiveReports.Label = Nothing
  Private Label9 As DataDynamics.ActiveReports.Label = Nothing
  ''' <summary>
  ''' Vehicle text box fields are grouped by name here, but in InitializeReport they interleave with
  ''' labels, starting at index 18.
  ''' </summary>
  Private txtVehicleInfoVinNumber As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtVehicleInfoVehicleYear As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtVehicleInfoLicense As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtVehicleInfoMake As DataDynamics.ActiveReports.TextBox = Nothing
  Private Label2 As DataDynamics.ActiveReports.Label = Nothing
  Private Label3 As DataDynamics.ActiveReports.Label = Nothing
  Private txtVehicleInfoModel As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtVehicleInfoTitleNumber As DataDynamics.ActiveReports.TextBox = Nothing
  Private Label4 As DataDynamics.ActiveReports.Label = Nothing
  Private txtVehicleInfoBodyStyle As DataDynamics.ActiveReports.TextBox = Nothing
  Private Label10 As DataDynamics.ActiveReports.Label = Nothing
  Private txtVehicleInfoEngine As DataDynamics.ActiveReports.TextBox = Nothing
  Private Label11 As DataDynamics.ActiveReports.Label = Nothing
  Private Label12 As DataDynamics.ActiveReports.Label = Nothing
  Private Label13 As DataDynamics.ActiveReports.Label = Nothing
  Private txtVehicleInfoFuelType As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtVehicleInfoTrans As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtVehicleInfoIgnitionKeyNumber As DataDynamics.ActiveReports.TextBox = Nothing
  Private Label14 As DataDynamics.ActiveReports.Label = Nothing
  Private txtVehicleInfoStockNumber As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtVehicleInfoVehicleType As DataDynamics.ActiveReports.TextBox = Nothing
  Private Label15 As DataDynamics.ActiveReports.Label = Nothing
  Private Label16 As DataDynamics.ActiveReports.Label = Nothing
  Private txtVehicleInfoNewUsed As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtVehicleInfoMileageIn As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtVehicleInfoInventoryType As DataDynamics.ActiveReports.TextBox = Nothing
  Private Label17 As DataDynamics.ActiveReports.Label = Nothing
  Private Label18 As DataDynamics.ActiveReports.Label = Nothing
  ''' <summary>
  ''' Shape sits at index 46, between the vehicle text boxes and the block of check boxes that
  ''' follows it.
  ''' </summary>
  Private Shape As DataDynamics.ActiveReports.Shape = Nothing
  ''' <summary>
  ''' CheckBox through CheckBox43 are 44 check boxes occupying the consecutive indices 47 through
  ''' 90.
  ''' </summary>
  Private CheckBox As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox1 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox2 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox3 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox4 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox5 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox6 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox7 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox8 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox9 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox10 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox11 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox12 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox13 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox14 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox15 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox16 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox17 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox18 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox19 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox20 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox21 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox22 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox23 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox24 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox25 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox26 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox27 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox28 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox29 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox30 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox31 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox32 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox33 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox34 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox35 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox36 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox37 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox38 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox39 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox40 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox41 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox42 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private CheckBox43 As DataDynamics.ActiveReports.CheckBox = Nothing
  Private Label8 As DataDynamics.ActiveReports.Label = Nothing
  Private Label19 As DataDynamics.ActiveReports.Label = Nothing
  Private Label20 As DataDynamics.ActiveReports.Label = Nothing
  Private Label21 As DataDynamics.ActiveReports.Label = Nothing
  Private Label22 As DataDynamics.ActiveReports.Label = Nothing
  Private Label23 As DataDynamics.ActiveReports.Label = Nothing
  Private Label24 As DataDynamics.ActiveReports.Label = Nothing
  Private Label25 As DataDynamics.ActiveReports.Label = Nothing
  ''' <summary>
  ''' Six text boxes, from asking price to tire waste fee, occupy indices 99 through 104.
  ''' </summary>
  Private txtVehicleInfoAskingPrice As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtVehicleInfoMSRP As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtVehicleInfoROTotals As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtVehicleInfoLicenseFee As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtVehicleInfoWeightFee As DataDynamics.ActiveReports.TextBox = Nothing
  Private txtVehicleInfoTireWasteFee As DataDynamics.ActiveReports.TextBox = Nothing
  Private Shape1 As DataDynamics.ActiveReports.Shape = Nothing
  Private Label26 As DataDynamics.ActiveReports.Label = Nothing
  Private txtVehicleInfoDateIn As DataDynamics.ActiveReports.TextBox = Nothing
  Private Label27 As DataDynamics.ActiveReports.Label = Nothing
  Private txtVehicleInfoVehicleSource As DataDynamics.ActiveReports.TextBox = Nothing
  ''' <summary>
  ''' Binds the layout to typed fields in a fixed order: load, then data source, then sections, then
  ''' controls. Each later step reads objects that exist only after the layout has loaded, so the
  ''' steps cannot be reordered. The constructor already calls this once.
  ''' </summary>
  Public Sub InitializeReport()
    ' Reads the layout from the resource named TorvoDex.VehDetails.rpx in the assembly that holds
    ' this type. That string must match the embedded resource name exactly, which in VB is the
    ' root namespace plus the file name. Renaming the .rpx file or changing the root namespace
    ' without updating it makes the load fail before any field is set.
    LoadLayout(Me.GetType, "TorvoDex.VehDetails.rpx")
    ' CType throws InvalidCastException if the layout's data source is some other type; if the
    ' layout defines none, DataSource is Nothing and ds stays Nothing.
    Me.ds = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
    ' Sections are looked up by name, so reordering sections in the layout does not affect these
    ' three lines, but they depend on the layout keeping these exact section names.
    Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
    Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
    Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
    ' Controls, unlike sections, are taken by position, and Controls(0) must be a Picture. If a
    ' header control is inserted, deleted or reordered in the layout, every later index shifts.
    ' Each cast then either throws because the type differs or silently binds a field to a
    ' neighbouring control of the same type.
    Me.Picture = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Picture)
    ' Indices 1 through 9 are the company text boxes, assigned in the order their fields are
    ' declared.
    Me.txtCompanyInformationCompanyName = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.TextBox)
    Me.txtCompanyInformationAddress = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.TextBox)
    Me.txtCompanyInformationCity = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.TextBox)
    Me.txtCompanyInformationStateOrProvince = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.TextBox)
    Me.txtCompanyInformationPostalCode = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.TextBox)
    Me.txtCompanyInformationPhoneNumber = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.TextBox)
    Me.txtCompanyInformationFaxNumber = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.TextBox)
    Me.txtCompanyInformationEmailAddr = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.TextBox)
    Me.txtCompanyInformationWebsite = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.TextBox)
    ' The eight labels at 10 through 17 follow. With one picture and nine text boxes before them,
    ' the count reaches 1 + 9 + 8 = 18, which is why the first vehicle text box sits at index 18.
    Me.Label = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.Label)
    Me.Label1 = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.Label)
    Me.Label41 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.Label)
    Me.Label42 = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.Label)
    Me.Label5 = CType(Me.PageHeader.Controls(14), DataDynamics.ActiveReports.Label)
    Me.Label6 = CType(Me.PageHeader.Controls(15), DataDynamics.ActiveReports.Label)
    Me.Label7 = CType(Me.PageHeader.Controls(16), DataDynamics.ActiveReports.Label)
    Me.Label9 = CType(Me.PageHeader.Controls(17), DataDynamics.ActiveReports.Label)
    ' From 18 to 45, labels and vehicle text boxes alternate in short runs, so each index has to
    ' be checked against its field type rather than assumed from a pattern; for example, 22 and 23
    ' are labels between text boxes 21 and 24.
    Me.txtVehicleInfoVinNumber = CType(Me.PageHeader.Controls(18), DataDynamics.ActiveReports.TextBox)
    Me.txtVehicleInfoVehicleYear = CType(Me.PageHeader.Controls(19), DataDynamics.ActiveReports.TextBox)
    Me.txtVehicleInfoLicense = CType(Me.PageHeader.Controls(20), DataDynamics.ActiveReports.TextBox)
    Me.txtVehicleInfoMake = CType(Me.PageHeader.Controls(21), DataDynamics.ActiveReports.TextBox)
    Me.Label2 = CType(Me.PageHeader.Controls(22), DataDynamics.ActiveReports.Label)
    Me.Label3 = CType(Me.PageHeader.Controls(23), DataDynamics.ActiveReports.Label)
    Me.txtVehicleInfoModel = CType(Me.PageHeader.Controls(24), DataDynamics.ActiveReports.TextBox)
    Me.txtVehicleInfoTitleNumber = CType(Me.PageHeader.Controls(25), DataDynamics.ActiveReports.TextBox)
    Me.Label4 = CType(Me.PageHeader.Controls(26), DataDynamics.ActiveReports.Label)
    Me.txtVehicleInfoBodyStyle = CType(Me.PageHeader.Controls(27), DataDynamics.ActiveReports.TextBox)
    Me.Label10 = CType(Me.PageHeader.Controls(28), DataDynamics.ActiveReports.Label)
    Me.txtVehicleInfoEngine = CType(Me.PageHeader.Controls(29), DataDynamics.ActiveReports.TextBox)
    Me.Label11 = CType(Me.PageHeader.Controls(30), DataDynamics.ActiveReports.Label)
    Me.Label12 = CType(Me.PageHeader.Controls(31), DataDynamics.ActiveReports.Label)
    Me.Label13 = CType(Me.PageHeader.Controls(32), DataDynamics.ActiveReports.Label)
    Me.txtVehicleInfoFuelType = CType(Me.PageHeader.Controls(33), DataDynamics.ActiveReports.TextBox)
    Me.txtVehicleInfoTrans = CType(Me.PageHeader.Controls(34), DataDynamics.ActiveReports.TextBox)
    Me.txtVehicleInfoIgnitionKeyNumber = CType(Me.PageHeader.Controls(35), DataDynamics.ActiveReports.TextBox)
    Me.Label14 = CType(Me.PageHeader.Controls(36), DataDynamics.ActiveReports.Label)
    Me.txtVehicleInfoStockNumber = CType(Me.PageHeader.Controls(37), DataDynamics.ActiveReports.TextBox)
    Me.txtVehicleInfoVehicleType = CType(Me.PageHeader.Controls(38), DataDynamics.ActiveReports.TextBox)
    Me.Label15 = CType(Me.PageHeader.Controls(39), DataDynamics.ActiveReports.Label)
    Me.Label16 = CType(Me.PageHeader.Controls(40), DataDynamics.ActiveReports.Label)
    Me.txtVehicleInfoNewUsed = CType(Me.PageHeader.Controls(41), DataDynamics.ActiveReports.TextBox)
    Me.txtVehicleInfoMileageIn = CType(Me.PageHeader.Controls(42), DataDynamics.ActiveReports.TextBox)
    Me.txtVehicleInfoInventoryType = CType(Me.PageHeader.Controls(43), DataDynamics.ActiveReports.TextBox)
    Me.Label17 = CType(Me.PageHeader.Controls(44), DataDynamics.ActiveReports.Label)
    Me.Label18 = CType(Me.PageHeader.Controls(45), DataDynamics.ActiveReports.Label)
    ' Index 46 is a Shape, placed between the last vehicle text box at 45 and the first check box
    ' at 47.
    Me.Shape = CType(Me.PageHeader.Controls(46), DataDynamics.ActiveReports.Shape)
    ' 44 check boxes fill 47 through 90, and each CheckBoxN sits at index 47 + N, so CheckBox1 is
    ' 48 and CheckBox43 lands on 90.
    Me.CheckBox = CType(Me.PageHeader.Controls(47), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox1 = CType(Me.PageHeader.Controls(48), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox2 = CType(Me.PageHeader.Controls(49), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox3 = CType(Me.PageHeader.Controls(50), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox4 = CType(Me.PageHeader.Controls(51), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox5 = CType(Me.PageHeader.Controls(52), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox6 = CType(Me.PageHeader.Controls(53), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox7 = CType(Me.PageHeader.Controls(54), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox8 = CType(Me.PageHeader.Controls(55), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox9 = CType(Me.PageHeader.Controls(56), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox10 = CType(Me.PageHeader.Controls(57), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox11 = CType(Me.PageHeader.Controls(58), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox12 = CType(Me.PageHeader.Controls(59), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox13 = CType(Me.PageHeader.Controls(60), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox14 = CType(Me.PageHeader.Controls(61), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox15 = CType(Me.PageHeader.Controls(62), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox16 = CType(Me.PageHeader.Controls(63), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox17 = CType(Me.PageHeader.Controls(64), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox18 = CType(Me.PageHeader.Controls(65), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox19 = CType(Me.PageHeader.Controls(66), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox20 = CType(Me.PageHeader.Controls(67), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox21 = CType(Me.PageHeader.Controls(68), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox22 = CType(Me.PageHeader.Controls(69), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox23 = CType(Me.PageHeader.Controls(70), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox24 = CType(Me.PageHeader.Controls(71), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox25 = CType(Me.PageHeader.Controls(72), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox26 = CType(Me.PageHeader.Controls(73), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox27 = CType(Me.PageHeader.Controls(74), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox28 = CType(Me.PageHeader.Controls(75), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox29 = CType(Me.PageHeader.Controls(76), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox30 = CType(Me.PageHeader.Controls(77), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox31 = CType(Me.PageHeader.Controls(78), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox32 = CType(Me.PageHeader.Controls(79), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox33 = CType(Me.PageHeader.Controls(80), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox34 = CType(Me.PageHeader.Controls(81), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox35 = CType(Me.PageHeader.Controls(82), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox36 = CType(Me.PageHeader.Controls(83), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox37 = CType(Me.PageHeader.Controls(84), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox38 = CType(Me.PageHeader.Controls(85), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox39 = CType(Me.PageHeader.Controls(86), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox40 = CType(Me.PageHeader.Controls(87), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox41 = CType(Me.PageHeader.Controls(88), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox42 = CType(Me.PageHeader.Controls(89), DataDynamics.ActiveReports.CheckBox)
    Me.CheckBox43 = CType(Me.PageHeader.Controls(90), DataDynamics.ActiveReports.CheckBox)
    ' Eight labels, Label8 and then Label19 through Label25, take indices 91 through 98, right
    ' after the last check box.
    Me.Label8 = CType(Me.PageHeader.Controls(91), DataDynamics.ActiveReports.Label)
    Me.Label19 = CType(Me.PageHeader.Controls(92), DataDynamics.ActiveReports.Label)
    Me.Label20 = CType(Me.PageHeader.Controls(93), DataDynamics.ActiveReports.Label)
    Me.Label21 = CType(Me.PageHeader.Controls(94), DataDynamics.ActiveReports.Label)
    Me.Label22 = CType(Me.PageHeader.Controls(95), DataDynamics.ActiveReports.Label)
    Me.Label23 = CType(Me.PageHeader.Controls(96), DataDynamics.ActiveReports.Label)
    Me.Label24 = CType(Me.PageHeader.Controls(97), DataDynamics.ActiveReports.Label)
    Me.Label25 = CType(Me.PageHeader.Controls(98), DataDynamics.ActiveReports.Label)
    ' Indices 99 to 104 are the six price and fee text boxes, one per field in declared order.
    Me.txtVehicleInfoAskingPrice = CType(Me.PageHeader.Controls(99), DataDynamics.ActiveReports.TextBox)
    Me.txtVehicleInfoMSRP = CType(Me.PageHeader.Controls(100), DataDynamics.ActiveReports.TextBox)
    Me.txtVehicleInfoROTotals = CType(Me.PageHeader.Controls(101), DataDynamics.ActiveReports.TextBox)
    Me.txtVehicleInfoLicenseFee = CType(Me.PageHeader.Controls(102), DataDynamics.ActiveReports.TextBox)
    Me.txtVehicleInfoWeightFee = CType(Me.PageHeader.Controls(103), DataDynamics.ActiveReports.TextBox)
    Me.txtVehicleInfoTireWasteFee = CType(Me.PageHeader.Controls(104), DataDynamics.ActiveReports.TextBox)
    ' Shape1 at 105 is the second shape; the remaining four entries, 106 to 109, pair a label with
    ' a text box twice.
    Me.Shape1 = CType(Me.PageHeader.Controls(105), DataDynamics.ActiveReports.Shape)
    Me.Label26 = CType(Me.PageHeader.Controls(106), DataDynamics.ActiveReports.Label)
    Me.txtVehicleInfoDateIn = CType(Me.PageHeader.Controls(107), DataDynamics.ActiveReports.TextBox)
    Me.Label27 = CType(Me.PageHeader.Controls(108), DataDynamics.ActiveReports.Label)
    ' Index 109 is the last one read, so the page header has to hold at least 110 controls. Any
    ' controls past that index stay in the layout but get no field here, and no controls are taken
    ' from Detail or PageFooter.
    Me.txtVehicleInfoVehicleSource = CType(Me.PageHeader.Controls(109), DataDynamics.ActiveReports.TextBox)
  End Sub
#End Region

End Class
