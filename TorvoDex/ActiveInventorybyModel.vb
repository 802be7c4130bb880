' Connects an ActiveReports report to a layout stored as an embedded .rpx resource, building
' nothing in code. New calls InitializeReport, which loads the layout first and then copies the
' data source, the seven sections (looked up by name) and their controls (looked up by index) into
' fields. The fields and index mapping are identical to ActiveInventorybyMake; only the resource
' name differs. Any change to the control order in the .rpx has to be mirrored in the indices
' here.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Public Class ActiveInventorybyModel
    Inherits ActiveReport

    ''' <summary>
    ''' Set from the loaded layout's DataSource and Nothing before that; it is publicly reachable so
    ''' callers can get at the data source without going through the layout.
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
    Private txtMake As DataDynamics.ActiveReports.TextBox = Nothing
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
    ''' <summary>
    ''' The constructor does the full setup, so no separate initialisation call is needed before the
    ''' report is used.
    ''' </summary>
    Public Sub New()

        MyBase.New()
        InitializeReport()

    End Sub

    Public Sub InitializeReport()
        'Load layout of the report.
        Me.LoadLayout(Me.GetType, "TorvoDex.ActiveInventorybyModel.rpx")
        ' Read only after the layout is loaded, since that is where the data source comes from;
        ' the layout must use an XMLDataSource for this implicit conversion to succeed.
        Me.ds = Me.DataSource
        ' Each string has to match a section name in the .rpx.
        Me.ReportHeader = Me.Sections("ReportHeader")
        Me.PageHeader = Me.Sections("PageHeader")
        Me.GroupHeader1 = Me.Sections("GroupHeader1")
        Me.Detail = Me.Sections("Detail")
        Me.GroupFooter1 = Me.Sections("GroupFooter1")
        Me.PageFooter = Me.Sections("PageFooter")
        Me.ReportFooter = Me.Sections("ReportFooter")
        ' Seventeen page header controls, indices 0 to 16, are bound purely by position, so this
        ' list must change in step with any edit to that section's control order.
        Me.Label1 = Me.PageHeader.Controls(0)
        Me.Label2 = Me.PageHeader.Controls(1)
        Me.TextBox1 = Me.PageHeader.Controls(2)
        Me.TextBox2 = Me.PageHeader.Controls(3)
        Me.Label3 = Me.PageHeader.Controls(4)
        Me.Label4 = Me.PageHeader.Controls(5)
        Me.TextBox3 = Me.PageHeader.Controls(6)
        Me.TextBox4 = Me.PageHeader.Controls(7)
        Me.Label5 = Me.PageHeader.Controls(8)
        Me.Label6 = Me.PageHeader.Controls(9)
        Me.Label7 = Me.PageHeader.Controls(10)
        Me.Label8 = Me.PageHeader.Controls(11)
        Me.Label9 = Me.PageHeader.Controls(12)
        Me.Label10 = Me.PageHeader.Controls(13)
        Me.Label11 = Me.PageHeader.Controls(14)
        Me.Label12 = Me.PageHeader.Controls(15)
        Me.txtReportTitle = Me.PageHeader.Controls(16)
        ' Only index 0 of the group header is taken, and it is bound to txtMake.
        Me.txtMake = Me.GroupHeader1.Controls(0)
        ' Ten detail controls, indices 0 to 9; if the type at an index changes between Label and
        ' TextBox, that implicit conversion fails when the report is constructed.
        Me.txtStockNumber = Me.Detail.Controls(0)
        Me.txtVehicleYear = Me.Detail.Controls(1)
        Me.txtModel = Me.Detail.Controls(2)
        Me.txtVinNumber = Me.Detail.Controls(3)
        Me.txtTitleIn = Me.Detail.Controls(4)
        Me.txtDateIn = Me.Detail.Controls(5)
        Me.txtMileageIn = Me.Detail.Controls(6)
        Me.txtAskingPrice = Me.Detail.Controls(7)
        Me.TextBox = Me.Detail.Controls(8)
        Me.Label13 = Me.Detail.Controls(9)
    End Sub

#Region " ActiveReports Designer generated code "

#Region " ActiveReports Designer Variables "

    ''' <summary>
    ''' These stay Nothing until InitializeReport fills them by name; WithEvents permits Handles
    ''' clauses, but no section events are handled in this class.
    ''' </summary>
    Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader = Nothing
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader = Nothing
    Public WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter = Nothing
#End Region

#End Region

End Class
