''' <summary>
''' Reporting › Available System Reports (frmReports into frmPreviewReport) and
''' Reporting › Report Creator (frmReportCreator).
''' </summary>
<Collection("TorvoDex")>
Public Class ReportTests

    Public Sub New()
        FreshDatabase()
        Dim v As New CalvaLia.csVehicle
        v.StockNumber = "R100"
        v.VehicleYear = "2004"
        v.Model = "Accord"
        v.VinNumber = "1HGCM66554A000001"
        v.DateIn = Date.Today.AddDays(-10)
        v.AskingPrice = 9995
        v.Sold = "No"
        v.InsertVehicle()
    End Sub

    Private Shared Function PageText(ByVal doc As DataDynamics.ActiveReports.Document.Document) As String
        Return String.Join(" ", doc.Pages.SelectMany(Function(p) p.Items).Select(Function(i) i.Text))
    End Function

    ''' <summary>
    ''' A system report runs over the inventory into the preview, and the text export writes its
    ''' file (at c:\ as the code names it, the root here); an export whose file can't be written
    ''' (a folder in its place) is told in a message, and the preview stays.
    ''' </summary>
    <Fact>
    Public Sub SystemReportPreviewsAndExports()
        File.Delete("/preview.txt")
        Directory.CreateDirectory("/preview.xls")
        Dim frm As New frmReports
        frm.Show()
        For i As Integer = 0 To frm.lvResults.Rows.Count - 1
            If frm.lvResults.Rows(i).Cells(0).Text = "Active Inventory by Stock Number" Then frm.lvResults.Rows(i).Selected = True
        Next
        frm.ucSortOrder.SelectedRow = frm.ucSortOrder.Rows(0)
        frm.dtFrom.Value = Date.Today.AddDays(-30)
        frm.dtTo.Value = Date.Today.AddDays(1)

        Dim texts As List(Of String)
        Try
            texts = Answer(Of frmPreviewReport)(
                Sub() frm.cmdRunReport.PerformClick(),
                Sub(p)
                    Assert.Contains("R100", PageText(p.Report.Document))
                    Try
                        p.mnuTextExport.PerformClick()
                    Catch ex As System.ComponentModel.Win32Exception
                        ' The file is written; this machine has no program to open it with.
                    End Try
                    p.mnuXLSExport.PerformClick()
                End Sub)
        Finally
            Directory.Delete("/preview.xls")
        End Try
        Assert.Contains(texts, Function(t) t.Contains("preview.xls"))
        ' frmMain shows it modally, so closing hides it rather than disposing it.
        frm.Hide()
        Application.DoEvents()

        Assert.Contains("R100", File.ReadAllText("/preview.txt"))
    End Sub

    ''' <summary>
    ''' The report creator builds a report over a data file the program wrote, previews it and
    ''' saves a layout that runs as a system report does.
    ''' </summary>
    <Fact>
    Public Sub ReportCreatorPreviewsAndSavesLayout()
        Assert.True(CreateVehReportXML(Date.Today.AddDays(-30).ToString, Date.Today.AddDays(1).ToString, "StockNumber", "Stock"))
        Dim sLayout As String = Path.Combine(Application.StartupPath, "DDReports", "Lot Models.rpx")
        File.Delete(sLayout)

        Dim frm As frmReportCreator = frmReportCreator.GlobalForm
        frm.Show()
        frm.cboData.SelectedItem = "VehReport.xml"
        frm.clbFields.SetItemChecked(frm.clbFields.Items.IndexOf("StockNumber"), True)
        frm.clbFields.SetItemChecked(frm.clbFields.Items.IndexOf("Model"), True)
        frm.txtReportTitle.Text = "Lot Models"

        Answer(Of frmPreviewReport)(
            Sub() frm.cmdPreview.PerformClick(),
            Sub(p)
                Dim s As String = PageText(p.Report.Document)
                Assert.Contains("Lot Models", s)
                Assert.Contains("R100", s)
                Assert.Contains("Accord", s)
                Assert.DoesNotContain("1HGCM66554A000001", s)
            End Sub)
        Application.DoEvents()
        Answer(Sub() frm.cmdSave.PerformClick())
        frm.Close()

        Dim rpt As New DataDynamics.ActiveReports.ActiveReport
        rpt.LoadLayout(sLayout)
        rpt.Run()
        Assert.Contains("Accord", PageText(rpt.Document))
    End Sub

End Class
