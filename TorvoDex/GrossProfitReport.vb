' Builds a gross-profit report on the ActiveReports engine. Its band layout comes from an embedded
' .rpx resource, loaded when the report is constructed. InitializeReport then copies the loaded
' sections and controls into typed fields, so other code can reach them by name. The layout must
' load before any of these lookups, because each one only reads what the layout created. Per-sale
' values sit in the Detail band, and the grand totals sit in the report footer.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.DataSources

Public Class GrossProfitReport
    Inherits DataDynamics.ActiveReports.ActiveReport

    ' Declare report controls
    Public ds As XMLDataSource = Nothing
    ''' <summary>
    ''' The control fields stay Nothing until InitializeReport fills them, so nothing should use
    ''' them before the constructor has finished.
    ''' </summary>
    Private Label1 As Label = Nothing
    Private Label2 As Label = Nothing
    Private TextBox1 As TextBox = Nothing
    Private TextBox2 As TextBox = Nothing
    Private Label8 As Label = Nothing
    Private Label11 As Label = Nothing
    Private txtReportTitle As TextBox = Nothing
    Private Label As Label = Nothing
    Private Label3 As Label = Nothing
    Private Label4 As Label = Nothing
    Private Label5 As Label = Nothing
    Private Label6 As Label = Nothing
    Private Label7 As Label = Nothing
    Private txtStockNumber As TextBox = Nothing
    Private txtSalesDate As TextBox = Nothing
    Private txtTotalCost As TextBox = Nothing
    Private txtTSalesProfit As TextBox = Nothing
    Private txtTFIProfit As TextBox = Nothing
    Private txtTGrossAmt As TextBox = Nothing
    Private txtTCommAmt As TextBox = Nothing
    Private txtTNetProfit As TextBox = Nothing
    Private Label9 As Label = Nothing
    Private Label10 As Label = Nothing
    Private Label12 As Label = Nothing
    Private Label13 As Label = Nothing
    Private Label14 As Label = Nothing
    Private Label15 As Label = Nothing
    Private Label16 As Label = Nothing
    Private Label17 As Label = Nothing
    Private txtTotalUnits As TextBox = Nothing
    Private txtTotalVehiclsCost As TextBox = Nothing
    Private txtTotalSalesProfit As TextBox = Nothing
    Private txtTotalFIProfit As TextBox = Nothing
    Private txtTotalGrossProfit As TextBox = Nothing
    Private txtTotalCommAmt As TextBox = Nothing
    Private txtTotalNetProfit As TextBox = Nothing
    ' Declare report sections

    Private WithEvents ReportHeader As ReportHeader = Nothing
    ''' <summary>
    ''' WithEvents lets band events such as Format be handled with Handles clauses on these fields.
    ''' Detail is the only public section, so outside code can reach the per-row band directly.
    ''' </summary>
    Private WithEvents PageHeader As PageHeader = Nothing
    Public WithEvents Detail As Detail = Nothing
    Private WithEvents PageFooter As PageFooter = Nothing
    Private WithEvents ReportFooter As ReportFooter = Nothing

    ''' <summary>
    ''' The constructor calls InitializeReport, so a report made with New already has its layout,
    ''' data source and field references in place.
    ''' </summary>
    Public Sub New()
        InitializeReport()
    End Sub

    ''' <summary>
    ''' This is public, but a second call would run LoadLayout again and rebind every field to the
    ''' newly created controls.
    ''' </summary>
    Public Sub InitializeReport()
        ' Me.GetType tells LoadLayout to look for the resource in this class's assembly. The
        ' string must match the embedded resource's manifest name exactly, and every lookup below
        ' depends on this load succeeding.
        LoadLayout(Me.GetType, "TorvoDex.GrossProfitReport.rpx")

        ' Assign shortcut references to report controls
        ds = DataSource
        ' Assign shortcut references to report sections
        ReportHeader = Sections("ReportHeader")
        ' Sections are looked up by the names stored in the layout. Each result is implicitly
        ' converted to the field's type, so a name bound to a different kind of band fails with
        ' InvalidCastException.
        PageHeader = Sections("PageHeader")
        Detail = Sections("Detail")
        PageFooter = Sections("PageFooter")
        ReportFooter = Sections("ReportFooter")
        ' Assign shortcut references to page header/footer band controls
        Label1 = PageHeader.Controls(0)
        ' Controls are taken by position, following the order stored in the layout. If a new label
        ' is inserted before position 2, Controls(2) returns that label, and the assignment to
        ' TextBox1 fails its cast.
        Label2 = PageHeader.Controls(1)
        TextBox1 = PageHeader.Controls(2)
        TextBox2 = PageHeader.Controls(3)
        Label8 = PageHeader.Controls(4)
        Label11 = PageHeader.Controls(5)
        txtReportTitle = PageHeader.Controls(6)
        Label = PageHeader.Controls(7)
        Label3 = PageHeader.Controls(8)
        Label4 = PageHeader.Controls(9)
        Label5 = PageHeader.Controls(10)
        Label6 = PageHeader.Controls(11)
        Label7 = PageHeader.Controls(12)
        ' Assign shortcut references to Detail section controls
        txtStockNumber = Detail.Controls(0)
        ' The Detail band prints once per data row. Its eight text boxes, indices 0 to 7, hold
        ' that row's values.
        txtSalesDate = Detail.Controls(1)
        txtTotalCost = Detail.Controls(2)
        txtTSalesProfit = Detail.Controls(3)
        txtTFIProfit = Detail.Controls(4)
        txtTGrossAmt = Detail.Controls(5)
        txtTCommAmt = Detail.Controls(6)
        txtTNetProfit = Detail.Controls(7)
        ' Assign shortcut references to report footer controls
        Label9 = ReportFooter.Controls(0)
        ' Indices 0 to 7 of the report footer are captions. The text boxes start at index 8.
        Label10 = ReportFooter.Controls(1)
        Label12 = ReportFooter.Controls(2)
        Label13 = ReportFooter.Controls(3)
        Label14 = ReportFooter.Controls(4)
        Label15 = ReportFooter.Controls(5)
        Label16 = ReportFooter.Controls(6)
        Label17 = ReportFooter.Controls(7)
        ' The report footer prints once, after the last row. These seven text boxes, indices 8 to
        ' 14, hold the report-wide totals.
        txtTotalUnits = ReportFooter.Controls(8)
        txtTotalVehiclsCost = ReportFooter.Controls(9)
        txtTotalSalesProfit = ReportFooter.Controls(10)
        txtTotalFIProfit = ReportFooter.Controls(11)
        txtTotalGrossProfit = ReportFooter.Controls(12)
        txtTotalCommAmt = ReportFooter.Controls(13)
        txtTotalNetProfit = ReportFooter.Controls(14)
    End Sub

End Class
