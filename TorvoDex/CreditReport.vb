' Builds a report from a layout stored as an embedded rpx resource and gives the class typed
' fields for the layout's sections, data source and controls. Construction runs the base
' ActiveReport constructor and then InitializeReport. InitializeReport loads the layout, casts the
' layout's data source to an XMLDataSource in ds, finds the five sections by name, and binds each
' page-header and detail control by its position in its section's Controls collection. The class
' computes and formats nothing itself; what each text box shows comes from the layout file. The
' field mapping depends on control order: positions 0 to 1 of the page header and 0 to 266 of the
' detail section.
Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document 

''' <summary>
''' An ActiveReport subclass whose structure lives entirely in the loaded layout. The code-side
''' fields only name controls the layout already created, so they are useful only after
''' InitializeReport has run. Every field below is declared with a fully qualified
''' DataDynamics.ActiveReports type. That keeps the type references apart from the fields that are
''' themselves named Label, Line and TextBox.
''' </summary>
Public Class CreditReport
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' The only constructor. It leaves the report fully loaded and every field bound, so callers
    ''' can use ds or render the report right after New without calling anything else first.
    ''' </summary>
    Public Sub New()

        ' The base ActiveReport must be set up before LoadLayout can fill its sections. In Visual
        ' Basic, the field initializers below that assign Nothing run right after this call and
        ' before InitializeReport. They therefore cannot overwrite the bindings InitializeReport
        ' makes.
        MyBase.New()

        ' Runs the layout load and field binding. If the resource is missing or a cast fails, the
        ' exception comes out of New and no report object reaches the caller.
        InitializeReport()

    End Sub

    ''' <summary>
    ''' The five section fields are declared WithEvents. Any handler in this class with a Handles
    ''' clause on them attaches when InitializeReport assigns the section, and detaches if the field
    ''' is reassigned. Until that assignment, such handlers are not connected.
    ''' </summary>
    Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader = Nothing
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter = Nothing
    ''' <summary>
    ''' The one public field apart from InitializeReport itself. After construction it refers to the
    ''' same object as the report's DataSource, viewed as an XMLDataSource. Changes made through it
    ''' therefore apply to the data the report reads. It stays Nothing if the layout defines no data
    ''' source.
    ''' </summary>
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
    ''' <summary>
    ''' Label and Line2 are the two page-header controls, at positions 0 and 1 of that section. All
    ''' later fields belong to the detail section. The fields are declared in the same order
    ''' InitializeReport binds them, which is also the layout's control order, so the three lists
    ''' can be compared line by line.
    ''' </summary>
    Private Label As DataDynamics.ActiveReports.Label = Nothing
    Private Line2 As DataDynamics.ActiveReports.Line = Nothing
    ''' <summary>
    ''' From here to the end of the list, every field is bound to a detail-section control. Nothing
    ''' in this class sets their text, data field or visibility. Renaming a field here therefore
    ''' changes only the code-side name, never which control it refers to; that is fixed by position
    ''' in InitializeReport.
    ''' </summary>
    Private Line7 As DataDynamics.ActiveReports.Line = Nothing
    Private Label111 As DataDynamics.ActiveReports.Label = Nothing
    Private Label112 As DataDynamics.ActiveReports.Label = Nothing
    Private Label113 As DataDynamics.ActiveReports.Label = Nothing
    Private Label114 As DataDynamics.ActiveReports.Label = Nothing
    Private Label115 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox66 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox67 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox68 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox69 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox70 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line8 As DataDynamics.ActiveReports.Line = Nothing
    Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private Label9 As DataDynamics.ActiveReports.Label = Nothing
    Private Label13 As DataDynamics.ActiveReports.Label = Nothing
    Private Label14 As DataDynamics.ActiveReports.Label = Nothing
    Private Label15 As DataDynamics.ActiveReports.Label = Nothing
    Private Label16 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox9 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox10 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox11 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox12 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox13 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox14 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line4 As DataDynamics.ActiveReports.Line = Nothing
    Private Label17 As DataDynamics.ActiveReports.Label = Nothing
    Private Label18 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox15 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label19 As DataDynamics.ActiveReports.Label = Nothing
    Private Label2 As DataDynamics.ActiveReports.Label = Nothing
    ''' <summary>
    ''' The descriptive txtBuyerInfo names are only code-side names. Which data each box shows is
    ''' set in the layout file, because no DataField is assigned anywhere in this class.
    ''' </summary>
    Private txtBuyerInfoContactFirstName As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoContactLastName As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoCustomerMI As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label4 As DataDynamics.ActiveReports.Label = Nothing
    Private Label5 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBuyerInfoContactDLNo As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label6 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBuyerInfoContactSSN As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label7 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBuyerInfoAddress1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label8 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBuyerInfoCity As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoState As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPostalCode As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label10 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBuyerInfoPhoneNumber As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label11 As DataDynamics.ActiveReports.Label = Nothing
    Private Label12 As DataDynamics.ActiveReports.Label = Nothing
    Private Label20 As DataDynamics.ActiveReports.Label = Nothing
    Private Label21 As DataDynamics.ActiveReports.Label = Nothing
    Private Label22 As DataDynamics.ActiveReports.Label = Nothing
    Private Label23 As DataDynamics.ActiveReports.Label = Nothing
    Private Label24 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBuyerInfoPrevAddress1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPrevCity As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPrevState As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPrevPostalCode As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoContactBDay As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label25 As DataDynamics.ActiveReports.Label = Nothing
    Private Label26 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBuyerInfoCurAddrMo As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoCurAddrYear As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPrev1AddrMo As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPrev1AddrYear As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label27 As DataDynamics.ActiveReports.Label = Nothing
    Private Label28 As DataDynamics.ActiveReports.Label = Nothing
    Private Label29 As DataDynamics.ActiveReports.Label = Nothing
    Private Label30 As DataDynamics.ActiveReports.Label = Nothing
    Private Label31 As DataDynamics.ActiveReports.Label = Nothing
    Private Label32 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBuyerInfoPrevAddress3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPrevCity3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPrevState3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPrevPostalCode3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPhoneNumber2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPhoneNumber3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPrev2AddrYear As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPrev2AddrMo As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label33 As DataDynamics.ActiveReports.Label = Nothing
    Private Label34 As DataDynamics.ActiveReports.Label = Nothing
    Private Label35 As DataDynamics.ActiveReports.Label = Nothing
    Private Label36 As DataDynamics.ActiveReports.Label = Nothing
    Private Label37 As DataDynamics.ActiveReports.Label = Nothing
    Private Label38 As DataDynamics.ActiveReports.Label = Nothing
    Private Label39 As DataDynamics.ActiveReports.Label = Nothing
    Private Label40 As DataDynamics.ActiveReports.Label = Nothing
    Private Label41 As DataDynamics.ActiveReports.Label = Nothing
    Private Label42 As DataDynamics.ActiveReports.Label = Nothing
    Private Label43 As DataDynamics.ActiveReports.Label = Nothing
    Private Label44 As DataDynamics.ActiveReports.Label = Nothing
    Private Label45 As DataDynamics.ActiveReports.Label = Nothing
    Private Label46 As DataDynamics.ActiveReports.Label = Nothing
    Private Label47 As DataDynamics.ActiveReports.Label = Nothing
    Private Label48 As DataDynamics.ActiveReports.Label = Nothing
    Private Label49 As DataDynamics.ActiveReports.Label = Nothing
    Private Label50 As DataDynamics.ActiveReports.Label = Nothing
    Private Label51 As DataDynamics.ActiveReports.Label = Nothing
    Private Label52 As DataDynamics.ActiveReports.Label = Nothing
    Private Line As DataDynamics.ActiveReports.Line = Nothing
    Private Label53 As DataDynamics.ActiveReports.Label = Nothing
    Private Line1 As DataDynamics.ActiveReports.Line = Nothing
    Private txtBuyerInfoExtendedOccupation As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedEmployer As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedAddress As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedPhone As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedYears As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedMonths As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedEmployer1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedAddress1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedPhone1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedYears1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedMonths1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedEmployer2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedAddress2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedPhone2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedYears2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedMonths2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label54 As DataDynamics.ActiveReports.Label = Nothing
    Private Label55 As DataDynamics.ActiveReports.Label = Nothing
    Private Label56 As DataDynamics.ActiveReports.Label = Nothing
    Private Label57 As DataDynamics.ActiveReports.Label = Nothing
    Private Label58 As DataDynamics.ActiveReports.Label = Nothing
    ''' <summary>
    ''' These five boxes sit at consecutive detail positions 122 through 126, directly after Label58
    ''' at 121. A control added or removed in that region of the layout shifts all five at once.
    ''' </summary>
    Private txtBuyerInfoBankruptcy As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoMonthlyGrossIncome As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoMonthlyAlimonyIncome As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoMonthlyOtherIncome As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoMonthlyTotalIncome As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line3 As DataDynamics.ActiveReports.Line = Nothing
    Private Label59 As DataDynamics.ActiveReports.Label = Nothing
    Private Label68 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox23 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox24 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox25 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label69 As DataDynamics.ActiveReports.Label = Nothing
    Private Label70 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox26 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label71 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox27 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label72 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox28 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label73 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox29 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox30 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox31 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label74 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox32 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label75 As DataDynamics.ActiveReports.Label = Nothing
    Private Label76 As DataDynamics.ActiveReports.Label = Nothing
    Private Label77 As DataDynamics.ActiveReports.Label = Nothing
    Private Label78 As DataDynamics.ActiveReports.Label = Nothing
    Private Label79 As DataDynamics.ActiveReports.Label = Nothing
    Private Label80 As DataDynamics.ActiveReports.Label = Nothing
    Private Label81 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox33 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox34 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox35 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox36 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox37 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label82 As DataDynamics.ActiveReports.Label = Nothing
    Private Label83 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox38 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox39 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox40 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox41 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label84 As DataDynamics.ActiveReports.Label = Nothing
    Private Label85 As DataDynamics.ActiveReports.Label = Nothing
    Private Label86 As DataDynamics.ActiveReports.Label = Nothing
    Private Label87 As DataDynamics.ActiveReports.Label = Nothing
    Private Label88 As DataDynamics.ActiveReports.Label = Nothing
    Private Label89 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox42 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox43 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox44 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox45 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox46 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox47 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox48 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox49 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label90 As DataDynamics.ActiveReports.Label = Nothing
    Private Label91 As DataDynamics.ActiveReports.Label = Nothing
    Private Label92 As DataDynamics.ActiveReports.Label = Nothing
    Private Label93 As DataDynamics.ActiveReports.Label = Nothing
    Private Label94 As DataDynamics.ActiveReports.Label = Nothing
    Private Label95 As DataDynamics.ActiveReports.Label = Nothing
    Private Label96 As DataDynamics.ActiveReports.Label = Nothing
    Private Label97 As DataDynamics.ActiveReports.Label = Nothing
    Private Label98 As DataDynamics.ActiveReports.Label = Nothing
    Private Label99 As DataDynamics.ActiveReports.Label = Nothing
    Private Label100 As DataDynamics.ActiveReports.Label = Nothing
    Private Label101 As DataDynamics.ActiveReports.Label = Nothing
    Private Label102 As DataDynamics.ActiveReports.Label = Nothing
    Private Label103 As DataDynamics.ActiveReports.Label = Nothing
    Private Label104 As DataDynamics.ActiveReports.Label = Nothing
    Private Label105 As DataDynamics.ActiveReports.Label = Nothing
    Private Label106 As DataDynamics.ActiveReports.Label = Nothing
    Private Label107 As DataDynamics.ActiveReports.Label = Nothing
    Private Label108 As DataDynamics.ActiveReports.Label = Nothing
    Private Label109 As DataDynamics.ActiveReports.Label = Nothing
    Private Line6 As DataDynamics.ActiveReports.Line = Nothing
    Private Label110 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox50 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox51 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox52 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox53 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox54 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox55 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox56 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox57 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox58 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox59 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox60 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox61 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox62 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox63 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox64 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox65 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label3 As DataDynamics.ActiveReports.Label = Nothing
    Private Label60 As DataDynamics.ActiveReports.Label = Nothing
    Private Label61 As DataDynamics.ActiveReports.Label = Nothing
    Private Label62 As DataDynamics.ActiveReports.Label = Nothing
    Private Label63 As DataDynamics.ActiveReports.Label = Nothing
    Private Label64 As DataDynamics.ActiveReports.Label = Nothing
    ''' <summary>
    ''' The seven txtBuyerInfoPR boxes take detail positions 222 through 228. They are bounded by
    ''' Label64 at 221 and Line5 at 229, which gives two type checkpoints on either side of the
    ''' group.
    ''' </summary>
    Private txtBuyerInfoPRName As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPRAddress As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPRCity As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPRState As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPRPostal As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPRPhone As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoPRRelationship As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line5 As DataDynamics.ActiveReports.Line = Nothing
    Private Label65 As DataDynamics.ActiveReports.Label = Nothing
    Private Label66 As DataDynamics.ActiveReports.Label = Nothing
    Private Label67 As DataDynamics.ActiveReports.Label = Nothing
    Private Label116 As DataDynamics.ActiveReports.Label = Nothing
    Private Label117 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line9 As DataDynamics.ActiveReports.Line = Nothing
    Private Label118 As DataDynamics.ActiveReports.Label = Nothing
    Private Label119 As DataDynamics.ActiveReports.Label = Nothing
    Private Label120 As DataDynamics.ActiveReports.Label = Nothing
    Private Label121 As DataDynamics.ActiveReports.Label = Nothing
    Private Label122 As DataDynamics.ActiveReports.Label = Nothing
    Private Label123 As DataDynamics.ActiveReports.Label = Nothing
    Private Label124 As DataDynamics.ActiveReports.Label = Nothing
    ''' <summary>
    ''' The mortgage-named boxes are interleaved with labels from position 255 onward. So unlike the
    ''' earlier runs of text boxes, a shift of one position here usually produces a Label-to-TextBox
    ''' cast failure rather than a silent mix-up.
    ''' </summary>
    Private txtBuyerInfoExtendedMortName As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedMortAddress As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedMortAcctNum As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedMortBalance As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedMortPayment As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label125 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBuyerInfoExtendedMortDtPurchased As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label126 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBuyerInfoExtendedMortHomeAge As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label127 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBuyerInfoExtendedMortCost As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label128 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBuyerInfoExtendedMortValue As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label129 As DataDynamics.ActiveReports.Label = Nothing
    Private Label130 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBuyerInfoExtendedMort2ndAmt As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtBuyerInfoExtendedMort2ndPmt As DataDynamics.ActiveReports.TextBox = Nothing

    ''' <summary>
    ''' Public, so it can be called again after construction. A second call repeats every step
    ''' below, including reloading the layout and reassigning ds and all sections and controls. The
    ''' order matters: the layout must be loaded before DataSource, Sections or Controls hold
    ''' anything to look up, and each section field must be assigned before its Controls collection
    ''' is read.
    ''' </summary>
    Public Sub InitializeReport()
        ' Reads the layout from a manifest resource in the assembly that defines this type. The
        ' resource name must match the embedded rpx file exactly, including the TorvoDex prefix.
        ' If the project's root namespace or the file name changes, the load fails before any
        ' field is bound.
        Me.LoadLayout(Me.GetType, "TorvoDex.CreditReport.rpx")
        ' The data source is taken from whatever the layout defines, not created here. If the
        ' layout's source is a different DataSource type, CType throws InvalidCastException. If
        ' there is none, ds becomes Nothing and later code using it must allow for that.
        Me.ds = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
        ' Sections are looked up by name, so they survive reordering in the layout but not
        ' renaming. ReportHeader, PageFooter and ReportFooter are bound here, yet none of their
        ' controls are taken into fields; only PageHeader and Detail have their children mapped
        ' below.
        Me.ReportHeader = CType(Me.Sections("ReportHeader"), DataDynamics.ActiveReports.ReportHeader)
        Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
        Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        Me.ReportFooter = CType(Me.Sections("ReportFooter"), DataDynamics.ActiveReports.ReportFooter)
        ' Controls are taken by position, not by name. Index 0 must be a Label and index 1 a Line
        ' in the page header's control collection. Adding a control to the page header ahead of
        ' these would move them, and the casts below would then receive the wrong objects.
        Me.Label = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
        Me.Line2 = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Line)
        ' Detail controls are bound positionally from index 0 through 266 with no gaps, so the
        ' detail section must hold at least 267 controls in exactly this type sequence. For
        ' example, inserting a label in the layout at position 0 moves Line7 to index 1.
        ' Controls(0) would then be a Label, and casting it to Line throws InvalidCastException,
        ' which New passes on to the caller.
        Me.Line7 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.Line)
        Me.Label111 = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label112 = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.Label)
        Me.Label113 = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.Label)
        Me.Label114 = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.Label)
        Me.Label115 = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.Label)
        Me.TextBox66 = CType(Me.Detail.Controls(6), DataDynamics.ActiveReports.TextBox)
        Me.TextBox67 = CType(Me.Detail.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.TextBox68 = CType(Me.Detail.Controls(8), DataDynamics.ActiveReports.TextBox)
        Me.TextBox69 = CType(Me.Detail.Controls(9), DataDynamics.ActiveReports.TextBox)
        Me.TextBox70 = CType(Me.Detail.Controls(10), DataDynamics.ActiveReports.TextBox)
        Me.Line8 = CType(Me.Detail.Controls(11), DataDynamics.ActiveReports.Line)
        Me.Label1 = CType(Me.Detail.Controls(12), DataDynamics.ActiveReports.Label)
        Me.Label9 = CType(Me.Detail.Controls(13), DataDynamics.ActiveReports.Label)
        Me.Label13 = CType(Me.Detail.Controls(14), DataDynamics.ActiveReports.Label)
        Me.Label14 = CType(Me.Detail.Controls(15), DataDynamics.ActiveReports.Label)
        Me.Label15 = CType(Me.Detail.Controls(16), DataDynamics.ActiveReports.Label)
        Me.Label16 = CType(Me.Detail.Controls(17), DataDynamics.ActiveReports.Label)
        ' TextBox9 through TextBox14 are six consecutive TextBox positions, 18 through 23. Two
        ' adjacent same-typed controls swapped in the layout, such as positions 20 and 21, pass
        ' both casts. TextBox11 and TextBox12 would then silently hold each other's control, so
        ' such edits need the mapping checked by hand.
        Me.TextBox9 = CType(Me.Detail.Controls(18), DataDynamics.ActiveReports.TextBox)
        Me.TextBox10 = CType(Me.Detail.Controls(19), DataDynamics.ActiveReports.TextBox)
        Me.TextBox11 = CType(Me.Detail.Controls(20), DataDynamics.ActiveReports.TextBox)
        Me.TextBox12 = CType(Me.Detail.Controls(21), DataDynamics.ActiveReports.TextBox)
        Me.TextBox13 = CType(Me.Detail.Controls(22), DataDynamics.ActiveReports.TextBox)
        Me.TextBox14 = CType(Me.Detail.Controls(23), DataDynamics.ActiveReports.TextBox)
        ' Line4 at 24 sits between a run of text boxes and a run of labels. If the layout gains
        ' one extra control before index 24, Controls(24) becomes the former TextBox14 and the
        ' Line cast fails here. That is the first checkpoint where such a shift shows up as an
        ' error rather than a silent mix-up.
        Me.Line4 = CType(Me.Detail.Controls(24), DataDynamics.ActiveReports.Line)
        Me.Label17 = CType(Me.Detail.Controls(25), DataDynamics.ActiveReports.Label)
        Me.Label18 = CType(Me.Detail.Controls(26), DataDynamics.ActiveReports.Label)
        Me.TextBox15 = CType(Me.Detail.Controls(27), DataDynamics.ActiveReports.TextBox)
        Me.Label19 = CType(Me.Detail.Controls(28), DataDynamics.ActiveReports.Label)
        Me.Label2 = CType(Me.Detail.Controls(29), DataDynamics.ActiveReports.Label)
        ' Positions 30, 31 and 32 are three consecutive text boxes after Label2 at 29. If a
        ' control is inserted at 29, Controls(30) becomes the old Label2, and the TextBox cast on
        ' this line throws. If the first-name and last-name boxes are swapped in the layout, both
        ' casts still succeed with the fields reversed.
        Me.txtBuyerInfoContactFirstName = CType(Me.Detail.Controls(30), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoContactLastName = CType(Me.Detail.Controls(31), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoCustomerMI = CType(Me.Detail.Controls(32), DataDynamics.ActiveReports.TextBox)
        Me.Label4 = CType(Me.Detail.Controls(33), DataDynamics.ActiveReports.Label)
        Me.Label5 = CType(Me.Detail.Controls(34), DataDynamics.ActiveReports.Label)
        ' Each of these text boxes is paired with a Label just before it: 34 with 35, 36 with 37,
        ' 38 with 39, 40 with 41. This alternation is why a single-position shift in this stretch
        ' is caught by a cast error, while a swap within a label-box pair is not possible without
        ' breaking both casts.
        Me.txtBuyerInfoContactDLNo = CType(Me.Detail.Controls(35), DataDynamics.ActiveReports.TextBox)
        Me.Label6 = CType(Me.Detail.Controls(36), DataDynamics.ActiveReports.Label)
        Me.txtBuyerInfoContactSSN = CType(Me.Detail.Controls(37), DataDynamics.ActiveReports.TextBox)
        Me.Label7 = CType(Me.Detail.Controls(38), DataDynamics.ActiveReports.Label)
        Me.txtBuyerInfoAddress1 = CType(Me.Detail.Controls(39), DataDynamics.ActiveReports.TextBox)
        Me.Label8 = CType(Me.Detail.Controls(40), DataDynamics.ActiveReports.Label)
        Me.txtBuyerInfoCity = CType(Me.Detail.Controls(41), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoState = CType(Me.Detail.Controls(42), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPostalCode = CType(Me.Detail.Controls(43), DataDynamics.ActiveReports.TextBox)
        Me.Label10 = CType(Me.Detail.Controls(44), DataDynamics.ActiveReports.Label)
        Me.txtBuyerInfoPhoneNumber = CType(Me.Detail.Controls(45), DataDynamics.ActiveReports.TextBox)
        Me.Label11 = CType(Me.Detail.Controls(46), DataDynamics.ActiveReports.Label)
        Me.Label12 = CType(Me.Detail.Controls(47), DataDynamics.ActiveReports.Label)
        Me.Label20 = CType(Me.Detail.Controls(48), DataDynamics.ActiveReports.Label)
        Me.Label21 = CType(Me.Detail.Controls(49), DataDynamics.ActiveReports.Label)
        Me.Label22 = CType(Me.Detail.Controls(50), DataDynamics.ActiveReports.Label)
        Me.Label23 = CType(Me.Detail.Controls(51), DataDynamics.ActiveReports.Label)
        Me.Label24 = CType(Me.Detail.Controls(52), DataDynamics.ActiveReports.Label)
        ' Positions 53 through 57 are five text boxes in a row. Only their layout order links
        ' txtBuyerInfoContactBDay to position 57 rather than, say, the previous-postal-code
        ' control at 56, since all five have the same type.
        Me.txtBuyerInfoPrevAddress1 = CType(Me.Detail.Controls(53), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPrevCity = CType(Me.Detail.Controls(54), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPrevState = CType(Me.Detail.Controls(55), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPrevPostalCode = CType(Me.Detail.Controls(56), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoContactBDay = CType(Me.Detail.Controls(57), DataDynamics.ActiveReports.TextBox)
        Me.Label25 = CType(Me.Detail.Controls(58), DataDynamics.ActiveReports.Label)
        Me.Label26 = CType(Me.Detail.Controls(59), DataDynamics.ActiveReports.Label)
        ' Four text boxes at 60 through 63 pair months and years for two addresses. A swap between
        ' any two of them in the layout passes every cast and is visible only in the rendered
        ' output, for example a year value appearing in a months box.
        Me.txtBuyerInfoCurAddrMo = CType(Me.Detail.Controls(60), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoCurAddrYear = CType(Me.Detail.Controls(61), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPrev1AddrMo = CType(Me.Detail.Controls(62), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPrev1AddrYear = CType(Me.Detail.Controls(63), DataDynamics.ActiveReports.TextBox)
        Me.Label27 = CType(Me.Detail.Controls(64), DataDynamics.ActiveReports.Label)
        Me.Label28 = CType(Me.Detail.Controls(65), DataDynamics.ActiveReports.Label)
        Me.Label29 = CType(Me.Detail.Controls(66), DataDynamics.ActiveReports.Label)
        Me.Label30 = CType(Me.Detail.Controls(67), DataDynamics.ActiveReports.Label)
        Me.Label31 = CType(Me.Detail.Controls(68), DataDynamics.ActiveReports.Label)
        Me.Label32 = CType(Me.Detail.Controls(69), DataDynamics.ActiveReports.Label)
        ' Eight text boxes in a row at 70 through 77, the longest same-type run so far. Note that
        ' the year box is bound at 76 and the month box at 77, the reverse of the month-then-year
        ' order at 60 to 63. The field names follow whatever the layout holds at those indices.
        Me.txtBuyerInfoPrevAddress3 = CType(Me.Detail.Controls(70), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPrevCity3 = CType(Me.Detail.Controls(71), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPrevState3 = CType(Me.Detail.Controls(72), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPrevPostalCode3 = CType(Me.Detail.Controls(73), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPhoneNumber2 = CType(Me.Detail.Controls(74), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPhoneNumber3 = CType(Me.Detail.Controls(75), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPrev2AddrYear = CType(Me.Detail.Controls(76), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPrev2AddrMo = CType(Me.Detail.Controls(77), DataDynamics.ActiveReports.TextBox)
        ' Labels 33 through 52 take twenty consecutive positions, 78 through 97. Any shift inside
        ' this run goes undetected until Line at 98, where a Label arriving instead of a Line
        ' makes the cast fail.
        Me.Label33 = CType(Me.Detail.Controls(78), DataDynamics.ActiveReports.Label)
        Me.Label34 = CType(Me.Detail.Controls(79), DataDynamics.ActiveReports.Label)
        Me.Label35 = CType(Me.Detail.Controls(80), DataDynamics.ActiveReports.Label)
        Me.Label36 = CType(Me.Detail.Controls(81), DataDynamics.ActiveReports.Label)
        Me.Label37 = CType(Me.Detail.Controls(82), DataDynamics.ActiveReports.Label)
        Me.Label38 = CType(Me.Detail.Controls(83), DataDynamics.ActiveReports.Label)
        Me.Label39 = CType(Me.Detail.Controls(84), DataDynamics.ActiveReports.Label)
        Me.Label40 = CType(Me.Detail.Controls(85), DataDynamics.ActiveReports.Label)
        Me.Label41 = CType(Me.Detail.Controls(86), DataDynamics.ActiveReports.Label)
        Me.Label42 = CType(Me.Detail.Controls(87), DataDynamics.ActiveReports.Label)
        Me.Label43 = CType(Me.Detail.Controls(88), DataDynamics.ActiveReports.Label)
        Me.Label44 = CType(Me.Detail.Controls(89), DataDynamics.ActiveReports.Label)
        Me.Label45 = CType(Me.Detail.Controls(90), DataDynamics.ActiveReports.Label)
        Me.Label46 = CType(Me.Detail.Controls(91), DataDynamics.ActiveReports.Label)
        Me.Label47 = CType(Me.Detail.Controls(92), DataDynamics.ActiveReports.Label)
        Me.Label48 = CType(Me.Detail.Controls(93), DataDynamics.ActiveReports.Label)
        Me.Label49 = CType(Me.Detail.Controls(94), DataDynamics.ActiveReports.Label)
        Me.Label50 = CType(Me.Detail.Controls(95), DataDynamics.ActiveReports.Label)
        Me.Label51 = CType(Me.Detail.Controls(96), DataDynamics.ActiveReports.Label)
        Me.Label52 = CType(Me.Detail.Controls(97), DataDynamics.ActiveReports.Label)
        ' Line, Label53 and Line1 at 98, 99 and 100 form a Line-Label-Line pattern. A shift of one
        ' in either direction puts a Label where a Line is expected, or the reverse, so this trio
        ' catches layout edits made anywhere earlier in the detail section.
        Me.Line = CType(Me.Detail.Controls(98), DataDynamics.ActiveReports.Line)
        Me.Label53 = CType(Me.Detail.Controls(99), DataDynamics.ActiveReports.Label)
        Me.Line1 = CType(Me.Detail.Controls(100), DataDynamics.ActiveReports.Line)
        ' Sixteen text boxes follow at 101 through 116: one occupation box, then three groups of
        ' employer, address, phone, years and months. The suffixes 1 and 2 on the field names only
        ' distinguish groups. A group's place in the layout, not its suffix, decides which control
        ' each field receives.
        Me.txtBuyerInfoExtendedOccupation = CType(Me.Detail.Controls(101), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedEmployer = CType(Me.Detail.Controls(102), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedAddress = CType(Me.Detail.Controls(103), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedPhone = CType(Me.Detail.Controls(104), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedYears = CType(Me.Detail.Controls(105), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedMonths = CType(Me.Detail.Controls(106), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedEmployer1 = CType(Me.Detail.Controls(107), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedAddress1 = CType(Me.Detail.Controls(108), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedPhone1 = CType(Me.Detail.Controls(109), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedYears1 = CType(Me.Detail.Controls(110), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedMonths1 = CType(Me.Detail.Controls(111), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedEmployer2 = CType(Me.Detail.Controls(112), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedAddress2 = CType(Me.Detail.Controls(113), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedPhone2 = CType(Me.Detail.Controls(114), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedYears2 = CType(Me.Detail.Controls(115), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedMonths2 = CType(Me.Detail.Controls(116), DataDynamics.ActiveReports.TextBox)
        ' Labels 54 through 58 at 117 through 121 separate the employer boxes from the bankruptcy
        ' and income boxes. A missing employer box in the layout would move a Label to index 116,
        ' which fails the TextBox cast for txtBuyerInfoExtendedMonths2.
        Me.Label54 = CType(Me.Detail.Controls(117), DataDynamics.ActiveReports.Label)
        Me.Label55 = CType(Me.Detail.Controls(118), DataDynamics.ActiveReports.Label)
        Me.Label56 = CType(Me.Detail.Controls(119), DataDynamics.ActiveReports.Label)
        Me.Label57 = CType(Me.Detail.Controls(120), DataDynamics.ActiveReports.Label)
        Me.Label58 = CType(Me.Detail.Controls(121), DataDynamics.ActiveReports.Label)
        ' Five text boxes at 122 through 126. The MonthlyTotalIncome field is only bound here, not
        ' computed: no code in this class adds the gross, alimony and other amounts. Any total it
        ' shows comes from the layout or the data.
        Me.txtBuyerInfoBankruptcy = CType(Me.Detail.Controls(122), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoMonthlyGrossIncome = CType(Me.Detail.Controls(123), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoMonthlyAlimonyIncome = CType(Me.Detail.Controls(124), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoMonthlyOtherIncome = CType(Me.Detail.Controls(125), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoMonthlyTotalIncome = CType(Me.Detail.Controls(126), DataDynamics.ActiveReports.TextBox)
        ' Line3 at 127 is another type checkpoint between runs of text boxes and labels. A
        ' one-position shift on either side makes this cast fail.
        Me.Line3 = CType(Me.Detail.Controls(127), DataDynamics.ActiveReports.Line)
        Me.Label59 = CType(Me.Detail.Controls(128), DataDynamics.ActiveReports.Label)
        Me.Label68 = CType(Me.Detail.Controls(129), DataDynamics.ActiveReports.Label)
        ' From here through 177, fields alternate in short runs of numbered TextBox and Label
        ' controls. Their names carry no meaning, so the only record of what each shows is the
        ' layout file. Compare the index in each CType call with the layout's control order when
        ' editing.
        Me.TextBox23 = CType(Me.Detail.Controls(130), DataDynamics.ActiveReports.TextBox)
        Me.TextBox24 = CType(Me.Detail.Controls(131), DataDynamics.ActiveReports.TextBox)
        Me.TextBox25 = CType(Me.Detail.Controls(132), DataDynamics.ActiveReports.TextBox)
        Me.Label69 = CType(Me.Detail.Controls(133), DataDynamics.ActiveReports.Label)
        Me.Label70 = CType(Me.Detail.Controls(134), DataDynamics.ActiveReports.Label)
        Me.TextBox26 = CType(Me.Detail.Controls(135), DataDynamics.ActiveReports.TextBox)
        Me.Label71 = CType(Me.Detail.Controls(136), DataDynamics.ActiveReports.Label)
        Me.TextBox27 = CType(Me.Detail.Controls(137), DataDynamics.ActiveReports.TextBox)
        Me.Label72 = CType(Me.Detail.Controls(138), DataDynamics.ActiveReports.Label)
        Me.TextBox28 = CType(Me.Detail.Controls(139), DataDynamics.ActiveReports.TextBox)
        Me.Label73 = CType(Me.Detail.Controls(140), DataDynamics.ActiveReports.Label)
        Me.TextBox29 = CType(Me.Detail.Controls(141), DataDynamics.ActiveReports.TextBox)
        Me.TextBox30 = CType(Me.Detail.Controls(142), DataDynamics.ActiveReports.TextBox)
        Me.TextBox31 = CType(Me.Detail.Controls(143), DataDynamics.ActiveReports.TextBox)
        Me.Label74 = CType(Me.Detail.Controls(144), DataDynamics.ActiveReports.Label)
        ' TextBox32 at 145 is a lone text box between labels at 144 and 146. Like the label-box
        ' pairs earlier, it makes a shift of one position in this area fail a cast immediately.
        Me.TextBox32 = CType(Me.Detail.Controls(145), DataDynamics.ActiveReports.TextBox)
        Me.Label75 = CType(Me.Detail.Controls(146), DataDynamics.ActiveReports.Label)
        Me.Label76 = CType(Me.Detail.Controls(147), DataDynamics.ActiveReports.Label)
        Me.Label77 = CType(Me.Detail.Controls(148), DataDynamics.ActiveReports.Label)
        Me.Label78 = CType(Me.Detail.Controls(149), DataDynamics.ActiveReports.Label)
        Me.Label79 = CType(Me.Detail.Controls(150), DataDynamics.ActiveReports.Label)
        Me.Label80 = CType(Me.Detail.Controls(151), DataDynamics.ActiveReports.Label)
        Me.Label81 = CType(Me.Detail.Controls(152), DataDynamics.ActiveReports.Label)
        ' TextBox33 through TextBox37 fill 153 through 157, and TextBox38 through TextBox41 fill
        ' 160 through 163. Each run is bounded by labels, so a shift across a boundary throws, but
        ' a reorder within a run does not.
        Me.TextBox33 = CType(Me.Detail.Controls(153), DataDynamics.ActiveReports.TextBox)
        Me.TextBox34 = CType(Me.Detail.Controls(154), DataDynamics.ActiveReports.TextBox)
        Me.TextBox35 = CType(Me.Detail.Controls(155), DataDynamics.ActiveReports.TextBox)
        Me.TextBox36 = CType(Me.Detail.Controls(156), DataDynamics.ActiveReports.TextBox)
        Me.TextBox37 = CType(Me.Detail.Controls(157), DataDynamics.ActiveReports.TextBox)
        Me.Label82 = CType(Me.Detail.Controls(158), DataDynamics.ActiveReports.Label)
        Me.Label83 = CType(Me.Detail.Controls(159), DataDynamics.ActiveReports.Label)
        Me.TextBox38 = CType(Me.Detail.Controls(160), DataDynamics.ActiveReports.TextBox)
        Me.TextBox39 = CType(Me.Detail.Controls(161), DataDynamics.ActiveReports.TextBox)
        Me.TextBox40 = CType(Me.Detail.Controls(162), DataDynamics.ActiveReports.TextBox)
        Me.TextBox41 = CType(Me.Detail.Controls(163), DataDynamics.ActiveReports.TextBox)
        Me.Label84 = CType(Me.Detail.Controls(164), DataDynamics.ActiveReports.Label)
        Me.Label85 = CType(Me.Detail.Controls(165), DataDynamics.ActiveReports.Label)
        Me.Label86 = CType(Me.Detail.Controls(166), DataDynamics.ActiveReports.Label)
        Me.Label87 = CType(Me.Detail.Controls(167), DataDynamics.ActiveReports.Label)
        Me.Label88 = CType(Me.Detail.Controls(168), DataDynamics.ActiveReports.Label)
        Me.Label89 = CType(Me.Detail.Controls(169), DataDynamics.ActiveReports.Label)
        ' Eight text boxes at 170 through 177, all numbered fields. Reordering any of them in the
        ' layout passes every cast and changes which control each name refers to.
        Me.TextBox42 = CType(Me.Detail.Controls(170), DataDynamics.ActiveReports.TextBox)
        Me.TextBox43 = CType(Me.Detail.Controls(171), DataDynamics.ActiveReports.TextBox)
        Me.TextBox44 = CType(Me.Detail.Controls(172), DataDynamics.ActiveReports.TextBox)
        Me.TextBox45 = CType(Me.Detail.Controls(173), DataDynamics.ActiveReports.TextBox)
        Me.TextBox46 = CType(Me.Detail.Controls(174), DataDynamics.ActiveReports.TextBox)
        Me.TextBox47 = CType(Me.Detail.Controls(175), DataDynamics.ActiveReports.TextBox)
        Me.TextBox48 = CType(Me.Detail.Controls(176), DataDynamics.ActiveReports.TextBox)
        Me.TextBox49 = CType(Me.Detail.Controls(177), DataDynamics.ActiveReports.TextBox)
        ' Twenty labels at 178 through 197, the second long run of labels. Line6 at 198 is the
        ' next point where a shift anywhere in or before this run causes a cast failure.
        Me.Label90 = CType(Me.Detail.Controls(178), DataDynamics.ActiveReports.Label)
        Me.Label91 = CType(Me.Detail.Controls(179), DataDynamics.ActiveReports.Label)
        Me.Label92 = CType(Me.Detail.Controls(180), DataDynamics.ActiveReports.Label)
        Me.Label93 = CType(Me.Detail.Controls(181), DataDynamics.ActiveReports.Label)
        Me.Label94 = CType(Me.Detail.Controls(182), DataDynamics.ActiveReports.Label)
        Me.Label95 = CType(Me.Detail.Controls(183), DataDynamics.ActiveReports.Label)
        Me.Label96 = CType(Me.Detail.Controls(184), DataDynamics.ActiveReports.Label)
        Me.Label97 = CType(Me.Detail.Controls(185), DataDynamics.ActiveReports.Label)
        Me.Label98 = CType(Me.Detail.Controls(186), DataDynamics.ActiveReports.Label)
        Me.Label99 = CType(Me.Detail.Controls(187), DataDynamics.ActiveReports.Label)
        Me.Label100 = CType(Me.Detail.Controls(188), DataDynamics.ActiveReports.Label)
        Me.Label101 = CType(Me.Detail.Controls(189), DataDynamics.ActiveReports.Label)
        Me.Label102 = CType(Me.Detail.Controls(190), DataDynamics.ActiveReports.Label)
        Me.Label103 = CType(Me.Detail.Controls(191), DataDynamics.ActiveReports.Label)
        Me.Label104 = CType(Me.Detail.Controls(192), DataDynamics.ActiveReports.Label)
        Me.Label105 = CType(Me.Detail.Controls(193), DataDynamics.ActiveReports.Label)
        Me.Label106 = CType(Me.Detail.Controls(194), DataDynamics.ActiveReports.Label)
        Me.Label107 = CType(Me.Detail.Controls(195), DataDynamics.ActiveReports.Label)
        Me.Label108 = CType(Me.Detail.Controls(196), DataDynamics.ActiveReports.Label)
        Me.Label109 = CType(Me.Detail.Controls(197), DataDynamics.ActiveReports.Label)
        ' Line6 at 198 and Label110 at 199 end the long label run and come just before sixteen
        ' text boxes. With one extra layout control anywhere before this point, Controls(198)
        ' would be Label109 and this Line cast would throw.
        Me.Line6 = CType(Me.Detail.Controls(198), DataDynamics.ActiveReports.Line)
        Me.Label110 = CType(Me.Detail.Controls(199), DataDynamics.ActiveReports.Label)
        ' TextBox50 through TextBox65 take sixteen consecutive positions, 200 through 215. The
        ' next type change is Label3 at 216, so the exact order of these sixteen in the layout is
        ' the only thing keeping each field on its intended control.
        Me.TextBox50 = CType(Me.Detail.Controls(200), DataDynamics.ActiveReports.TextBox)
        Me.TextBox51 = CType(Me.Detail.Controls(201), DataDynamics.ActiveReports.TextBox)
        Me.TextBox52 = CType(Me.Detail.Controls(202), DataDynamics.ActiveReports.TextBox)
        Me.TextBox53 = CType(Me.Detail.Controls(203), DataDynamics.ActiveReports.TextBox)
        Me.TextBox54 = CType(Me.Detail.Controls(204), DataDynamics.ActiveReports.TextBox)
        Me.TextBox55 = CType(Me.Detail.Controls(205), DataDynamics.ActiveReports.TextBox)
        Me.TextBox56 = CType(Me.Detail.Controls(206), DataDynamics.ActiveReports.TextBox)
        Me.TextBox57 = CType(Me.Detail.Controls(207), DataDynamics.ActiveReports.TextBox)
        Me.TextBox58 = CType(Me.Detail.Controls(208), DataDynamics.ActiveReports.TextBox)
        Me.TextBox59 = CType(Me.Detail.Controls(209), DataDynamics.ActiveReports.TextBox)
        Me.TextBox60 = CType(Me.Detail.Controls(210), DataDynamics.ActiveReports.TextBox)
        Me.TextBox61 = CType(Me.Detail.Controls(211), DataDynamics.ActiveReports.TextBox)
        Me.TextBox62 = CType(Me.Detail.Controls(212), DataDynamics.ActiveReports.TextBox)
        Me.TextBox63 = CType(Me.Detail.Controls(213), DataDynamics.ActiveReports.TextBox)
        Me.TextBox64 = CType(Me.Detail.Controls(214), DataDynamics.ActiveReports.TextBox)
        Me.TextBox65 = CType(Me.Detail.Controls(215), DataDynamics.ActiveReports.TextBox)
        ' Six labels at 216 through 221, including Label3, whose number is out of sequence with
        ' its neighbours. Numbers in these names do not follow layout position; the CType index is
        ' the value that matters.
        Me.Label3 = CType(Me.Detail.Controls(216), DataDynamics.ActiveReports.Label)
        Me.Label60 = CType(Me.Detail.Controls(217), DataDynamics.ActiveReports.Label)
        Me.Label61 = CType(Me.Detail.Controls(218), DataDynamics.ActiveReports.Label)
        Me.Label62 = CType(Me.Detail.Controls(219), DataDynamics.ActiveReports.Label)
        Me.Label63 = CType(Me.Detail.Controls(220), DataDynamics.ActiveReports.Label)
        Me.Label64 = CType(Me.Detail.Controls(221), DataDynamics.ActiveReports.Label)
        ' Seven text boxes at 222 through 228, bounded by Label64 before and Line5 after. Adding
        ' or removing one box in this group of the layout shifts Line5 and makes the cast on the
        ' next group's first line fail.
        Me.txtBuyerInfoPRName = CType(Me.Detail.Controls(222), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPRAddress = CType(Me.Detail.Controls(223), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPRCity = CType(Me.Detail.Controls(224), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPRState = CType(Me.Detail.Controls(225), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPRPostal = CType(Me.Detail.Controls(226), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPRPhone = CType(Me.Detail.Controls(227), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoPRRelationship = CType(Me.Detail.Controls(228), DataDynamics.ActiveReports.TextBox)
        ' Line5 at 229 and Labels 65, 66, 67, 116 and 117 at 230 through 234. The label numbers
        ' jump from 67 to 116 while positions stay consecutive, which again shows that the name
        ' suffixes are not indices.
        Me.Line5 = CType(Me.Detail.Controls(229), DataDynamics.ActiveReports.Line)
        Me.Label65 = CType(Me.Detail.Controls(230), DataDynamics.ActiveReports.Label)
        Me.Label66 = CType(Me.Detail.Controls(231), DataDynamics.ActiveReports.Label)
        Me.Label67 = CType(Me.Detail.Controls(232), DataDynamics.ActiveReports.Label)
        Me.Label116 = CType(Me.Detail.Controls(233), DataDynamics.ActiveReports.Label)
        Me.Label117 = CType(Me.Detail.Controls(234), DataDynamics.ActiveReports.Label)
        ' TextBox, then TextBox1 through TextBox6, at 235 through 241: seven text boxes in a row,
        ' ending at Line9 at 242. The field named TextBox shares its name with the control type,
        ' which is why every cast target is written with its full namespace.
        Me.TextBox = CType(Me.Detail.Controls(235), DataDynamics.ActiveReports.TextBox)
        Me.TextBox1 = CType(Me.Detail.Controls(236), DataDynamics.ActiveReports.TextBox)
        Me.TextBox2 = CType(Me.Detail.Controls(237), DataDynamics.ActiveReports.TextBox)
        Me.TextBox3 = CType(Me.Detail.Controls(238), DataDynamics.ActiveReports.TextBox)
        Me.TextBox4 = CType(Me.Detail.Controls(239), DataDynamics.ActiveReports.TextBox)
        Me.TextBox5 = CType(Me.Detail.Controls(240), DataDynamics.ActiveReports.TextBox)
        Me.TextBox6 = CType(Me.Detail.Controls(241), DataDynamics.ActiveReports.TextBox)
        ' Line9 at 242 followed by seven labels at 243 through 249. A count mismatch in the
        ' preceding seven text boxes would place a TextBox at 242, and the Line cast would throw
        ' here.
        Me.Line9 = CType(Me.Detail.Controls(242), DataDynamics.ActiveReports.Line)
        Me.Label118 = CType(Me.Detail.Controls(243), DataDynamics.ActiveReports.Label)
        Me.Label119 = CType(Me.Detail.Controls(244), DataDynamics.ActiveReports.Label)
        Me.Label120 = CType(Me.Detail.Controls(245), DataDynamics.ActiveReports.Label)
        Me.Label121 = CType(Me.Detail.Controls(246), DataDynamics.ActiveReports.Label)
        Me.Label122 = CType(Me.Detail.Controls(247), DataDynamics.ActiveReports.Label)
        Me.Label123 = CType(Me.Detail.Controls(248), DataDynamics.ActiveReports.Label)
        Me.Label124 = CType(Me.Detail.Controls(249), DataDynamics.ActiveReports.Label)
        ' Five mortgage-named text boxes at 250 through 254. After this, labels and text boxes
        ' alternate one for one until the end of the binding.
        Me.txtBuyerInfoExtendedMortName = CType(Me.Detail.Controls(250), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedMortAddress = CType(Me.Detail.Controls(251), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedMortAcctNum = CType(Me.Detail.Controls(252), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedMortBalance = CType(Me.Detail.Controls(253), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedMortPayment = CType(Me.Detail.Controls(254), DataDynamics.ActiveReports.TextBox)
        ' From 255 to 264, each text box has a label directly before it: 255 with 256, 257 with
        ' 258, 259 with 260, 261 with 262. A single inserted or removed control in this stretch is
        ' caught by a failed cast on the next line.
        Me.Label125 = CType(Me.Detail.Controls(255), DataDynamics.ActiveReports.Label)
        Me.txtBuyerInfoExtendedMortDtPurchased = CType(Me.Detail.Controls(256), DataDynamics.ActiveReports.TextBox)
        Me.Label126 = CType(Me.Detail.Controls(257), DataDynamics.ActiveReports.Label)
        Me.txtBuyerInfoExtendedMortHomeAge = CType(Me.Detail.Controls(258), DataDynamics.ActiveReports.TextBox)
        Me.Label127 = CType(Me.Detail.Controls(259), DataDynamics.ActiveReports.Label)
        Me.txtBuyerInfoExtendedMortCost = CType(Me.Detail.Controls(260), DataDynamics.ActiveReports.TextBox)
        Me.Label128 = CType(Me.Detail.Controls(261), DataDynamics.ActiveReports.Label)
        Me.txtBuyerInfoExtendedMortValue = CType(Me.Detail.Controls(262), DataDynamics.ActiveReports.TextBox)
        ' Two labels at 263 and 264, then the last two text boxes at 265 and 266. Index 266 is the
        ' highest position read, so extra controls added after it in the layout are loaded but not
        ' bound to any field.
        Me.Label129 = CType(Me.Detail.Controls(263), DataDynamics.ActiveReports.Label)
        Me.Label130 = CType(Me.Detail.Controls(264), DataDynamics.ActiveReports.Label)
        ' These last two text boxes are adjacent and of the same type, so swapping them in the
        ' layout goes undetected. The layout must keep the 2ndAmt control at 265 and the 2ndPmt
        ' control at 266 for the names to match their contents.
        Me.txtBuyerInfoExtendedMort2ndAmt = CType(Me.Detail.Controls(265), DataDynamics.ActiveReports.TextBox)
        Me.txtBuyerInfoExtendedMort2ndPmt = CType(Me.Detail.Controls(266), DataDynamics.ActiveReports.TextBox)
    End Sub

End Class
