<Collection("TorvoDex")>
Public Class QuickDealTests
    Implements IDisposable

    Public Sub New()
        FreshDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frmDeals.GlobalForm.Close()
    End Sub

    ''' <summary>
    ''' Deals › Quick Deal picks a vehicle from the inventory search, works out tax, amount
    ''' financed and the payments, and prints (the print reads the deal open in the deals window).
    ''' </summary>
    <Fact>
    Public Sub QuickDealPicksVehicleWorksOutPaymentAndPrints()
        NewSavedDeal()
        Dim v As New CalvaLia.csVehicle
        v.StockNumber = "Q7" : v.VehicleYear = "2006" : v.Make = "Honda" : v.Model = "Fit"
        v.AskingPrice = 10000 : v.LicenseFee = 100 : v.Sold = "No"
        v.InsertVehicle()
        Dim q As New frmQuickDeal
        Answer(Of frmQuickDeal)(Sub() q.ShowDialog(),
            Sub(w)
                Answer(Of frmSDealVehicle)(Sub() Click(w, "cmdInvSearch"),
                    Sub(s)
                        s.uosSearchBy.Value = "StockNumber"
                        s.txtSearchText.Text = "Q7"
                        Click(s, "cmdOK")
                        s.lvResults.Rows(0).Selected = True
                        Raise(s.lvResults, "OnDoubleClick")
                    End Sub)
                Assert.Equal("2006 Honda Fit", [Get](Of Label)(w, "lblQDVehicle").Text)
                [Get](Of TextBox)(w, "txtQDCashDown").Text = "1000"
                Raise([Get](Of TextBox)(w, "txtQDCashDown"), "OnLostFocus")
                [Get](Of TextBox)(w, "txtQDAPRRate").Text = "12"
                Raise([Get](Of TextBox)(w, "txtQDAPRRate"), "OnLostFocus")
                ' 10,000 at 8.25% tax, plus the 100 licence fee, less 1,000 down.
                Assert.Equal("$825.00", [Get](Of TextBox)(w, "txtQDSalesTax").Text)
                Assert.Equal("$9,925.00", [Get](Of TextBox)(w, "txtQDAmountFinanced").Text)
                Assert.Equal(Format(-Microsoft.VisualBasic.Financial.Pmt(0.01, 36, 9925), "Currency"), [Get](Of Label)(w, "lblQD36").Text)
                Answer(Of frmPreviewReport)(Sub() Click(w, "cmdPrint"),
                    Sub(p) Assert.Contains(p.Report.Document.Pages(0).Items, Function(i) i.Text = "Lee"))
            End Sub)
    End Sub

    ''' <summary>Quick Deal: # Of Payments fills the payment, the last payment and the totals; an
    ''' empty one counts as none, and a down payment over the price leaves no payment.</summary>
    <Fact>
    Public Sub QuickDealNumberOfPaymentsFillsPaymentBoxes()
        Dim q As New frmQuickDeal
        Answer(Of frmQuickDeal)(Sub() q.ShowDialog(),
            Sub(w)
                For Each entry As String() In {New String() {"txtQDCashPrice", "11000"}, New String() {"txtQDCashDown", "5000"}, New String() {"txtQDAPRRate", "12"}}
                    [Get](Of TextBox)(w, entry(0)).Text = entry(1)
                    Raise([Get](Of TextBox)(w, entry(0)), "OnLostFocus")
                Next
                Dim boxes As String() = {"txtQDMonthlyPayment", "txtQDLastPayment", "txtQDTotalPayments", "txtQDFinanceCharge", "txtQDTotalSale"}
                Dim cbo As UltraCombo = [Get](Of UltraCombo)(w, "cboQDNumPayments")
                PickRow(cbo, "36")
                Assert.Equal({"$229.43", "$229.43", "$8,259.48", "$1,351.98", "$13,259.48"}, boxes.Select(Function(b) [Get](Of TextBox)(w, b).Text))
                cbo.Text = ""
                Raise(cbo, "OnLostFocus")
                Assert.All(boxes, Sub(b) Assert.Equal("$0.00", [Get](Of TextBox)(w, b).Text))
                ' A down payment over the price leaves nothing to finance, so no payment.
                [Get](Of TextBox)(w, "txtQDCashDown").Text = "20000"
                Raise([Get](Of TextBox)(w, "txtQDCashDown"), "OnLostFocus")
                Assert.Equal("$0.00", [Get](Of Label)(w, "lblQD36").Text)
            End Sub)
    End Sub

    ''' <summary>Quick Deal: text that is no number, left in a money, rate or # Of Payments box,
    ''' is told in a message.</summary>
    <Fact>
    Public Sub QuickDealTellsOfTextInANumberBox()
        Dim w As New frmQuickDeal
        w.Show()
        For Each name As String In {"txtQDCashPrice", "txtQDAPRRate", "cboQDNumPayments"}
            Dim box As Control = [Get](Of Control)(w, name)
            box.Text = "abc"
            Assert.Contains("Conversion from string ""abc""", String.Join("|", Answer(Sub() Raise(box, "OnLostFocus"))))
            box.Text = "0"
        Next
        w.Close()
    End Sub
End Class
