' Recomputes every gross, commission and profit field on the deal recap from values already in the
' form's controls, and reruns that calculation whenever an editable amount or rate loses focus.
' CalcAllFields works through the recap in a fixed order. It writes each result as currency text
' and then parses that text back as input for later totals, so a field must be filled before any
' section that reads it. FinCommission computes the finance reserve from the loan term, APR and
' amount on frmDeals.GlobalForm, and CalcAllFields calls it both before and after the per-product
' sections. The Load handler fills the employee combo boxes, loads the recap and then runs the
' first calculation.
Option Strict Off
Option Explicit On
Imports CalvaLia
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid


Partial Public Class frmDealRecap
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Results pass through Format(..., "Currency") and are read back with CDbl, so later figures
    ''' use the rounded display value: a product of 123.456 is shown as $123.46, and every later sum
    ''' uses 123.46.
    ''' </summary>
    Private Sub CalcAllFields()

        Dim decDblCalc As Double
        Dim decDblCommRate As Double
        Dim decDblAsValue As Double
        Dim decDblAmount As Double

        ' These hold the parts of the vehicle gross and of the sales gross, read back from fields
        ' that earlier steps have already written.
        Dim decDblVehProfit As Double
        Dim decDblTrade1 As Double
        Dim decDblTrade2 As Double
        Dim decDblAccess As Double
        Dim decDblPaidOther As Double
        Dim decDblDealerFees As Double

        Dim decFIFinance As Double
        Dim decFICreditLife As Double
        Dim decFIAHDisability As Double
        Dim decFIVehIns As Double
        Dim decFISvrContract1 As Double
        Dim decFISvrContract2 As Double
        Dim decFIGAPIns As Double

        Dim decFIFinChrgAdj As Double
        Dim decFICreditLifeAdj As Double
        Dim decFIAHDisabilityAdj As Double
        Dim decFIVehInsAdj As Double
        Dim decFISvrContract1Adj As Double
        Dim decFISvrContract2Adj As Double
        Dim decFIPaidOtherAdj As Double
        Dim decFIGAPAdj As Double

        '****************************************************************
        '*   Dealer Pack                                                *
        '****************************************************************
        txtSummaryBankDiscount.Text = CurrencyToZero(txtDealRecapBankDisc.Value.ToString)
        ' Runs first so that txtACVFinChrg holds the current total interest before the Finance
        ' Charge section below reads it.
        FinCommission()

        '****************************************************************
        '*   Trade In 1 & 2                                             *
        '****************************************************************
        decDblCalc = CDbl(txtACVTradeIn1.Value)
        ' String.Format receives the field's own text as its format string, so text without braces
        ' comes back unchanged and CDbl parses the displayed amount; an ACV of 8,000 against an
        ' allowance of $9,000.00 gives a trade-in result of -$1,000.00.
        decDblAsValue = CDbl(String.Format(txtAllowTradeIn1.Text, "C"))
        ' A negative trade-in result lowers the vehicle gross computed below.
        txtDealRecapTradeIn1.Text = Format(decDblCalc - decDblAsValue, "Currency")

        decDblCalc = CDbl(txtACVTradeIn2.Value)
        decDblAsValue = CDbl(String.Format(txtAllowTradeIn2.Text, "C"))
        txtDealRecapTradeIn2.Text = Format(decDblCalc - decDblAsValue, "Currency")

        '****************************************************************
        '*   VEHICLE SALES                                              *
        '****************************************************************

        decDblCalc = CDbl(String.Format(txtSalesAmtVehicle.Text, "C"))
        decDblAsValue = CDbl(String.Format(txtCostRateVehicle.Text, "C"))
        decDblAmount = CDbl(String.Format(txtCostRateReconTotal.Text, "C"))

        ' Vehicle profit is the sale amount less vehicle cost and recon total; for example, 20,000
        ' - 17,000 - 500 gives $2,500.00.
        txtVehProfit.Text = Format((decDblCalc - decDblAsValue - decDblAmount), "Currency")

        decDblVehProfit = CDbl(String.Format(txtVehProfit.Text, "C"))
        decDblTrade1 = CDbl(String.Format(txtDealRecapTradeIn1.Text, "C"))
        decDblTrade2 = CDbl(String.Format(txtDealRecapTradeIn2.Text, "C"))

        ' Both trade-in results are added, so a negative one reduces the gross: 2,500 + (-1,000) +
        ' 0 gives $1,500.00.
        txtDealRecapVehGross.Text = Format((decDblVehProfit + decDblTrade1 + decDblTrade2), "Currency")

        decDblCalc = CDbl(String.Format(txtDealRecapVehGross.Text, "C"))
        decDblAsValue = CDbl(txtDealRecapDealerPack.Value)
        decDblAmount = CDbl(txtDealRecapBankDisc.Value)

        ' Dealer pack and bank discount come off the vehicle gross, so 1,500 - 300 - 100 gives
        ' $1,100.00. The salesman and closer splits below are percentages of this figure, not of
        ' the sales gross.
        txtDealRecapCommGross.Text = Format((decDblCalc - decDblAsValue - decDblAmount), "Currency")


        '****************************************************************
        '*   Paid Other                                                 *
        '****************************************************************
        decDblCalc = CDbl(String.Format(txtACVPaidOther.Text, "C"))
        decDblAsValue = CDbl((txtAllowPaidOther.Value))
        ' The same difference is also written to the back-end field below, and the Paid Other
        ' commission is based on that back-end copy.
        txtDealRecapPaidOther.Text = Format(decDblCalc - decDblAsValue, "Currency")

        '****************************************************************
        '*   Retain into True Back End Fields                           *
        '****************************************************************
        txtBackEndPaidOther.Text = Format(decDblCalc - decDblAsValue, "Currency")
        decDblCalc = CDbl(String.Format(txtBackEndPaidOther.Text, "C"))
        decDblCommRate = CDbl(txtCommPaidOther.Value)
        ' Every rate field holds a whole percentage and is divided by 100 before use; a back-end
        ' amount of 500 at a rate of 20 pays $100.00.
        decDblCommRate = decDblCommRate / 100
        txtAmountPaidOther.Text = Format(decDblCalc * decDblCommRate, "Currency")

        '****************************************************************
        '*   Finance Charge(s)                                          *
        '****************************************************************
        decDblCalc = CDbl(String.Format(txtACVFinChrg.Text, "C"))
        decDblCommRate = CDbl(txtAllowFinChrg.Value)
        decDblCommRate = decDblCommRate / 100

        txtDealRecapFinChrg.Text = Format(decDblCalc * decDblCommRate, "Currency")
        txtBackEndFinChrg.Text = txtDealRecapFinChrg.Text

        '****************************************************************
        '*   Credit Life                                                *
        '****************************************************************
        decDblCalc = CDbl(String.Format(txtACVCreditLife.Text, "C"))
        decDblCommRate = CDbl(txtAllowCreditLife.Value)
        decDblCommRate = decDblCommRate / 100

        ' Credit Life and A&H Disability multiply ACV by the allow percentage. Vehicle insurance,
        ' the service contracts and GAP instead subtract the allow amount. An ACV of 1,000 at 40
        ' gives $400.00 here.
        txtDealRecapCreditLife.Text = Format(decDblCalc * decDblCommRate, "Currency")
        txtBackEndCreditLife.Text = Format((decDblCalc * decDblCommRate), "Currency")
        ' The back-end copy is parsed back and the commission rate is applied to it; $400.00 at 10
        ' gives $40.00.
        decDblCalc = CDbl(String.Format(txtBackEndCreditLife.Text, "C"))
        decDblCommRate = CDbl(txtCommCreditLife.Value)
        decDblCommRate = decDblCommRate / 100
        txtAmountCreditLife.Text = Format(decDblCalc * decDblCommRate, "Currency")

        '****************************************************************
        '*   A&H Disability                                             *
        '****************************************************************
        decDblCalc = CDbl(String.Format(txtACVAHDisability.Text, "C"))
        decDblCommRate = CDbl(txtAllowAHDisability.Value)
        decDblCommRate = decDblCommRate / 100
        txtDealRecapAHDisability.Text = Format(decDblCalc * decDblCommRate, "Currency")
        txtBackEndAHDisability.Text = Format(decDblCalc * decDblCommRate, "Currency")
        decDblCalc = CDbl(String.Format(txtBackEndAHDisability.Text, "C"))
        decDblCommRate = CDbl(txtCommAHDisability.Value)
        decDblCommRate = decDblCommRate / 100
        txtAmountAHDisability.Text = Format(decDblCalc * decDblCommRate, "Currency")

        '****************************************************************
        '*   Vehicle Insurance                                          *
        '****************************************************************
        decDblCalc = CDbl(String.Format(txtACVVehIns.Text, "C"))
        decDblAsValue = CDbl(txtAllowVehIns.Value)
        ' From here on, the allow value is a currency amount subtracted from ACV, not a
        ' percentage.
        txtDealRecapVehIns.Text = Format((decDblCalc - decDblAsValue), "Currency")
        txtBackEndVehIns.Text = Format(decDblCalc - decDblAsValue, "Currency")
        decDblCalc = CDbl(String.Format(txtBackEndVehIns.Text, "C"))
        decDblCommRate = CDbl(txtCommVehIns.Value)
        decDblCommRate = decDblCommRate / 100
        txtAmountVehIns.Text = Format(decDblCalc * decDblCommRate, "Currency")

        '****************************************************************
        '*   Service Contract 1                                         *
        '****************************************************************
        decDblCalc = CDbl(String.Format(txtACVSrvContract1.Text, "C"))
        decDblAsValue = CDbl(txtAllowSvrContract1.Value)
        ' The same difference is written to both the recap field and the back-end field, and the
        ' commission comes from the back-end copy.
        txtDealRecapSrvContract1.Text = Format((decDblCalc - decDblAsValue), "Currency")

        txtBackEndServiceContract1.Text = Format((decDblCalc - decDblAsValue), "Currency")
        decDblCalc = CDbl(String.Format(txtBackEndServiceContract1.Text, "C"))
        decDblCommRate = CDbl(txtCommServiceContract1.Value)
        decDblCommRate = decDblCommRate / 100
        txtAmountServiceContract1.Text = Format(decDblCalc * decDblCommRate, "Currency")

        '****************************************************************
        '*   Service Contract 2                                         *
        '****************************************************************
        decDblCalc = CDbl(String.Format(txtACVSrvContract2.Text, "C"))
        decDblAsValue = CDbl(txtAllowSvrContract2.Value)
        ' This follows the same subtraction pattern as Service Contract 1.
        txtDealRecapSrvContract2.Text = Format((decDblCalc - decDblAsValue), "Currency")
        txtBackEndServiceContract2.Text = Format((decDblCalc - decDblAsValue), "Currency")

        decDblCalc = CDbl(String.Format(txtBackEndServiceContract2.Text, "C"))
        decDblCommRate = CDbl(txtCommServiceContract2.Value)
        decDblCommRate = decDblCommRate / 100
        txtAmountServiceContract2.Text = Format(decDblCalc * decDblCommRate, "Currency")

        '****************************************************************
        '*   GAP INSURANCE                                              *
        '****************************************************************
        decDblCalc = CDbl(String.Format(txtACVGapIns.Text, "C"))
        decDblAsValue = CDbl(txtAllowGapIns.Value)
        txtDealRecapGAPIns.Text = Format((decDblCalc - decDblAsValue), "Currency")
        txtBackEndGapInsurance.Text = Format((decDblCalc - decDblAsValue), "Currency")
        decDblCalc = CDbl(String.Format(txtBackEndGapInsurance.Text, "C"))
        decDblCommRate = CDbl(txtCommGAPIns.Value)
        decDblCommRate = decDblCommRate / 100
        txtAmountGAPIns.Text = Format(decDblCalc * decDblCommRate, "Currency")

        '****************************************************************
        '*   Salesman & Closer Split 1 & 2                              *
        '****************************************************************
        decDblCalc = CDbl(String.Format(txtDealRecapCommGross.Text, "C"))
        ' Each of the four splits is its own percentage of the same commission gross, and the
        ' rates are not scaled to add up to 100. With rates of 50, 50, 25 and 0 on $1,100.00, the
        ' splits are $550.00, $550.00, $275.00 and $0.00, totalling more than the gross.
        decDblCommRate = CDbl(txtCommSalesRep1.Value)
        decDblCommRate = decDblCommRate / 100
        txtCommAmtSalesRep1.Text = Format(decDblCalc * decDblCommRate, "Currency")
        decDblCalc = CDbl(String.Format(txtDealRecapCommGross.Text, "C"))

        decDblCommRate = CDbl(txtCommSalesRep2.Value)
        decDblCommRate = decDblCommRate / 100
        txtCommAmtSalesRep2.Text = Format(decDblCalc * decDblCommRate, "Currency")
        decDblCalc = CDbl(String.Format(txtDealRecapCommGross.Text, "C"))

        decDblCommRate = CDbl(txtCommCloser1.Value)
        decDblCommRate = decDblCommRate / 100
        txtCommAmtCloser1.Text = Format(decDblCalc * decDblCommRate, "Currency")
        decDblCalc = CDbl(String.Format(txtDealRecapCommGross.Text, "C"))

        decDblCommRate = CDbl(txtCommCloser2.Value)
        decDblCommRate = decDblCommRate / 100
        txtCommAmtCloser2.Text = Format(decDblCalc * decDblCommRate, "Currency")

        '****************************************************************
        '*   Commission Totals                                          *
        '****************************************************************
        decDblCalc = CDbl(String.Format(txtCommAmtSalesRep1.Text, "C"))
        ' In this section the scratch variables hold the four split amounts, not rates.
        decDblCommRate = CDbl(String.Format(txtCommAmtSalesRep2.Text, "C"))
        decDblAsValue = CDbl(String.Format(txtCommAmtCloser1.Text, "C"))
        decDblAmount = CDbl(String.Format(txtCommAmtCloser2.Text, "C"))

        ' This total becomes the sales commission in the summary grid.
        txtCommAmtTotal.Text = Format((decDblCalc + decDblCommRate + decDblAsValue + decDblAmount), "Currency")

        ' ***********************************************************************
        '   Set sales gross
        ' ***********************************************************************

        decDblVehProfit = CDbl(String.Format(txtVehProfit.Text, "C"))
        decDblTrade1 = CDbl(String.Format(txtDealRecapTradeIn1.Text, "C"))
        decDblTrade2 = CDbl(String.Format(txtDealRecapTradeIn2.Text, "C"))
        ' Accessories and dealer fees are not computed in this procedure; their fields are used as
        ' they currently stand on the form.
        decDblAccess = CDbl(String.Format(txtDealRecapAccess.Text, "C"))
        decDblPaidOther = CDbl(String.Format(txtDealRecapPaidOther.Text, "C"))
        decDblDealerFees = CDbl(String.Format(txtDealRecapDealerFees.Text, "C"))

        txtDealRecapSalesGross.Text = Format(decDblVehProfit + decDblTrade1 + decDblTrade2 + decDblAccess + decDblPaidOther + decDblDealerFees, "Currency")

        '****************************************************************
        '*  CALCULATE F&I RECAP TOTALS & PROFIT GRID                    *
        '****************************************************************
        FinCommission()
        '****************************************************************
        '*   FINANCE CHARGE(S)                                          *
        '****************************************************************
        decDblCalc = CDbl(String.Format(txtBackEndFinChrg.Text, "C"))
        ' txtBackEndFinChrg now holds the value from the FinCommission call just above, so the
        ' finance-charge commission is a percentage of the reserve, not of the ACV-times-rate
        ' product.
        decDblCommRate = CDbl((txtCommFinChrg.Value))
        decDblCommRate = decDblCommRate / 100
        txtAmountFinChrg.Text = Format(decDblCalc * decDblCommRate, "Currency")

        '****************************************************************
        '*   FI Gross Profit                                            *
        '****************************************************************
        decFIFinance = CDbl(String.Format(txtDealRecapFinChrg.Text, "C"))
        decFICreditLife = CDbl(String.Format(txtDealRecapCreditLife.Text, "C"))
        decFIAHDisability = CDbl(String.Format(txtDealRecapAHDisability.Text, "C"))
        decFIVehIns = CDbl(String.Format(txtDealRecapVehIns.Text, "C"))
        decFISvrContract1 = CDbl(String.Format(txtDealRecapSrvContract1.Text, "C"))
        decFISvrContract2 = CDbl(String.Format(txtDealRecapSrvContract2.Text, "C"))
        decFIGAPIns = CDbl(String.Format(txtDealRecapGAPIns.Text, "C"))

        txtDealRecapFIGross.Text = Format(decFIFinance + decFICreditLife + decFIAHDisability + decFIVehIns + decFISvrContract1 + decFISvrContract2 + decFIGAPIns, "Currency")

        '****************************************************************
        '*   FI Total Commission                                        *
        '****************************************************************

        decFIFinChrgAdj = CDbl(String.Format(txtAmountFinChrg.Text, "C"))
        decFICreditLifeAdj = CDbl(String.Format(txtAmountCreditLife.Text, "C"))
        decFIAHDisabilityAdj = CDbl(String.Format(txtAmountAHDisability.Text, "C"))
        decFIVehInsAdj = CDbl(String.Format(txtAmountVehIns.Text, "C"))
        decFISvrContract1Adj = CDbl(String.Format(txtAmountServiceContract1.Text, "C"))
        decFISvrContract2Adj = CDbl(String.Format(txtAmountServiceContract2.Text, "C"))
        decFIPaidOtherAdj = CDbl(String.Format(txtAmountPaidOther.Text, "C"))
        decFIGAPAdj = CDbl(String.Format(txtAmountGAPIns.Text, "C"))

        txtCommTotalFIComm.Text = Format(decFIFinChrgAdj + decFICreditLifeAdj + decFIAHDisabilityAdj + decFIVehInsAdj + decFISvrContract1Adj + decFISvrContract2Adj + decFIPaidOtherAdj + decFIGAPAdj, "Currency")

        '****************************************************************
        '*   Sales Deal Recap Gross Profit & Net Profit                 *
        '****************************************************************
        decDblCalc = CDbl(String.Format(txtDealRecapSalesGross.Text, "C"))
        decDblAsValue = CDbl(String.Format(txtDealRecapFIGross.Text, "C"))
        txtDealRecapTotalGross.Text = Format((decDblCalc + decDblAsValue), "Currency")

        decDblCalc = CDbl(String.Format(txtDealRecapTotalGross.Text, "C"))
        decDblAsValue = CDbl(txtDealRecapBankDisc.Value)
        ' Bank discount is read again here and comes off the total gross. It was also taken off
        ' the commission gross above.
        txtDealRecapGrossProfit.Text = Format(decDblCalc - decDblAsValue, "Currency")

        '+++++++++ F & I Recap SummaryGrid ***********************************
        ' ************************************************************
        '       Net Sales Profit
        ' ************************************************************
        txtSummarySalesGross.Text = txtDealRecapSalesGross.Text
        ' The summary fields copy the recap text directly, and the copies are then parsed back for
        ' the summary arithmetic.
        txtSummarySalesComm.Text = txtCommAmtTotal.Text
        decDblCalc = CDbl(String.Format(txtSummarySalesGross.Text, "C"))
        decDblCommRate = CDbl(String.Format(txtSummarySalesComm.Text, "C"))
        txtSummarySalesProfit.Text = Format(decDblCalc - decDblCommRate, "Currency")

        ' ************************************************************
        '       Net F & I Profit
        ' ************************************************************
        txtSummaryFIComm.Text = txtCommTotalFIComm.Text
        txtSummaryFIGross.Text = txtDealRecapFIGross.Text
        decDblCalc = CDbl(String.Format(txtSummaryFIComm.Text, "C"))
        decDblCommRate = CDbl(String.Format(txtSummaryFIGross.Text, "C"))
        txtSummaryFIProfit.Text = Format(decDblCommRate - decDblCalc, "Currency")

        '*  Total Deal Profit
        ' ************************************************************
        '       Total Sales And F & I Gross
        ' ************************************************************

        decDblCalc = CDbl(String.Format(txtSummarySalesGross.Text, "C"))
        decDblCommRate = CDbl(String.Format(txtSummaryFIGross.Text, "C"))
        txtSummaryTotalGross.Text = Format((decDblCalc + decDblCommRate), "Currency")

        ' ************************************************************
        '       Total Sales And F & I Commission
        ' ************************************************************
        decDblCalc = CDbl(String.Format(txtSummaryFIComm.Text, "C"))
        decDblCommRate = CDbl(String.Format(txtSummarySalesComm.Text, "C"))
        txtSummaryTotalComm.Text = Format(decDblCalc + decDblCommRate, "Currency")

        ' ************************************************************
        '       Total Sales And F & I Net Profit
        ' ************************************************************

        decDblCalc = CDbl(String.Format(txtSummaryTotalGross.Text, "C"))
        decDblCommRate = CDbl(String.Format(txtSummaryTotalComm.Text, "C"))
        decDblAsValue = CDbl(txtDealRecapBankDisc.Value)
        ' Net profit is total gross less total commission less bank discount; 3,000 - 1,500 - 100
        ' gives $1,400.00.
        txtSummaryNetProfit.Text = Format(decDblCalc - decDblCommRate - decDblAsValue, "Currency")

    End Sub

    ''' <summary>
    ''' Walks the form's top-level controls and, for each child of a control with that type name,
    ''' writes the parent's type name to the console. No field is changed.
    ''' </summary>
    Private Sub ReportData()
        Dim objCtl As Control
        For Each objCtl In Me.Controls
            If objCtl.GetType.ToString = "PureComponents.NicePanel.NicePanel" Then
                For Each lblCtl As Control In objCtl.Controls
                    Console.WriteLine(objCtl.GetType.ToString)
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' Fills txtACVFinChrg with the TotalInterest from a csFinance object built on the deal's term,
    ''' APR and amount. It then writes that interest, less either a second TotalInterest at the
    ''' allow rate or a flat amount, to the recap and back-end finance-charge fields.
    ''' </summary>
    Private Sub FinCommission()

        Dim objFinance As csFinance
        Dim intNumLoanTerm As Integer
        Dim decDblIntRate As Double
        Dim decLoanAmt As Double
        Dim datFinanceDate As Date
        Dim decTotalInterest As Double
        Dim decTotalInterestReduced As Double

        objFinance = New csFinance

        intNumLoanTerm = FixNullInt(frmDeals.GlobalForm.ucLoanTerm.Text)
        decDblIntRate = Convert.ToDouble(Replace(FieldToPercent((frmDeals.GlobalForm.txtDealAPR.Text)), "%", ""))

        ' Dollar signs and thousands separators are removed, so "$18,500.00" converts to 18500.
        decLoanAmt = Convert.ToDouble(Replace(Replace((frmDeals.GlobalForm.txtFinanceAmt.Text), "$", ""), ",", ""))
        datFinanceDate = Today

        objFinance.Payments = intNumLoanTerm
        objFinance.IntRate = decDblIntRate
        objFinance.Principal = decLoanAmt
        ' The start date is set one month after the current date.
        objFinance.StartDate = datFinanceDate.AddMonths(1)

        ' Both calls run, in this order, before TotalInterest is read; the second csFinance object
        ' below repeats the same order.
        objFinance.ReturnPaymentAmt()
        objFinance.ReturnSimpleAmortSchedule()
        decTotalInterest = objFinance.TotalInterest
        ' Both allow fields are unlocked first, so only the branch below decides which one stays
        ' editable.
        txtAllowFinChrg.ReadOnly = False
        txtAllowFlatAmt.ReadOnly = False
        txtACVFinChrg.Text = CurrencyToZero(decTotalInterest)

        ' Without a flat reserve, the reduction is the interest computed at the allow rate in
        ' txtAllowFinChrg, and the flat amount is locked at zero.
        If chkFlatReserve.CheckState = CheckState.Unchecked Then
            txtAllowFlatAmt.Value = CDec(0)
            txtAllowFlatAmt.ReadOnly = True
            objFinance = New csFinance
            decDblIntRate = CDbl(txtAllowFinChrg.Value)
            objFinance.Payments = intNumLoanTerm
            objFinance.IntRate = decDblIntRate
            objFinance.Principal = decLoanAmt
            objFinance.StartDate = datFinanceDate.AddMonths(1)

            ' At an allow rate of 0, the reduction stays 0 and the full interest counts; 2,000 - 0
            ' gives $2,000.00.
            If decDblIntRate <> 0 Then
                objFinance.ReturnPaymentAmt()
                objFinance.ReturnSimpleAmortSchedule()
                decTotalInterestReduced = objFinance.TotalInterest
            End If
        Else
            ' With a flat reserve, the allow rate is locked at 0 and the flat amount is used as
            ' the reduction; 2,000 - 300 gives $1,700.00.
            txtAllowFinChrg.ReadOnly = True
            txtAllowFinChrg.Value = 0
            decTotalInterestReduced = CDbl(txtAllowFlatAmt.Value)
        End If

        ' The reserve is total interest less the reduction; 2,000 at the deal APR less 1,500 at
        ' the allow rate gives $500.00, written to both the recap and back-end fields.
        txtDealRecapFinChrg.Text = CurrencyToZero(decTotalInterest - decTotalInterestReduced)
        txtBackEndFinChrg.Text = txtDealRecapFinChrg.Text
        objFinance = Nothing

    End Sub

    ''' <summary>
    ''' Fills the employee lists, loads the saved recap and then calculates, so the first totals
    ''' reflect the loaded values.
    ''' </summary>
    Private Sub frmDealRecap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim datSalesMen As DataTable = New DataTable("Salesman")
        Dim datClosers As DataTable = New DataTable("Closer")
        Dim datFIManagers As DataTable = New DataTable("FIManager")
        Dim objEmployeeData As New csEmployees

        With objEmployeeData
            ' DataOut is read straight after each Select call, before the next Select runs.
            .SelectSalesman()

            datSalesMen = .DataOut

            .SelectCloser()

            datClosers = .DataOut

            .SelectFIManager()

            datFIManagers = .DataOut

        End With

        ' Both sales-rep combos are bound to the same table, and both closer combos to another
        ' shared table.
        cboSalesRep1.DataSource = datSalesMen
        cboSalesRep2.DataSource = datSalesMen
        cboCloser1.DataSource = datClosers
        cboCloser2.DataSource = datClosers
        cboFIManager.DataSource = datFIManagers

        ' LoadDealRecap must run before CalcAllFields, because the calculation reads only what is
        ' in the controls.
        LoadDealRecap()

        CalcAllFields()

        objEmployeeData = Nothing

    End Sub

    ''' <summary>
    ''' This and the LostFocus handlers below each rerun the whole calculation rather than update
    ''' only the affected figures, so leaving any listed field refreshes every total.
    ''' </summary>
    Private Sub txtAllowPaidOther_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAllowPaidOther.LostFocus

        CalcAllFields()

    End Sub

    Private Sub txtAllowFinChrg_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAllowFinChrg.LostFocus

        ' Leaving the allow rate reruns FinCommission through CalcAllFields, so the reserve
        ' reflects the new rate.
        CalcAllFields()

    End Sub

    Private Sub txtAllowCreditLife_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAllowCreditLife.LostFocus

        CalcAllFields()

    End Sub

    Private Sub txtAllowAHDisability_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAllowAHDisability.LostFocus

        CalcAllFields()


    End Sub

    Private Sub txtAllowVehIns_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAllowVehIns.LostFocus

        CalcAllFields()


    End Sub

    Private Sub txtAllowSvrContract1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAllowSvrContract1.LostFocus

        CalcAllFields()

    End Sub

    Private Sub txtAllowSvrContract2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAllowSvrContract2.LostFocus

        CalcAllFields()

    End Sub

    Private Sub txtAllowGapIns_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAllowGapIns.LostFocus

        CalcAllFields()

    End Sub

    ''' <summary>
    ''' A trade-in ACV change flows into the vehicle gross, the commission gross and every split
    ''' based on it.
    ''' </summary>
    Private Sub txtACVTradeIn1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtACVTradeIn1.LostFocus

        CalcAllFields()

    End Sub

    Private Sub txtACVTradeIn2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtACVTradeIn2.LostFocus

        CalcAllFields()

    End Sub

    Private Sub txtCommAHDisability_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommAHDisability.LostFocus

        CalcAllFields()

    End Sub

    Private Sub txtCommFinChrg_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommFinChrg.LostFocus

        CalcAllFields()

    End Sub

    Private Sub txtCommCreditLife_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommCreditLife.LostFocus

        CalcAllFields()


    End Sub

    Private Sub txtCommVehIns_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommVehIns.LostFocus

        CalcAllFields()

    End Sub

    Private Sub txtCommServiceContract1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommServiceContract1.LostFocus

        CalcAllFields()

    End Sub

    Private Sub txtCommServiceContract2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommServiceContract2.LostFocus

        CalcAllFields()

    End Sub

    Private Sub txtCommPaidOther_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommPaidOther.LostFocus

        CalcAllFields()

    End Sub

    Private Sub txtCommGAPIns_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommGAPIns.LostFocus

        CalcAllFields()


    End Sub

    ''' <summary>
    ''' A split rate change recalculates that split and also the commission total and the summary
    ''' profits.
    ''' </summary>
    Private Sub txtCommSalesRep1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommSalesRep1.LostFocus

        CalcAllFields()

    End Sub

    Private Sub txtCommSalesRep2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommSalesRep2.LostFocus

        CalcAllFields()


    End Sub

    Private Sub txtCommCloser1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommCloser1.LostFocus

        CalcAllFields()

    End Sub

    Private Sub txtCommCloser2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommCloser2.LostFocus

        CalcAllFields()

    End Sub

    Private Sub txtCommFlatSalesRep1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommFlatSalesRep1.LostFocus

        CalcAllFields()


    End Sub

    Private Sub txtCommFlatSalesRep2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommFlatSalesRep2.LostFocus


        CalcAllFields()

    End Sub

    Private Sub txtCommFlatCloser1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommFlatCloser1.LostFocus

        CalcAllFields()


    End Sub

    Private Sub txtCommFlatCloser2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommFlatCloser2.LostFocus

        CalcAllFields()


    End Sub

    Private Sub txtDealRecapDealerPack_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDealRecapDealerPack.LostFocus

        CalcAllFields()


    End Sub

    ''' <summary>
    ''' Bank discount is deducted in the commission gross, the gross profit and the net profit, so
    ''' all three refresh here.
    ''' </summary>
    Private Sub txtDealRecapBankDisc_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDealRecapBankDisc.LostFocus

        CalcAllFields()


    End Sub

    ''' <summary>
    ''' The flat amount is read by FinCommission only when the flat reserve box is checked.
    ''' </summary>
    Private Sub txtAllowFlatAmt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAllowFlatAmt.LostFocus

        CalcAllFields()


    End Sub

    ''' <summary>
    ''' Closes the form without calling SaveDealRecap.
    ''' </summary>
    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        Close()

    End Sub

    Private Sub cmdSave_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        ' Saving goes through SaveDealRecap; no recalculation runs first, so the fields are saved
        ' as they were after the last focus change.
        SaveDealRecap()

    End Sub

End Class
