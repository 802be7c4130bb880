' Prepares an ActiveReports report whose look and data bindings live in the
' TorvoDex.ActiveInventorybyStock.rpx layout resource. Construction runs InitializeReport. It
' loads that layout, exposes the layout's data source through ds, binds five section fields by
' name, and binds the header and detail controls by index. The structure matches
' ActiveInventoryFlooring in this document, but here 17 page header controls are bound instead of
' 16, and the detail section ends with a Label after nine text boxes.
Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document 

Public Class ActiveInventorybyStock
    Inherits ActiveReport

    ''' <summary>
    ''' InitializeReport runs inside the constructor, so the section and control fields are bound
    ''' before any caller gets the instance.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub

	''' <summary>
	''' The sections are declared WithEvents so handlers can attach through Handles clauses; this
	''' class attaches none.
	''' </summary>
	Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader = Nothing
	Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
	''' <summary>
	''' Public, unlike the other sections, so code outside the class can reach the detail section.
	''' </summary>
	Public WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
	Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
	Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter = Nothing
    ''' <summary>
    ''' Read from the loaded layout's data source rather than created here, and Public so outside
    ''' code can reach it.
    ''' </summary>
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
	''' <summary>
	''' The page header controls are declared in the same order as their PageHeader.Controls
	''' indices, 0 to 16.
	''' </summary>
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
	''' The detail controls sit at Detail.Controls indices 0 to 9. The last, Label13, is a Label;
	''' the nine before it are text boxes.
	''' </summary>
	Private txtStockNumber As DataDynamics.ActiveReports.TextBox = Nothing
	Private txtVehicleYear As DataDynamics.ActiveReports.TextBox = Nothing
	Private txtModel As DataDynamics.ActiveReports.TextBox = Nothing
	Private txtVinNumber As DataDynamics.ActiveReports.TextBox = Nothing
	Private txtTitleIn As DataDynamics.ActiveReports.TextBox = Nothing
	Private txtDateIn As DataDynamics.ActiveReports.TextBox = Nothing
	Private txtMileageIn As DataDynamics.ActiveReports.TextBox = Nothing
	Private txtAskingPrice As DataDynamics.ActiveReports.TextBox = Nothing
	Private TextBox As DataDynamics.ActiveReports.TextBox = Nothing
	Private Label13 As DataDynamics.ActiveReports.Label = Nothing
  
	Public Sub InitializeReport()
		' The layout has to load before anything below runs, because the data source, sections and
		' controls are all created by loading it.
		LoadLayout(Me.GetType, "TorvoDex.ActiveInventorybyStock.rpx")
        ' DataSource is converted to XMLDataSource at run time, so a layout with a different data
        ' source type makes this assignment throw.
        ds = Me.DataSource

        ' Each name must match a section name in the layout exactly.
        ReportHeader = Me.Sections("ReportHeader")
        PageHeader = Me.Sections("PageHeader")
        Detail = Me.Sections("Detail")
        PageFooter = Me.Sections("PageFooter")
        ReportFooter = Me.Sections("ReportFooter")
        ' Binding is by position. txtReportTitle is index 16 here but index 11 in
        ' ActiveInventoryFlooring, so indices cannot be copied between these reports. Reordering
        ' controls in the layout silently rebinds fields of the same type, and CType throws when
        ' the type at an index changes.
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
        ' Detail indices restart at 0. Index 9 is cast to Label, so a TextBox at that position in
        ' the layout would make CType throw.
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
