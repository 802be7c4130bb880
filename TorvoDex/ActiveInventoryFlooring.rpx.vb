' Builds an ActiveReports report whose content comes from a stored layout rather than from code.
' The constructor runs InitializeReport, which loads the TorvoDex.ActiveInventoryFlooring.rpx
' layout resource, copies the report's data source into ds, looks up five sections by name, and
' binds the page header and detail controls by their position in each section's Controls
' collection. Nothing here draws, computes or filters; every value shown comes from the layout and
' the data source attached to it.
Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document 

Public Class ActiveInventoryFlooring
    Inherits ActiveReport

    ''' <summary>
    ''' Because the constructor calls InitializeReport, every field below is bound by the time New
    ''' returns; before that call they all hold Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub

	''' <summary>
	''' WithEvents lets these sections take event handlers through Handles clauses; none are
	''' attached in this class.
	''' </summary>
	Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader = Nothing
	Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
	''' <summary>
	''' Detail is Public, so code outside the class can reach the detail section directly.
	''' </summary>
	Public WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
	Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
	Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter = Nothing
    ''' <summary>
    ''' Public, so outside code can reach the XML data source. It is not created here; it is read
    ''' from Me.DataSource once the layout has loaded.
    ''' </summary>
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
	''' <summary>
	''' The page header controls are declared in the same order as their PageHeader.Controls
	''' indices, 0 through 15.
	''' </summary>
	Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private Label2 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label3 As DataDynamics.ActiveReports.Label = Nothing
	Private TextBox3 As DataDynamics.ActiveReports.TextBox = Nothing
	Private Label5 As DataDynamics.ActiveReports.Label = Nothing
	Private Label6 As DataDynamics.ActiveReports.Label = Nothing
	Private Label7 As DataDynamics.ActiveReports.Label = Nothing
	Private Label8 As DataDynamics.ActiveReports.Label = Nothing
	Private Label9 As DataDynamics.ActiveReports.Label = Nothing
    Private txtReportTitle As DataDynamics.ActiveReports.TextBox = Nothing
	Private Label As DataDynamics.ActiveReports.Label = Nothing
	Private Label4 As DataDynamics.ActiveReports.Label = Nothing
	Private Label10 As DataDynamics.ActiveReports.Label = Nothing
	Private Label11 As DataDynamics.ActiveReports.Label = Nothing
    ''' <summary>
    ''' The detail controls follow, declared in the order of Detail.Controls indices 0 through 8.
    ''' </summary>
    Private txtStockNumber As DataDynamics.ActiveReports.TextBox = Nothing
	Private txtVehicleYear As DataDynamics.ActiveReports.TextBox = Nothing
	Private txtModel As DataDynamics.ActiveReports.TextBox = Nothing
	Private txtVinNumber As DataDynamics.ActiveReports.TextBox = Nothing
	Private TextBox As DataDynamics.ActiveReports.TextBox = Nothing
	Private txtVehicleCost As DataDynamics.ActiveReports.TextBox = Nothing
	Private txtFloorAmount As DataDynamics.ActiveReports.TextBox = Nothing
	Private txtFloorDateDue As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtFloorDatePaid As DataDynamics.ActiveReports.TextBox = Nothing
  
	Public Sub InitializeReport()
		' LoadLayout must run first: the data source, sections and controls read below exist only
		' after the layout named by this resource string has been loaded for Me.GetType.
		LoadLayout(Me.GetType, "TorvoDex.ActiveInventoryFlooring.rpx")
        ' Assigning the Object-typed DataSource to an XMLDataSource field converts it at run time,
        ' so a layout holding another kind of data source makes this line throw.
        ds = Me.DataSource

        ' These strings must match the section names in the loaded layout exactly.
        ReportHeader = Me.Sections("ReportHeader")
        PageHeader = Me.Sections("PageHeader")
        Detail = Me.Sections("Detail")
        PageFooter = Me.Sections("PageFooter")
        ReportFooter = Me.Sections("ReportFooter")
        ' Controls are bound by position, not by name. With this layout, index 11 is
        ' txtReportTitle, and Label, Label4, Label10 and Label11 take 12 to 15. Inserting,
        ' removing or moving a header control in the layout shifts every later index. Then a field
        ' can point at the wrong control, and CType throws when the type at an index changes, for
        ' example if a Label lands at index 2.
        Label1 = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
        Label2 = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
        TextBox1 = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.TextBox)
        TextBox2 = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.TextBox)
        Label3 = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.Label)
        TextBox3 = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.TextBox)
        Label5 = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.Label)
        Label6 = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.Label)
        Label7 = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
        Label8 = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.Label)
        Label9 = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.Label)
        txtReportTitle = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.TextBox)
        Label = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.Label)
        Label4 = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.Label)
        Label10 = CType(Me.PageHeader.Controls(14), DataDynamics.ActiveReports.Label)
        Label11 = CType(Me.PageHeader.Controls(15), DataDynamics.ActiveReports.Label)
        ' Indices restart at 0 because each section has its own Controls collection;
        ' txtFloorDatePaid, at index 8, is the last control bound.
        txtStockNumber = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        txtVehicleYear = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        txtModel = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        txtVinNumber = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        TextBox = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        txtVehicleCost = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
        txtFloorAmount = CType(Me.Detail.Controls(6), DataDynamics.ActiveReports.TextBox)
        txtFloorDateDue = CType(Me.Detail.Controls(7), DataDynamics.ActiveReports.TextBox)
        txtFloorDatePaid = CType(Me.Detail.Controls(8), DataDynamics.ActiveReports.TextBox)
    End Sub

End Class
