''' <summary>
''' The deal summary and purchase order print-outs of the deals window, in the report preview,
''' and the customer file that Customers prints.
''' </summary>
<Collection("TorvoDex")>
Public Class DealPrintTests
    Implements IDisposable

    Public Sub New()
        FreshDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frmDeals.GlobalForm.Close()
    End Sub

    Private Shared Function PageText(ByVal doc As DataDynamics.ActiveReports.Document.Document) As String
        Return String.Join(" ", doc.Pages.SelectMany(Function(p) p.Items).Select(Function(i) i.Text))
    End Function

    <Fact>
    Public Sub SavedDealPrintsSummaryAndPurchaseOrder()
        ' System Defaults with no fees: nothing is financed, and the deal still saves whole.
        Dim sys As New CalvaLia.csSystemSettings
        sys.DealTypeDefault = "Retail Finance"
        sys.InterestRateDefault = 12
        sys.PayPeriodDefault = "Monthly"
        sys.LoanTermDefault = 48
        sys.FirstDueInDefault = 30
        sys.UpdateSystemSettings()
        Dim v As New CalvaLia.csVehicle
        v.StockNumber = "P100"
        v.VinNumber = "1FAFP34N55W100002"
        v.VehicleYear = "2006"
        v.Make = "Ford"
        v.Model = "Taurus"
        v.AskingPrice = 7500
        v.InsertVehicle()

        ' Deals › New Deal, a buyer and the vehicle, saved.
        Dim f As frmDeals = frmDeals.GlobalForm
        Answer(Sub()
                   f.Show()
                   f.DealID = 0
                   f.NewDeal(True)
                   f.tblBuyConFirst.Text = "Ann"
                   f.tblBuyConLast.Text = "Lee"
                   f.VehID = v.VehicleID
                   f.LoadVehicle()
                   f.cmdSave.PerformClick()
               End Sub)
        Assert.Equal(v.VehicleID, CLng(Query("SELECT VehID FROM tblDealMain").Rows(0)(0)))

        ' The print buttons are on the deal structure tab.
        [Get](Of Infragistics.Win.UltraWinTabControl.UltraTabControl)(f, "utDeals").Tabs(3).Selected = True
        For Each button As String In {"cmdPrintSummary", "cmdPrintPurchaseOrder"}
            Dim s As String = Nothing
            Answer(Of frmPreviewReport)(Sub() Click(f, button), Sub(p) s = PageText(p.Report.Document))
            Assert.Contains("Lee", s)
            Assert.Contains("P100", s)
            Assert.Contains("1FAFP34N55W100002", s)
            Assert.Contains("7,500.00", s)
        Next

        ' Customers: the buyer's print writes the customer file, the buyer in it.
        Dim info As New frmCustomerInfo
        info.Show()
        info.LoadCustomer(CLng(Query("SELECT CustomerID FROM tblDealMain").Rows(0)(0)))
        Answer(Sub() Click(info, "cmdPrint"))
        info.Close()
        Assert.Contains("Lee", File.ReadAllText(Path.Combine(Application.StartupPath, "DDReports", "CustomerInfo.xml")))

        ' A deal whose vehicle has gone from the inventory still prints its summary.
        v.DeleteVehicle()
        Dim sNoVehicle As String = Nothing
        Answer(Of frmPreviewReport)(Sub() Click(f, "cmdPrintSummary"), Sub(p) sNoVehicle = PageText(p.Report.Document))
        Assert.Contains("Lee", sNoVehicle)
    End Sub

End Class
