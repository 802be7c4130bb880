''' <summary>A deal saved the way Deals › New Deal saves one: a vehicle picked, the buyer named, Save.</summary>
Friend Module DealKit
    Public Function NewSavedDeal() As frmDeals
        Dim v As New CalvaLia.csVehicle
        v.StockNumber = "S100" : v.VehicleYear = "2005" : v.Make = "Honda" : v.Model = "Civic"
        v.AskingPrice = 9000 : v.PurchaseAmount = 6000 : v.LicenseFee = 120 : v.Sold = "No"
        v.InsertVehicle()
        Assert.Equal("", v.ErrorReturn)
        Dim f As frmDeals = frmDeals.GlobalForm
        Dim m As List(Of String) = Answer(Sub()
                                               f.Show()
                                               f.DealID = 0
                                               f.NewDeal(True)
                                               f.VehID = v.VehicleID
                                               f.LoadVehicle()
                                               [Get](Of TextBox)(f, "tblBuyConFirst").Text = "Ann"
                                               [Get](Of TextBox)(f, "tblBuyConLast").Text = "Lee"
                                               [Get](Of TextBox)(f, "txtDealAPR").Text = "10.000%"
                                               Click(f, "cmdPayment")
                                               Click(f, "cmdSave")
                                           End Sub)
        Assert.True(f.DealID <> 0, String.Join(" | ", m))
        Return f
    End Function
End Module

<Collection("TorvoDex")>
Public Class RecapTests
    Implements IDisposable

    Public Sub New()
        FreshDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frmDeals.GlobalForm.Close()
    End Sub

    ''' <summary>
    ''' Deal recap: recon costs entered from the deal reach the recap, which shows the gross and works
    ''' out the salesman's commission and saves it; Save Sold (Buy Here / Pay Here,
    ''' loan and deferred) marks the deal sold and makes the account, its schedule and deferred down.
    ''' </summary>
    <Fact>
    Public Sub RecapSaveSoldMakesAccountScheduleAndDeferred()
        Dim f As frmDeals = NewSavedDeal()
        Dim dd As New CalvaLia.csDeferred
        dd.DealID = f.DealID : dd.DefInDays = 30 : dd.DefDateDue = Today.AddDays(30) : dd.DefAmount = 500 : dd.DefStatus = "Open"
        dd.InsertDeferredDown()
        Dim rep As New CalvaLia.csEmployees
        rep.Firstname = "Bob" : rep.Lastname = "Smith" : rep.Title = "Salesman" : rep.CommissionRate = 25
        rep.InsertEmployees()

        Answer(Of frmDealRecon)(Sub() Raise([Get](Of Button)(f, "cmdVehRecon"), "OnClick"),
            Sub(c)
                [Get](Of Control)(c, "cbovdReconDesc").Text = "Detail"
                [Get](Of UltraCurrencyEditor)(c, "txtvdReconCost").Value = 400
                Click(c, "cmdReconAdd")
                Assert.Equal(1, [Get](Of Infragistics.Win.UltraWinGrid.UltraGrid)(c, "lvRecon").Rows.Count)
            End Sub)

        Answer(Of frmDealRecap)(Sub() Click(f, "cmdDealRecap"),
            Sub(r)
                ' 9,000 sale - 6,000 cost - 400 recon
                Assert.Equal("$2,600.00", [Get](Of TextBox)(r, "txtVehProfit").Text)
                ' Salesman 1 at his 25% commission rate on the 2,600 commissionable gross.
                PickRow([Get](Of Infragistics.Win.UltraWinGrid.UltraCombo)(r, "cboSalesRep1"), "Smith Bob")
                Raise([Get](Of Button)(r, "cmdCalcSales1"), "OnClick")
                Assert.Equal("$650.00", [Get](Of TextBox)(r, "txtCommAmtSalesRep1").Text)
                Answer(Sub() Click(r, "cmdSave"))
                Answer(Of frmPreviewReport)(Sub() Click(r, "cmdPrint"),
                    Sub(p) Assert.Contains(p.Report.Document.Pages(0).Items, Function(i) i.Text = "Lee"))
                Answer(Of frmDealSold)(Sub() Click(r, "cmdSaveSold"),
                    Sub(s)
                        [Get](Of TextBox)(s, "txtAccountNumber").Text = "BH-1"
                        [Get](Of UltraOptionSet)(s, "uosLimitTo").CheckedIndex = 2
                        Click(s, "cmdSaveSold")
                    End Sub)
            End Sub)

        Dim deal As DataTable = Query("SELECT DealStatus, LoanTerm, SalesCommRep1Amount FROM tblDealMain WHERE DealID = " & f.DealID)
        Assert.Equal("Completed", deal.Rows(0)(0).ToString())
        Assert.Equal(650.0, CDbl(deal.Rows(0)(2)))
        Assert.Equal("Yes", Query("SELECT Sold FROM tblVehicles WHERE VehicleID = " & f.VehID).Rows(0)(0).ToString())
        Dim acct As DataTable = Query("SELECT AcctID, AcctNumber FROM tblAccounts WHERE DealID = " & f.DealID)
        Assert.Equal("BH-1", acct.Rows(0)(1).ToString())
        Dim id As String = acct.Rows(0)(0).ToString()
        Assert.Equal(CInt(deal.Rows(0)(1)), Query("SELECT AmortID FROM tblAcctAmort WHERE AcctID = " & id).Rows.Count)
        Assert.Equal(id, Query("SELECT AcctID FROM tblDealDefferedDown WHERE DealID = " & f.DealID).Rows(0)(0).ToString())
    End Sub

    ''' <summary>Deal recap: a cash deal, then the same deal with 4,120 financed at 0 % APR, has no
    ''' finance charge in its recap, and the 0 % recap saves.</summary>
    <Fact>
    Public Sub RecapWithoutInterestHasNoFinanceCharge()
        Dim f As frmDeals = NewSavedDeal()
        [Get](Of TextBox)(f, "txtDealAPR").Text = "0.000%"
        For Each down As Integer In {9120, 5000}
            [Get](Of UltraCurrencyEditor)(f, "txtCashDown").Value = down
            Raise([Get](Of UltraCurrencyEditor)(f, "txtCashDown"), "OnLostFocus")
            Answer(Sub() Click(f, "cmdPayment"))
            Assert.Equal(9120.0 - down, FieldToDouble([Get](Of TextBox)(f, "txtFinanceAmt").Text))
            Answer(Of frmDealRecap)(Sub() Click(f, "cmdDealRecap"),
                Sub(r)
                    Assert.Equal("$0.00", [Get](Of TextBox)(r, "txtDealRecapFinChrg").Text)
                    Assert.Equal("$3,000.00", [Get](Of TextBox)(r, "txtDealRecapTotalGross").Text)
                    Answer(Sub() Click(r, "cmdSave"))
                End Sub)
        Next
        Assert.Equal(3000.0, CDbl(Query("SELECT BackEndTotalGross FROM tblDealMain WHERE DealID = " & f.DealID).Rows(0)(0)))
    End Sub

    ''' <summary>Deal recap: one recalculation, as leaving a field runs it, takes a new trade
    ''' allowance into the vehicle gross, the credit life dealer share into its back end, and both
    ''' into the total gross.</summary>
    <Fact>
    Public Sub RecapPassTakesTradeAndCreditLife()
        Dim f As frmDeals = NewSavedDeal()
        Answer(Of frmDealRecap)(Sub() Click(f, "cmdDealRecap"),
            Sub(r)
                [Get](Of TextBox)(r, "txtAllowTradeIn1").Text = "$500.00"
                [Get](Of TextBox)(r, "txtACVCreditLife").Text = "$1,000.00"
                [Get](Of UltraNumericEditor)(r, "txtAllowCreditLife").Value = 40
                Raise([Get](Of Control)(r, "txtDealRecapBankDisc"), "OnLostFocus")
                ' 9,000 sale - 6,000 cost, less the trade allowed 500 over its ACV
                Assert.Equal("$2,500.00", [Get](Of TextBox)(r, "txtDealRecapVehGross").Text)
                ' 40 % of the 1,000 credit life premium
                Assert.Equal("$400.00", [Get](Of TextBox)(r, "txtBackEndCreditLife").Text)
                Assert.Equal(FieldToDouble([Get](Of TextBox)(r, "txtDealRecapSalesGross").Text) + FieldToDouble([Get](Of TextBox)(r, "txtDealRecapFIGross").Text),
                             FieldToDouble([Get](Of TextBox)(r, "txtDealRecapTotalGross").Text), 2)
            End Sub)
    End Sub

    ''' <summary>Save and Transfer to SOLD saves the co-buyer only when he is named, so a deal without
    ''' one adds no empty customer.</summary>
    <Fact>
    Public Sub TransferToSoldSavesOnlyANamedCoBuyer()
        Dim f As frmDeals = NewSavedDeal()
        For Each coBuyer As String In {"", "Max"}
            [Get](Of TextBox)(f, "txtCoBuyFirst").Text = coBuyer
            [Get](Of TextBox)(f, "txtCoBuyLast").Text = coBuyer
            Answer(Of frmDealRecap)(Sub() Click(f, "cmdDealRecap"),
                Sub(r) Answer(Of frmDealSold)(Sub() Click(r, "cmdSaveSold"),
                    Sub(s)
                        [Get](Of UltraOptionSet)(s, "uosLimitTo").CheckedIndex = 0
                        Click(s, "cmdSaveSold")
                    End Sub))
            Assert.Equal(If(coBuyer = "", "Lee", "Lee Max"), String.Join(" ", Query("SELECT ContactLastName FROM tblCustomers ORDER BY CustomerID").Rows.Cast(Of DataRow).Select(Function(c) c(0).ToString())))
        Next
    End Sub

    ''' <summary>Save Sold (Buy Here / Pay Here) shows the error when the account's schedule can't be
    ''' written, instead of leaving the lost schedule unsaid.</summary>
    <Fact>
    Public Sub SaveSoldReportsAScheduleThatCannotBeWritten()
        Dim f As frmDeals = NewSavedDeal()
        Query("DROP TABLE tblAcctAmort")
        Dim texts As New List(Of String)
        texts.AddRange(Answer(Of frmDealRecap)(Sub() Click(f, "cmdDealRecap"),
            Sub(r) texts.AddRange(Answer(Of frmDealSold)(Sub() Click(r, "cmdSaveSold"),
                Sub(s)
                    [Get](Of TextBox)(s, "txtAccountNumber").Text = "BH-2"
                    [Get](Of UltraOptionSet)(s, "uosLimitTo").CheckedIndex = 2
                    Click(s, "cmdSaveSold")
                End Sub))))
        Assert.Contains(texts, Function(m) m.Contains("tblAcctAmort"))
    End Sub
End Class
