' Builds a retail profit report from a layout stored as an embedded resource, then binds its
' sections, data source and controls to typed fields. The constructor calls InitializeReport,
' which must load the layout before it reads any section or control, because those exist only once
' the layout is loaded. Controls are looked up by position, so the fields depend on the control
' order saved in the layout.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports.DataSources
Public Class RetailProfitReport
     Inherits DataDynamics.ActiveReports.ActiveReport

 
    ''' <summary>
    ''' These section fields stay Nothing until InitializeReport fills them from the loaded layout
    ''' by section name.
    ''' </summary>
    Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader = Nothing
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Public WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter = Nothing

    ''' <summary>
    ''' Holds the layout's data source, converted to XMLDataSource on assignment; if the layout
    ''' defines a different source type the conversion throws, and if it defines none this stays
    ''' Nothing.
    ''' </summary>
    Public ds As XMLDataSource = Nothing

    Private Label1 As Label = Nothing
    Private Label2 As Label = Nothing
    Private TextBox1 As TextBox = Nothing
    Private TextBox2 As TextBox = Nothing
    Private Label8 As Label = Nothing
    Private Label11 As Label = Nothing
    Private txtReportTitle As TextBox = Nothing
    Private Label5 As Label = Nothing
    Private Label6 As Label = Nothing
    Private Label7 As Label = Nothing
    Private Label As Label = Nothing
    Private Label3 As Label = Nothing
    Private txtStockNumber As TextBox = Nothing
    Private txtSalesDate As TextBox = Nothing
    Private txtTGrossAmt As TextBox = Nothing
    Private txtTCommAmt As TextBox = Nothing
    Private txtTNetProfit As TextBox = Nothing
    Private txtVehicleYear As TextBox = Nothing
    Private txtMake As TextBox = Nothing
    Private txtModel As TextBox = Nothing
    Private txtContactFirstName As TextBox = Nothing
    Private txtContactLastName As TextBox = Nothing

    Private Label13 As Label = Nothing
    Private Label14 As Label = Nothing
    Private Label15 As Label = Nothing
    Private Label16 As Label = Nothing
    Private Label17 As Label = Nothing
    Private txtTotalUnits As TextBox = Nothing
    Private txtTotalGrossProfit As TextBox = Nothing
    Private txtTotalCommAmt As TextBox = Nothing
    Private txtTotalNetProfit As TextBox = Nothing
    Private txtAveGrossProfit As TextBox = Nothing
    Private txtAveCommAmount As TextBox = Nothing
    Private Label4 As Label = Nothing
    Private Label9 As Label = Nothing

    ''' <summary>
    ''' Loads the layout right away, so each new instance already has its sections and controls
    ''' bound.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        Me.InitializeReport()

    End Sub

    Public Sub InitializeReport()


        ' The resource name is resolved against this type's assembly.
        LoadLayout(Me.GetType(), "TorvoDex.RetailProfitSummary.rpx")

        ds = DataSource

        ReportHeader = Sections("ReportHeader")
        PageHeader = Sections("PageHeader")
        Detail = Sections("Detail")
        PageFooter = Sections("PageFooter")
        ReportFooter = Sections("ReportFooter")

        ' Each index must match the control's place in the page header's saved order; reordering
        ' controls in the layout shifts every later assignment, and a control of the wrong type
        ' fails at the conversion.
        Label1 = PageHeader.Controls(0)
        Label2 = PageHeader.Controls(1)
        TextBox1 = PageHeader.Controls(2)
        TextBox2 = PageHeader.Controls(3)
        Label8 = PageHeader.Controls(4)
        Label11 = PageHeader.Controls(5)
        txtReportTitle = PageHeader.Controls(6)
        Label5 = PageHeader.Controls(7)
        Label6 = PageHeader.Controls(8)
        Label7 = PageHeader.Controls(9)
        Label = PageHeader.Controls(10)
        Label3 = PageHeader.Controls(11)

        ' Detail controls are bound by index the same way, in the Detail section's saved order.
        txtStockNumber = Detail.Controls(0)
        txtSalesDate = Detail.Controls(1)
        txtTGrossAmt = Detail.Controls(2)
        txtTCommAmt = Detail.Controls(3)
        txtTNetProfit = Detail.Controls(4)
        txtVehicleYear = Detail.Controls(5)
        txtMake = Detail.Controls(6)
        txtModel = Detail.Controls(7)
        txtContactFirstName = Detail.Controls(8)
        txtContactLastName = Detail.Controls(9)

        ' Footer labels and totals are bound by index too, in the report footer's order, which
        ' prints after the last detail record.
        Label13 = ReportFooter.Controls(0)
        Label14 = ReportFooter.Controls(1)
        Label15 = ReportFooter.Controls(2)
        Label16 = ReportFooter.Controls(3)
        Label17 = ReportFooter.Controls(4)
        txtTotalUnits = ReportFooter.Controls(5)
        txtTotalGrossProfit = ReportFooter.Controls(6)
        txtTotalCommAmt = ReportFooter.Controls(7)
        txtTotalNetProfit = ReportFooter.Controls(8)
        txtAveGrossProfit = ReportFooter.Controls(9)
        txtAveCommAmount = ReportFooter.Controls(10)
        Label4 = ReportFooter.Controls(11)
        Label9 = ReportFooter.Controls(12)


    End Sub

End Class
