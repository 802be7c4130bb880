''' <summary>
''' Lets the user pick a report group, a report and a sort order, then builds that report's XML data
''' and shows it in a preview dialog. On load, one CalvaLia.csAvReports object fills three grids in
''' turn: the report groups, the reports list and the sort choices. Clicking or selecting a group
''' reruns the reports query for that group's text and rebinds lvResults. Running a report
''' dispatches on a hidden cell of the selected report row that names a modReportXML builder, and
''' passes it the date range and sort key. It then loads the layout file named by another hidden
''' cell and points that layout at the generated XML.
''' </summary>
Public Class frmReports

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub frmReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rs As New CalvaLia.csAvReports
        Dim dtGroups As New DataTable("ReportGroups")
        Dim dtReports As New DataTable("AvReports")
        Dim dtSort As New DataTable("SortOrder")

        ' The same rs is reused for three queries, and each result is read from DataOut. So each
        ' DataOut read has to come straight after its own Select call.
        rs.SelectAvReportsAllGroups()
        dtGroups = rs.DataOut
        Me.ugReportGroups.DataSource = dtGroups.DefaultView
        Me.ugReportGroups.Text = "Active Inventory"

        rs.SelectAvReportsActiveInventory()
        dtReports = rs.DataOut
        Me.lvResults.DataSource = dtReports.DefaultView

        rs.SelectAvReportsFieldSorts()
        dtSort = rs.DataOut
        Me.ucSortOrder.DataSource = dtSort.DefaultView
        Me.ucSortOrder.Text = "Stock Number"

        rs = Nothing
    End Sub
    ''' <summary>
    ''' Click and RowSelected run the same query, so either way of choosing a group refreshes
    ''' lvResults.
    ''' </summary>
    Private Sub ugReportGroups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ugReportGroups.Click
        Dim rs As New CalvaLia.csAvReports
        Dim dtReports As New DataTable("AvReports")

        rs.ReportGroup = ugReportGroups.Text
        rs.SelectAvReportsGetGroup()
        dtReports = rs.DataOut
        Me.lvResults.DataSource = dtReports.DefaultView

        rs = Nothing
    End Sub
    Private Sub ugReportGroups_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles ugReportGroups.RowSelected
        Dim rs As New CalvaLia.csAvReports
        Dim dtReports As New DataTable("AvReports")

        rs.ReportGroup = ugReportGroups.Text
        rs.SelectAvReportsGetGroup()
        dtReports = rs.DataOut
        Me.lvResults.DataSource = dtReports.DefaultView

        rs = Nothing
    End Sub
    Private Sub lvResults_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles lvResults.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ' Only column 0 stays visible. Columns 3 to 5 stay in the data because cmdRunReport reads
        ' them from the selected row.
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
        e.Layout.Bands(0).Columns(4).Hidden = True
        e.Layout.Bands(0).Columns(5).Hidden = True
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub
    Private Sub cmdRunReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRunReport.Click

        ' Count is converted to Boolean, so with nothing selected this does nothing. Single-row
        ' selection in lvResults_InitializeLayout makes Rows(0) the chosen report.
        If lvResults.Selected.Rows.Count Then
            Dim rpt As New DataDynamics.ActiveReports.ActiveReport
            ' Cell 4 holds the builder name. A value matching no Case does nothing.
            Select Case lvResults.Selected.Rows(0).Cells(4).Text
                Case "CreateVehReportXML"
                    ' The sort key is the hidden column 1 of the selected sort row, not the text
                    ' the user sees. Cells 0 and 5 of the report row are passed as further builder
                    ' arguments.
                    modReportXML.CreateVehReportXML(dtFrom.Value.ToString, dtTo.Value.ToString, Me.ucSortOrder.SelectedRow.GetCellValue(Me.ucSortOrder.Rows.Band.Columns(1)).ToString, lvResults.Selected.Rows(0).Cells(0).Text, lvResults.Selected.Rows(0).Cells(5).Text)
                    ' The builder writes the XML first, then the layout is loaded, and then its
                    ' data source is pointed at that file. The cast assumes the layout's data
                    ' source is an XMLDataSource.
                    rpt.LoadLayout(modTools.AppPath() & "\DDReports\" & lvResults.Selected.Rows(0).Cells(3).Text)
                    CType(rpt.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource).FileURL = modTools.AppPath() & "\DDReports\" & "vehReport.xml"
                    ' RecordsetPattern picks the repeating Vehicles nodes as report records.
                    CType(rpt.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource).RecordsetPattern = "//Vehicles"
                    frmPreviewReport.txtFileLocation.Text = modTools.AppPath() & "\DDReports\" & lvResults.Selected.Rows(0).Cells(3).Text
                    frmPreviewReport.Report = rpt
                    frmPreviewReport.ShowDialog()
                Case "CreateCustomerReportXML"
                    modReportXML.CreateCustomerReportXML(dtFrom.Value.ToString, dtTo.Value.ToString, Me.ucSortOrder.SelectedRow.GetCellValue(Me.ucSortOrder.Rows.Band.Columns(1)).ToString, 0)
                Case "CreateFinDealXML"
                    modReportXML.CreateFinDealXML(dtFrom.Value.ToString, dtTo.Value.ToString, Me.ucSortOrder.SelectedRow.GetCellValue(Me.ucSortOrder.Rows.Band.Columns(1)).ToString, lvResults.Selected.Rows(0).Cells(0).Text)
                    rpt.LoadLayout(modTools.AppPath() & "\DDReports\" & lvResults.Selected.Rows(0).Cells(3).Text)
                    CType(rpt.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource).FileURL = modTools.AppPath() & "\DDReports\" & "DealFinReport.xml"
                    CType(rpt.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource).RecordsetPattern = "//DealFin"
                    frmPreviewReport.txtFileLocation.Text = modTools.AppPath() & "\DDReports\" & lvResults.Selected.Rows(0).Cells(3).Text
                    frmPreviewReport.Report = rpt
                    frmPreviewReport.ShowDialog()
            End Select
        End If
    End Sub
    Private Sub ucSortOrder_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ucSortOrder.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ' Column 1 is hidden but holds the sort key that cmdRunReport reads.
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub
End Class
