' Lets a user pick one deal term (price, down payment, trade-in, interest rate or term) and solve
' for the value that gives a desired monthly payment. The calling form fills the Friend fields
' before showing it. Each calculation rebuilds a csRollBack from those fields, calls the matching
' GetNew…Pmt method and reads back its …New property. Calculate only shows the result. OK also
' writes it into frmDeals.GlobalForm's deal, refreshes that form and closes.
Imports CalvaLia

Public Class frmDealRollBack
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaced by ResetObject before every solve, so no result from an earlier choice or payment
    ''' carries into the next one.
    ''' </summary>
    Private cRoll As New csRollBack
    ''' <summary>
    ''' These fields must be set by the caller before Load runs. dLoanOther arrives including the
    ''' asking price.
    ''' </summary>
    Friend dAmtFinanced As Double = 0
    Friend dLoanAsking As Double = 0
    Friend dLoanOther As Double = 0

    Friend iTerm As Integer = 0
    Friend dIntRate As Double = 0
    Friend dPayment As Double = 0
    Friend dDown As Double = 0

    ''' <summary>
    ''' Subtracted together with the net trade and down payment as a credit against the amount owed.
    ''' </summary>
    Friend dMFR As Double = 0
    Friend dNetTrade As Double = 0
    Friend dDocFees As Double = 0
    Friend dSmogAmt As Double = 0
    Friend dTaxRate As Double = 0

    ''' <summary>
    ''' Loads only the current loan figures. Callers override LoanAmountCur afterwards when a case
    ''' needs a different base.
    ''' </summary>
    Private Sub ResetObject()
        cRoll = New csRollBack
        With cRoll
            .LoanAmountCur = dAmtFinanced
            .LoanTermCur = iTerm
            .InterestRateCur = dIntRate
            .LoanPaymentCur = dPayment
            .DownPaymentCur = dDown
            .TradeAmountCur = dNetTrade
        End With
    End Sub

    Private Sub frmDealRollBack_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Strips the asking price out, leaving only other charges. For example, 25,000 - 20,000
        ' leaves 5,000. This runs once per load, so the caller's value must be reset before the
        ' form is reused.
        dLoanOther = dLoanOther - dLoanAsking
        txtCurrentAmt.Text = CurrencyToZero(dPayment.ToString)
        txtNewAmt.Text = CurrencyToZero(dLoanAsking)
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Focus is sent on to the desired payment box, so these two display boxes are never typed
    ''' into.
    ''' </summary>
    Private Sub txtNewAmt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNewAmt.Enter
        txtDesiredPmt.Select()
    End Sub

    Private Sub txtCurrentAmt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCurrentAmt.Enter
        txtDesiredPmt.Select()
    End Sub

    Private Sub uosLimitTo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uosLimitTo.ValueChanged
        ' The checked item's Tag picks the term to solve for. The box shows that term's current
        ' value until a calculation runs.
        Select Case uosLimitTo.CheckedItem.Tag.ToString
            Case "Price"
                ResetObject()
                txtNewAmt.Text = CurrencyToZero(dLoanAsking)
            Case "Down"
                ResetObject()
                txtNewAmt.Text = CurrencyToZero(dDown)
            Case "TradeIn"
                ResetObject()
                txtNewAmt.Text = CurrencyToZero(dNetTrade)
            Case "Interest"
                ResetObject()
                txtNewAmt.Text = PercentToZero(dIntRate)
            Case "Term"
                ResetObject()
                txtNewAmt.Text = iTerm.ToString
        End Select
    End Sub


    Private Sub CalculateAmount()
        ' With no desired payment the box keeps its current value.
        If txtDesiredPmt.Value = 0 Then Exit Sub
        Select Case uosLimitTo.CheckedItem.Tag.ToString
            Case "Price"
                ResetObject()
                cRoll.LoanAmountCur = dAmtFinanced
                cRoll.GetNewLoanAmountPmt(txtDesiredPmt.Value)
                txtNewAmt.Text = CurrencyToZero(GetNewVehAmount(cRoll.LoanAmountNew))
            Case "Down"
                ResetObject()
                ' The base is the gross owed before credits: asking price plus other charges.
                cRoll.LoanAmountCur = dLoanAsking + dLoanOther
                cRoll.GetNewDownPaymentPmt(txtDesiredPmt.Value)
                ' DownPaymentNew counts every credit, so removing the trade and dMFR leaves cash
                ' down. For example, 6,000 - 2,000 - 500 = 3,500.
                txtNewAmt.Text = CurrencyToZero(cRoll.DownPaymentNew - dNetTrade - dMFR)
            Case "TradeIn"
                ResetObject()
                cRoll.LoanAmountCur = dLoanAsking + dLoanOther
                cRoll.GetNewTradePmt(txtDesiredPmt.Value)
                txtNewAmt.Text = CurrencyToZero(cRoll.TradeAmountNew - dDown - dMFR)
            Case "Interest"
                ResetObject()
                cRoll.GetNewInterestRatePmt(txtDesiredPmt.Value)
                txtNewAmt.Text = PercentToZero(cRoll.InterestRateNew)
            Case "Term"
                ResetObject()
                cRoll.GetNewTermPmt(txtDesiredPmt.Value)
                txtNewAmt.Text = cRoll.LoanTermNew.ToString
        End Select
    End Sub


    Private Sub cmdCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalculate.Click
        CalculateAmount()
    End Sub

    Private Sub txtDesiredPmt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDesiredPmt.Enter
        txtDesiredPmt.SelectAll()
    End Sub

    ''' <summary>
    ''' Steps the asking price down one cent at a time until the financed amount falls to dTarget.
    ''' Tax is recomputed at each step because it depends on the price. If dTarget is not below
    ''' dAmtFinanced, the loop never runs and the current asking price comes back unchanged.
    ''' </summary>
    Private Function GetNewVehAmount(ByVal dTarget As Double) As Double
        Dim dSearchAmt As Double = dLoanAsking
        Dim dNewAmt As Double = dAmtFinanced
        Dim dOtherCharges As Double = 0
        Dim dTax As Double = 0

        dTax = (dSearchAmt + dDocFees + dSmogAmt) * (dTaxRate / 100)
        ' Takes the tax on the current price out of the other charges, so only the recomputed tax
        ' is added inside the loop.
        dOtherCharges = dLoanOther - dTax

        Do While dTarget < dNewAmt
            dSearchAmt = dSearchAmt - 0.01
            dTax = (dSearchAmt + dDocFees + dSmogAmt) * (dTaxRate / 100)
            ' At an 8% tax rate, each cent off the price lowers this by 1.08 cents.
            dNewAmt = dTax + dSearchAmt + dOtherCharges - (dNetTrade + dDown + dMFR)
        Loop

        Return dSearchAmt
    End Function

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' A zero desired payment leaves the deal as it is.
        If txtDesiredPmt.Value = 0 Then Exit Sub
        ' Runs the same solves as CalculateAmount, then stores the rounded displayed value so the
        ' deal matches what the user saw.
        Select Case uosLimitTo.CheckedItem.Tag.ToString
            Case "Price"
                ResetObject()
                cRoll.LoanAmountCur = dAmtFinanced
                cRoll.GetNewLoanAmountPmt(txtDesiredPmt.Value)
                txtNewAmt.Text = CurrencyToZero(GetNewVehAmount(cRoll.LoanAmountNew))
                frmDeals.GlobalForm.cDeal.TAskingPrice = FieldToDouble(txtNewAmt.Text)
            Case "Down"
                ResetObject()
                cRoll.LoanAmountCur = dLoanAsking + dLoanOther
                cRoll.GetNewDownPaymentPmt(txtDesiredPmt.Value)
                txtNewAmt.Text = CurrencyToZero(cRoll.DownPaymentNew - dNetTrade - dMFR)
                ' The shown figure is the total down payment, so the deferred part is removed to
                ' leave the cash portion.
                frmDeals.GlobalForm.cDeal.TCashDown = FieldToDouble(txtNewAmt.Text) - frmDeals.GlobalForm.cDeal.TDefeeredDown
            Case "TradeIn"
                ResetObject()
                cRoll.LoanAmountCur = dLoanAsking + dLoanOther
                cRoll.GetNewTradePmt(txtDesiredPmt.Value)
                txtNewAmt.Text = CurrencyToZero(cRoll.TradeAmountNew - dDown - dMFR)
                ' The shown trade value is the total net of payoff for both trades. Taking out trade 2's
                ' net and adding TrdPayOff1 back gives the gross allowance, and only trade 1 changes.
                frmDeals.GlobalForm.cDealTrades.TrdAllowance1 = FieldToDouble(txtNewAmt.Text) - (frmDeals.GlobalForm.cDealTrades.TrdAllowance2 - frmDeals.GlobalForm.cDealTrades.TrdPayOff2) + frmDeals.GlobalForm.cDealTrades.TrdPayOff1

                ' The deal's trade totals must be recomputed, or they would still reflect the old
                ' allowance.
                TotalTrade()

            Case "Interest"
                ResetObject()
                cRoll.GetNewInterestRatePmt(txtDesiredPmt.Value)
                txtNewAmt.Text = PercentToZero(cRoll.InterestRateNew)
                frmDeals.GlobalForm.cDeal.LoanIntRate = FieldToDouble(txtNewAmt.Text)
            Case "Term"
                ResetObject()
                cRoll.GetNewTermPmt(txtDesiredPmt.Value)
                txtNewAmt.Text = cRoll.LoanTermNew.ToString
                frmDeals.GlobalForm.cDeal.LoanTerm = txtNewAmt.Text
        End Select
        ' Pushes the changed deal into the main form and recalculates its details before this
        ' dialog closes.
        frmDeals.GlobalForm.MoveDealToForm()
        frmDeals.GlobalForm.DealDetails()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sums both trades into the deal. For example, allowances of 8,000 and 3,000 with payoffs of
    ''' 5,000 and 1,000 give a net trade of 5,000.
    ''' </summary>
    Private Sub TotalTrade()
        Dim dAllow1 As Double = frmDeals.GlobalForm.cDealTrades.TrdAllowance1
        Dim dPayoff1 As Double = frmDeals.GlobalForm.cDealTrades.TrdPayOff1
        Dim dActualValue1 As Double = frmDeals.GlobalForm.cDealTrades.TrdACV1

        Dim dAllow2 As Double = frmDeals.GlobalForm.cDealTrades.TrdAllowance2
        Dim dPayoff2 As Double = frmDeals.GlobalForm.cDealTrades.TrdPayOff2
        Dim dActualValue2 As Double = frmDeals.GlobalForm.cDealTrades.TrdACV2

        frmDeals.GlobalForm.cDeal.TTradeIns = dAllow1 + dAllow2
        frmDeals.GlobalForm.cDeal.TPayOff = dPayoff1 + dPayoff2
        frmDeals.GlobalForm.cDeal.TNetTrade = (dAllow1 + dAllow2) - (dPayoff1 + dPayoff2)
    End Sub

    Private Sub pnNewDeal2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnNewDeal2.Paint

    End Sub
End Class
