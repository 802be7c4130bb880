<Collection("TorvoDex")>
Public Class CreditReportTests
    Implements IDisposable

    Public Sub New()
        FreshDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frmDeals.GlobalForm.Close()
    End Sub

    ''' <summary>
    ''' Roll Back Payment on interest solves the rate for the desired payment; accepted, the
    ''' deal takes it and saves it.
    ''' </summary>
    <Fact>
    Public Sub RollBackInterestReachesTheDeal()
        Dim f As frmDeals = NewSavedDeal()
        Dim amt As Double = FieldToDouble([Get](Of TextBox)(f, "txtFinanceAmt").Text)
        Dim term As Integer = CInt([Get](Of Control)(f, "ucLoanTerm").Text)
        Dim desired As Double = Math.Round(-Microsoft.VisualBasic.Financial.Pmt(0.06 / 12, term, amt), 2)
        ' A change not yet saved stays on the deal through the roll-back.
        [Get](Of TextBox)(f, "txtRefference").Text = "R-7"
        Answer(Of frmDealRollBack)(Sub() Raise([Get](Of Button)(f, "cmdRollBackPayment"), "OnClick"),
            Sub(r)
                [Get](Of UltraOptionSet)(r, "uosLimitTo").CheckedIndex = 3
                [Get](Of UltraCurrencyEditor)(r, "txtDesiredPmt").Value = desired
                Click(r, "cmdOK")
            End Sub)
        Answer(Sub() Click(f, "cmdSave"))
        Dim rate As Double = CDbl(Query("SELECT LoanIntRate FROM tblDealMain WHERE DealID = " & f.DealID).Rows(0)(0))
        Assert.InRange(rate, 5.98, 6.0)
        Assert.Equal("R-7", Query("SELECT Refference FROM tblDealMain WHERE DealID = " & f.DealID).Rows(0)(0).ToString)

        ' At a 0 % rate the payment is the amount over the months, so the term search still stops
        ' where the payment fits.
        Answer(Sub()
                   [Get](Of TextBox)(f, "txtDealAPR").Text = "0.000%"
                   Click(f, "cmdPayment")
               End Sub)
        amt = FieldToDouble([Get](Of TextBox)(f, "txtFinanceAmt").Text)
        Answer(Of frmDealRollBack)(Sub() Raise([Get](Of Button)(f, "cmdRollBackPayment"), "OnClick"),
            Sub(r)
                [Get](Of UltraOptionSet)(r, "uosLimitTo").CheckedIndex = 4
                [Get](Of UltraCurrencyEditor)(r, "txtDesiredPmt").Value = Math.Ceiling(amt / (term + 12) * 100) / 100
                Click(r, "cmdOK")
            End Sub)
        Answer(Sub() Click(f, "cmdSave"))
        Assert.Equal(term + 12, CInt(Query("SELECT LoanTerm FROM tblDealMain WHERE DealID = " & f.DealID).Rows(0)(0)))
    End Sub

    ''' <summary>
    ''' Roll Back Payment on the trade-in changes trade 1 only: at the payment the deal has, the
    ''' second trade stays counted once and trade 1 keeps its allowance.
    ''' </summary>
    <Fact>
    Public Sub RollBackTradeKeepsTheSecondTrade()
        Dim f As frmDeals = NewSavedDeal()
        Answer(Of frmSDealTradeIns)(Sub() Click(f, "cmdTransIns"),
            Sub(d)
                [Get](Of UltraCurrencyEditor)(d, "txtTradeAllow1").Value = 2000
                [Get](Of UltraCurrencyEditor)(d, "txtTradeAllow2").Value = 1000
                Click(d, "cmdOK")
            End Sub)
        Answer(Sub() Click(f, "cmdPayment"))
        Dim payment As Double = FieldToDouble([Get](Of TextBox)(f, "txtPaymentAmt").Text)
        Answer(Of frmDealRollBack)(Sub() Raise([Get](Of Button)(f, "cmdRollBackPayment"), "OnClick"),
            Sub(r)
                [Get](Of UltraOptionSet)(r, "uosLimitTo").CheckedIndex = 2
                [Get](Of UltraCurrencyEditor)(r, "txtDesiredPmt").Value = payment
                Click(r, "cmdOK")
            End Sub)
        Assert.InRange(f.cDealTrades.TrdAllowance1, 1990.0, 2010.0)
        Assert.InRange(f.cDeal.TNetTrade, 2990.0, 3010.0)
    End Sub

    ''' <summary>
    ''' The buyer's credit application from the deal saves the buyer's employment and income,
    ''' and its print shows them in the credit report.
    ''' </summary>
    <Fact>
    Public Sub CreditApplicationSavesAndPrints()
        Dim f As frmDeals = NewSavedDeal()
        Answer(Of frmCustomerCreditReport)(Sub() Raise([Get](Of Button)(f, "cmdCreditAppBuyer"), "OnClick"),
            Sub(c)
                Assert.Equal("Ann", [Get](Of TextBox)(c, "txtBuyConFirst").Text)
                [Get](Of TextBox)(c, "txtBuyCurEmployer").Text = "Acme Tools"
                [Get](Of TextBox)(c, "txtBuyPrevEmployerHLMonths1").Text = "7"
                [Get](Of TextBox)(c, "txtBuyMonthlyGrossIncome").Text = "3000"
                [Get](Of TextBox)(c, "txtBuyLandLordHmAge").Text = "12"
                Raise([Get](Of TextBox)(c, "txtBuyMonthlyGrossIncome"), "OnLostFocus")
                Click(c, "cmdSave")
                ' A second save updates the extended record the first one added; a home age left
                ' empty, as a renter leaves it, saves as 0.
                [Get](Of TextBox)(c, "txtBuyLandLordHmAge").Text = ""
                Click(c, "cmdSave")
                Answer(Of frmPreviewReport)(Sub() Click(c, "cmdPrint"),
                    Sub(p)
                        Dim items = p.Report.Document.Pages(0).Items
                        Assert.Contains(items, Function(i) i.Text = "Acme Tools")
                        Assert.Contains(items, Function(i) i.Text = "3,000.00")
                    End Sub)
            End Sub)
        Dim ext As DataTable = Query("SELECT Employer, Months1, MortHomeAge FROM tblCustomersExtended WHERE CustomerID = " & f.CustomerID)
        Assert.Equal(1, ext.Rows.Count)
        Assert.Equal(0L, CLng(ext.Rows(0)(2)))
        Assert.Equal("Acme Tools", ext.Rows(0)(0).ToString())
        Assert.Equal("7", ext.Rows(0)(1).ToString())
        Assert.Equal(3000.0, CDbl(Query("SELECT MonthlyTotalIncome FROM tblCustomers WHERE CustomerID = " & f.CustomerID).Rows(0)(0)))
    End Sub
End Class
