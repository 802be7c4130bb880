' Builds a sold-inventory report with one level of grouping, binding typed fields to the sections
' and controls of a layout loaded from an embedded resource at construction. The sequence matches
' the by-stock report, with a group header and group footer added between the page header and the
' detail band. The constructor calls InitializeReport, which loads the layout, copies the data
' source, and fetches all seven sections by name. It then reads controls by position from the page
' header, the group header and the detail band. Fields remain Nothing until that sequence
' completes.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Public Class SoldInventorybyYear
    Inherits DataDynamics.ActiveReports.ActiveReport
    Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader = Nothing
	Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
	''' <summary>
	''' The group header supplies only the make text box read at its index 0. The group footer is
	''' bound as a section, but none of its controls are read.
	''' </summary>
	Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader = Nothing
	''' <summary>
	''' Public, unlike the other sections, so code outside the class can reach the detail band after
	''' construction.
	''' </summary>
	Public WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
	Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter = Nothing
	Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
	Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter = Nothing
    ''' <summary>
    ''' Public so outside code can reach the data source; it is Nothing until InitializeReport
    ''' copies it from DataSource.
    ''' </summary>
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
    Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private Label2 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label3 As DataDynamics.ActiveReports.Label = Nothing
    Private Label4 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label5 As DataDynamics.ActiveReports.Label = Nothing
    Private Label6 As DataDynamics.ActiveReports.Label = Nothing
    Private Label7 As DataDynamics.ActiveReports.Label = Nothing
    Private Label8 As DataDynamics.ActiveReports.Label = Nothing
    Private Label9 As DataDynamics.ActiveReports.Label = Nothing
    Private Label10 As DataDynamics.ActiveReports.Label = Nothing
    Private Label11 As DataDynamics.ActiveReports.Label = Nothing
    Private Label12 As DataDynamics.ActiveReports.Label = Nothing
    Private txtReportTitle As DataDynamics.ActiveReports.TextBox = Nothing
    ''' <summary>
    ''' The one field bound from the group header rather than from the page header or the detail
    ''' band.
    ''' </summary>
    Private txtMake As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtStockNumber As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVehicleYear As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtModel As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVinNumber As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTitleIn As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDateIn As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtMileageIn As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtAskingPrice As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox As DataDynamics.ActiveReports.TextBox = nothing
    Private Label13 As DataDynamics.ActiveReports.Label = Nothing

    ''' <summary>
    ''' Construction alone yields a ready report, because the layout load and all field binding
    ''' happen in InitializeReport.
    ''' </summary>
    Public Sub New()
        InitializeReport()
    End Sub

    Public Sub InitializeReport()
        ' Loads the layout resource TorvoDex.ActiveInventory.rpx. That layout must define
        ' GroupHeader1 and GroupFooter1 as well as the other sections, and its controls must be in
        ' the order read below. The call must precede every lookup that follows.
        Me.LoadLayout(Me.GetType(), "TorvoDex.ActiveInventory.rpx")
        ' The data source is copied only after the layout has loaded.
        ds = DataSource
        Me.ReportHeader = CType(Me.Sections("ReportHeader"), DataDynamics.ActiveReports.ReportHeader)
        Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        ' Each section is looked up by name, so only the names must match the layout; the order of
        ' these lines does not matter.
        Me.GroupHeader1 = CType(Me.Sections("GroupHeader1"), DataDynamics.ActiveReports.GroupHeader)
        Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
        Me.GroupFooter1 = CType(Me.Sections("GroupFooter1"), DataDynamics.ActiveReports.GroupFooter)
        Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        Me.ReportFooter = CType(Me.Sections("ReportFooter"), DataDynamics.ActiveReports.ReportFooter)
        ' Page header controls are read at indexes 0 through 16, as in the by-stock report. A
        ' reordered layout makes CType raise InvalidCastException where a Label and a TextBox
        ' trade places, and binds the wrong control where the types still match.
        Label1 = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
        Label2 = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
        TextBox1 = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.TextBox)
        TextBox2 = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.TextBox)
        Label3 = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.Label)
        Label4 = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.Label)
        TextBox3 = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.TextBox)
        TextBox4 = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.TextBox)
        Label5 = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
        Label6 = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.Label)
        Label7 = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.Label)
        Label8 = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.Label)
        Label9 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.Label)
        Label10 = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.Label)
        Label11 = CType(Me.PageHeader.Controls(14), DataDynamics.ActiveReports.Label)
        Label12 = CType(Me.PageHeader.Controls(15), DataDynamics.ActiveReports.Label)
        txtReportTitle = CType(Me.PageHeader.Controls(16), DataDynamics.ActiveReports.TextBox)
        ' Index 0 is the only control read from the group header. If the layout places a label
        ' first, this cast fails. If it places another text box first, txtMake points at that text
        ' box instead.
        txtMake = CType(Me.GroupHeader1.Controls(0), DataDynamics.ActiveReports.TextBox)
        ' Detail controls are read at indexes 0 through 9, with index 8 a text box and index 9 a
        ' label, matching the by-stock report's detail band.
        txtStockNumber = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        txtVehicleYear = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        txtModel = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        txtVinNumber = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        txtTitleIn = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        txtDateIn = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
        txtMileageIn = CType(Me.Detail.Controls(6), DataDynamics.ActiveReports.TextBox)
        txtAskingPrice = CType(Me.Detail.Controls(7), DataDynamics.ActiveReports.TextBox)
        TextBox = CType(Me.Detail.Controls(8), DataDynamics.ActiveReports.TextBox)
        Label13 = CType(Me.Detail.Controls(9), DataDynamics.ActiveReports.Label)
    End Sub


End Class
