' Prepares a grouped ActiveReports report. Besides the header, detail and footer sections of the
' other two reports, it has a group header and a group footer around the detail rows. The
' constructor runs InitializeReport, which loads the layout, copies its data source into ds, binds
' seven sections by name, and binds the page header, group header and detail controls by index.
' Only one group control is bound, txtMake in GroupHeader1. GroupFooter1 is bound as a section,
' but none of its controls are taken. The page header and detail indices match those in
' ActiveInventorybyStock control for control.
Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document

Public Class ActiveInventorybyYear
    Inherits ActiveReport

    ''' <summary>
    ''' Calling InitializeReport here binds every field during construction; until it returns they
    ''' are all Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub

	Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader = Nothing
	Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
	''' <summary>
	''' GroupHeader1 and GroupFooter1 bracket the detail rows; this class sets no grouping field, so
	''' how rows are grouped is left to the loaded layout.
	''' </summary>
	Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader = Nothing
	''' <summary>
	''' Detail is the only Public section, so outside code can reach it directly.
	''' </summary>
	Public WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
	Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter = Nothing
	Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
	Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter = Nothing
    ''' <summary>
    ''' Not created here: it takes whatever data source the loaded layout defines, and it is Public
    ''' so outside code can reach it.
    ''' </summary>
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
	''' <summary>
	''' The page header controls are declared in the order of their PageHeader.Controls indices, 0
	''' to 16.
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
	''' This is the one control bound from the group header, at GroupHeader1.Controls index 0.
	''' </summary>
	Private txtMake As DataDynamics.ActiveReports.TextBox = Nothing
    ''' <summary>
    ''' The detail controls follow, matching Detail.Controls indices 0 to 9, with Label13 last.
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
		' The layout comes from the resource TorvoDex.ActiveInventory.rpx. The section names and
		' control indices below must match that file, so layout changes for this report belong
		' there.
		LoadLayout(Me.GetType, "TorvoDex.ActiveInventory.rpx")
        ' DataSource is Object-typed and is converted to XMLDataSource at run time, so a layout
        ' defining another data source type makes this line throw.
        ds = Me.DataSource

        ' There are seven section names, including the two group sections; each must exist in the
        ' loaded layout under exactly this name.
        ReportHeader = Me.Sections("ReportHeader")
        PageHeader = Me.Sections("PageHeader")
        GroupHeader1 = Me.Sections("GroupHeader1")
        Detail = Me.Sections("Detail")
        GroupFooter1 = Me.Sections("GroupFooter1")
        PageFooter = Me.Sections("PageFooter")
        ReportFooter = Me.Sections("ReportFooter")
        ' Binding is by index. For example, TextBox3 is index 6 because Label3 and Label4 sit at 4
        ' and 5. Adding, removing or moving a page header control in the layout shifts later
        ' indices, which rebinds fields of the same type to the wrong control and makes CType
        ' throw when a type changes.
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
        ' GroupHeader1 has its own Controls collection, so txtMake is index 0 even though 17 page
        ' header controls were bound before it.
        txtMake = CType(Me.GroupHeader1.Controls(0), DataDynamics.ActiveReports.TextBox)
        ' Detail indices restart at 0. Index 9 is cast to Label, so changing that control's type
        ' in the layout makes this binding throw.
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
