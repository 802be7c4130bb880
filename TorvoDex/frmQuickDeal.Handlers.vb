' Drives a quick deal worksheet for estimating a vehicle sale. Each input box passes through the
' Currency format when it loses focus and then calls GetTotals. GetTotals rereads every box and
' writes the derived totals. It fills fifteen payment labels, one for each term from 6 to 90
' months in steps of six, and fills the payment boxes for the chosen number of payments. Computed
' boxes hand focus back to the cash price box. Clear, the vehicle lookup and Print feed the same
' boxes, or read from them, around that recalculation.
Imports CalvaLia.ddfunctions
Imports System.Math
Imports DD = CalvaLia.ddfunctions
Imports CalvaLia

Partial Public Class frmQuickDeal
    Inherits System.Windows.Forms.Form

#Region " Control Events "
    Private Sub cmdCancel_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Builds the XML for the deal open in frmDeals.GlobalForm, not for the figures on this form,
    ''' and shows it through the shared preview window. Any failure, including a layout whose data
    ''' source is not an XMLDataSource, ends in a message with the error number and description.
    ''' </summary>
    Private Sub cmdPrint_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            ' This runs before the layout is loaded, so the preview reads XML written for the
            ' current deal.
            CreateDealXML(frmDeals.GlobalForm.DealID)
            Dim rpt As New DataDynamics.ActiveReports.ActiveReport
            rpt.LoadLayout(AppPath() & "\Forms\test.rpx")
            ' The CType succeeds only when the loaded layout's data source is an XMLDataSource;
            ' otherwise it throws into the Catch.
            CType(rpt.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource).FileURL = AppPath() & "\DDReports\DealData.xml"
            ' Each Results element anywhere in the XML becomes one record of the report.
            CType(rpt.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource).RecordsetPattern = "//Results"
            ' The preview window is told the layout path as well as handed the report object,
            ' which it shows modally.
            frmPreviewReport.txtFileLocation.Text = AppPath() & "\Forms\test.rpx"
            frmPreviewReport.Report = rpt
            frmPreviewReport.ShowDialog()
        Catch
            MessageBox.Show(Err.Number & " " & Err.Description)
            Err.Clear()
        End Try

    End Sub
    ''' <summary>
    ''' Walks pnQuickDeal2's child containers and one further level of group boxes, and puts each
    ''' box back to its starting text. Rate boxes go to 0.00, except the tax rate, which goes to
    ''' 8.25. The stock number and calendar combos go blank, and other money boxes and combos go to
    ''' $0.00.
    ''' </summary>
    Private Sub cmdClear_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Dim ctl As Control
        Dim grpCtl As Control
        ' Controls sitting directly on pnQuickDeal2 are only used as containers here; only their
        ' children and grandchildren are reset.
        For Each ctl In pnQuickDeal2.Controls
            Dim Sname As String
            For Each grpCtl In ctl.Controls
                Sname = grpCtl.GetType.ToString
                ' Controls are matched by full type name, so a subclass of TextBox or Label falls
                ' through every branch and keeps its text.
                If Sname = "System.Windows.Forms.TextBox" Then
                    If grpCtl.Name.ToString = "txtQDTaxRate" Then
                        grpCtl.Text = "8.25"
                    ElseIf grpCtl.Name.ToString = "txtQDAddOnRate" Then
                        grpCtl.Text = "0.00"
                    ElseIf grpCtl.Name.ToString = "txtQDAPRRate" Then
                        grpCtl.Text = "0.00"
                    ElseIf grpCtl.Name.ToString = "txtQDStockNumber" Then
                        grpCtl.Text = ""
                    Else
                        grpCtl.Text = "$0.00"
                    End If
                ElseIf Sname = "System.Windows.Forms.Label" Then
                    ' Only labels whose names start with lblQD are reset, so captions keep their
                    ' text.
                    If grpCtl.Name.ToString.Substring(0, 5) = "lblQD" Then
                        grpCtl.Text = "$0.00"
                    End If
                ElseIf Sname = "Infragistics.Win.UltraWinGrid.UltraCombo" Then
                    grpCtl.Text = "$0.00"
                ElseIf Sname = "Infragistics.Win.UltraWinSchedule.UltraCalendarCombo" Then
                    grpCtl.Text = ""
                ElseIf Sname = "System.Windows.Forms.GroupBox" Then
                    Dim grpCtl2 As Control
                    For Each grpCtl2 In grpCtl.Controls
                        Dim tempS As String = grpCtl2.GetType.ToString
                        If tempS = "System.Windows.Forms.TextBox" Then
                            If grpCtl2.Name.ToString = "txtQDTaxRate" Then
                                grpCtl2.Text = "8.25"
                            ElseIf grpCtl2.Name.ToString = "txtQDAddOnRate" Then
                                grpCtl2.Text = "0.00"
                            ElseIf grpCtl2.Name.ToString = "txtQDAPRRate" Then
                                grpCtl2.Text = "0.00"
                            ElseIf grpCtl2.Name.ToString = "txtQDStockNumber" Then
                                grpCtl2.Text = ""
                            Else
                                grpCtl2.Text = "$0.00"
                            End If
                        ElseIf tempS = "System.Windows.Forms.Label" Then
                            If grpCtl2.Name.ToString.Substring(0, 5) = "lblQD" Then
                                grpCtl2.Text = "$0.00"
                            End If
                        ElseIf tempS = "Infragistics.Win.UltraWinGrid.UltraCombo" Then
                            grpCtl2.Text = "$0.00"
                        End If
                    Next
                End If
            Next
        Next

        ' The payment labels are reset by name as well, wherever they sit in the control tree, so
        ' all fifteen show $0.00 after a clear.
        lblQD6.Text = "$0.00"
        lblQD12.Text = "$0.00"
        lblQD18.Text = "$0.00"
        lblQD24.Text = "$0.00"
        lblQD30.Text = "$0.00"
        lblQD36.Text = "$0.00"
        lblQD42.Text = "$0.00"
        lblQD48.Text = "$0.00"
        lblQD54.Text = "$0.00"
        lblQD60.Text = "$0.00"
        lblQD66.Text = "$0.00"
        lblQD72.Text = "$0.00"
        lblQD78.Text = "$0.00"
        lblQD84.Text = "$0.00"
        lblQD90.Text = "$0.00"
    End Sub
    ''' <summary>
    ''' Opens the vehicle search modally, giving it this form and the owner name "frmQuickDeal". The
    ''' search is then disposed once it closes.
    ''' </summary>
    Private Sub cmdInvSearch_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdInvSearch.Click
        Dim frmS As New frmSDealVehicle
        frmS.fQuickDeal = Me
        frmS.OwnerFrom = "frmQuickDeal"
        frmS.ShowDialog()
        frmS.Dispose()
        frmS = Nothing
    End Sub
#End Region
#Region " Textbox Events (ENTER)"
    ''' <summary>
    ''' Each computed box sends focus straight to the cash price box, so tabbing or clicking into a
    ''' derived figure never leaves the caret there for editing.
    ''' </summary>
    Private Sub txtQDTaxableSales_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDTaxableSales.Enter
        txtQDCashPrice.Select()
    End Sub
    Private Sub txtQDSalesTax_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDSalesTax.Enter
        txtQDCashPrice.Select()
    End Sub
    Private Sub txtQDMonthlyPayment_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDMonthlyPayment.Enter
        txtQDCashPrice.Select()
    End Sub
    Private Sub txtQDLastPayment_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDLastPayment.Enter
        txtQDCashPrice.Select()
    End Sub
    Private Sub txtQDTotalDown_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDTotalDown.Enter
        txtQDCashPrice.Select()
    End Sub
    Private Sub txtQDAmountFinanced_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDAmountFinanced.Enter
        txtQDCashPrice.Select()
    End Sub
    Private Sub txtQDFinanceCharge_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDFinanceCharge.Enter
        txtQDCashPrice.Select()
    End Sub
    Private Sub txtQDTotalPayments_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDTotalPayments.Enter
        txtQDCashPrice.Select()
    End Sub
    Private Sub txtQDTotalSale_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDTotalSale.Enter
        txtQDCashPrice.Select()
    End Sub
#End Region
#Region " Textbox Events (FOCUS)"
    ''' <summary>
    ''' A blank money box becomes $0.00 before formatting, so GetTotals never has to parse an empty
    ''' string from it.
    ''' </summary>
    Private Sub txtQDAccessories_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDAccessories.LostFocus
        If txtQDAccessories.Text = "" Then txtQDAccessories.Text = "$0.00"
        txtQDAccessories.Text = Format(txtQDAccessories.Text, "Currency")

        GetTotals()
    End Sub
    Private Sub txtQDCashDown_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDCashDown.LostFocus
        If txtQDCashDown.Text = "" Then txtQDCashDown.Text = "$0.00"
        txtQDCashDown.Text = Format(txtQDCashDown.Text, "Currency")
        GetTotals()
    End Sub
    Private Sub txtQDCashPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDCashPrice.LostFocus
        If txtQDCashPrice.Text = "" Then txtQDCashPrice.Text = "$0.00"
        txtQDCashPrice.Text = Format(txtQDCashPrice.Text, "Currency")
        GetTotals()
    End Sub
    Private Sub txtQDDocPrep_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDDocPrep.LostFocus
        If txtQDDocPrep.Text = "" Then txtQDDocPrep.Text = "$0.00"
        txtQDDocPrep.Text = Format(txtQDDocPrep.Text, "Currency")
        GetTotals()
    End Sub
    Private Sub txtQDGAPInsurance_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDGAPInsurance.LostFocus
        If txtQDGAPInsurance.Text = "" Then txtQDGAPInsurance.Text = "$0.00"
        txtQDGAPInsurance.Text = Format(txtQDGAPInsurance.Text, "Currency")
        GetTotals()
    End Sub
    Private Sub txtQDInsuranceTotal_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDInsuranceTotal.LostFocus
        If txtQDInsuranceTotal.Text = "" Then txtQDInsuranceTotal.Text = "$0.00"
        txtQDInsuranceTotal.Text = Format(txtQDInsuranceTotal.Text, "Currency")
        GetTotals()
    End Sub
    Private Sub txtQDLicesnseFee_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDLicesnseFee.LostFocus
        If txtQDLicesnseFee.Text = "" Then txtQDLicesnseFee.Text = "$0.00"
        txtQDLicesnseFee.Text = Format(txtQDLicesnseFee.Text, "Currency")
        GetTotals()
    End Sub
    Private Sub txtQDMonthlyPayment_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDMonthlyPayment.LostFocus
        If txtQDMonthlyPayment.Text = "" Then txtQDMonthlyPayment.Text = "$0.00"
        txtQDMonthlyPayment.Text = Format(txtQDMonthlyPayment.Text, "Currency")
        GetTotals()
    End Sub
    Private Sub txtQDSmogFees_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDSmogFees.LostFocus
        If txtQDSmogFees.Text = "" Then txtQDSmogFees.Text = "$0.00"
        txtQDSmogFees.Text = Format(txtQDSmogFees.Text, "Currency")
        GetTotals()
    End Sub
    Private Sub txtQDRegistrationFee_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDRegistrationFee.LostFocus
        If txtQDRegistrationFee.Text = "" Then txtQDRegistrationFee.Text = "$0.00"
        txtQDRegistrationFee.Text = Format(txtQDRegistrationFee.Text, "Currency")
        GetTotals()
    End Sub
    Private Sub txtQDSmogCert_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDSmogCert.LostFocus
        If txtQDSmogCert.Text = "" Then txtQDSmogCert.Text = "$0.00"
        txtQDSmogCert.Text = Format(txtQDSmogCert.Text, "Currency")
        GetTotals()
    End Sub
    Private Sub txtQDTradeInAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDTradeInAmount.LostFocus
        If txtQDTradeInAmount.Text = "" Then txtQDTradeInAmount.Text = "$0.00"
        txtQDTradeInAmount.Text = Format(txtQDTradeInAmount.Text, "Currency")
        GetTotals()
    End Sub
    Private Sub txtQDPayoff_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDPayoff.LostFocus
        If txtQDPayoff.Text = "" Then txtQDPayoff.Text = "$0.00"
        txtQDPayoff.Text = Format(txtQDPayoff.Text, "Currency")
        GetTotals()
    End Sub
    Private Sub txtQDServiceContact_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDServiceContact.LostFocus
        If txtQDServiceContact.Text = "" Then txtQDServiceContact.Text = "$0.00"
        txtQDServiceContact.Text = Format(txtQDServiceContact.Text, "Currency")
        GetTotals()
    End Sub

    ''' <summary>
    ''' Rate boxes get a plain 0.00 and no Currency formatting, because GetTotals treats their text
    ''' as a percentage number such as 8.25 and divides it by 100.
    ''' </summary>
    Private Sub txtQDTaxRate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDTaxRate.LostFocus
        If txtQDTaxRate.Text = "" Then txtQDTaxRate.Text = "0.00"
        GetTotals()
    End Sub
    Private Sub txtQDAddOnRate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDAddOnRate.LostFocus
        If txtQDAddOnRate.Text = "" Then txtQDAddOnRate.Text = "0.00"
        GetTotals()
    End Sub
    Private Sub txtQDAPRRate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQDAPRRate.LostFocus
        If txtQDAPRRate.Text = "" Then txtQDAPRRate.Text = "0.00"
        GetTotals()
    End Sub

    ''' <summary>
    ''' Reads every input box, writes each derived figure back as currency text, and then rereads
    ''' that text. Later steps therefore use cent-rounded values, not full double precision. A parse
    ''' failure stops the remaining steps in the Try, but the payment boxes below are still written.
    ''' </summary>
    Private Sub GetTotals()
        Dim CashDown, CashPrice, Acc, TradeIn, Payoff, ServiceContact, TaxRate, AddON, APRRate As Double
        Dim AmountFinanced, SalesTax, Registeration, TotalDown, TaxableSales, SmogFees, SmogCert As Double
        Dim InsTotal, GAP, Licencse, DocPrep As Double
        Dim NumPayments As Integer

        ' String.Format returns the box text as it stands because the text has no placeholders, so
        ' CDbl does the parsing and accepts currency text such as "$1,250.00". A box holding
        ' non-numeric text makes CDbl throw, and the Catch at the end of this method reports it.
        Try
            CashPrice = CDbl(String.Format(txtQDCashPrice.Text, "C"))
            Acc = CDbl(String.Format(txtQDAccessories.Text, "C"))

            SmogFees = CDbl(String.Format(txtQDSmogFees.Text, "C"))
            Registeration = CDbl(String.Format(txtQDRegistrationFee.Text, "C"))
            SmogCert = CDbl(String.Format(txtQDSmogCert.Text, "C"))
            GAP = CDbl(String.Format(txtQDGAPInsurance.Text, "C"))
            InsTotal = CDbl(String.Format(txtQDInsuranceTotal.Text, "C"))
            DocPrep = CDbl(String.Format(txtQDDocPrep.Text, "C"))

            Licencse = CDbl(String.Format(txtQDLicesnseFee.Text, "C"))
            CashDown = CDbl(String.Format(txtQDCashDown.Text, "C"))
            TradeIn = CDbl(String.Format(txtQDTradeInAmount.Text, "C"))
            Payoff = CDbl(String.Format(txtQDPayoff.Text, "C"))
            ServiceContact = CDbl(String.Format(txtQDServiceContact.Text, "C"))
            TaxRate = CDbl(String.Format(txtQDTaxRate.Text, "P"))
            AddON = CDbl(String.Format(txtQDAddOnRate.Text, "P"))
            APRRate = CDbl(String.Format(txtQDAPRRate.Text, "P"))

            ' Taxable sales are cash price, accessories, smog fees and doc prep. For example,
            ' 10,000 + 400 + 0 + 0 shows $10,400.00, and at a tax rate of 8.25 the next step gives
            ' 10,400 × 0.0825 = $858.00.
            txtQDTaxableSales.Text = Format(CashPrice + Acc + SmogFees + DocPrep, "Currency")
            TaxableSales = CDbl(String.Format(txtQDTaxableSales.Text, "C"))
            txtQDSalesTax.Text = Format(TaxableSales * (TaxRate / 100), "Currency")
            SalesTax = CDbl(String.Format(txtQDSalesTax.Text, "C"))
            ' The trade-in counts toward the down payment only after its payoff is taken off. A
            ' 3,000 trade, a 1,000 payoff and 500 cash make $2,500.00.
            txtQDTotalDown.Text = Format(TradeIn - Payoff + CashDown, "Currency")
            TotalDown = CDbl(String.Format(txtQDTotalDown.Text, "C"))
            ' Continuing the example with no other fees, 10,400 + 858 − 2,500 shows $8,758.00
            ' financed.
            txtQDAmountFinanced.Text = Format(TaxableSales + SalesTax + Licencse + Registeration + SmogCert _
                  + InsTotal + GAP + ServiceContact - TotalDown, "Currency")
            AmountFinanced = CDbl(String.Format(txtQDAmountFinanced.Text, "C"))
            ' Only the variable is held at zero. The Amount Financed box keeps showing the
            ' negative figure, while the payment labels and boxes use zero.
            If AmountFinanced < 0 Then AmountFinanced = 0


            ' The monthly rate is APR / 100 / 12. Pmt returns a negative figure for a positive amount
            ' financed, and Abs shows it unsigned. A negative amount financed is taken as zero, so
            ' the payments show $0.00. At 0% Pmt divides evenly, so 12,000 over 60 months shows 200.00.
            lblQD6.Text = Format(Abs(Pmt(APRRate / 100 / 12, 6, AmountFinanced, 0, DueDate.EndOfPeriod)).ToString, "Currency")
            lblQD12.Text = Format(Abs(Pmt(APRRate / 100 / 12, 12, AmountFinanced, 0, DueDate.EndOfPeriod)).ToString, "Currency")
            lblQD18.Text = Format(Abs(Pmt(APRRate / 100 / 12, 18, AmountFinanced, 0, DueDate.EndOfPeriod)).ToString, "Currency")
            lblQD24.Text = Format(Abs(Pmt(APRRate / 100 / 12, 24, AmountFinanced, 0, DueDate.EndOfPeriod)).ToString, "Currency")
            lblQD30.Text = Format(Abs(Pmt(APRRate / 100 / 12, 30, AmountFinanced, 0, DueDate.EndOfPeriod)).ToString, "Currency")
            lblQD36.Text = Format(Abs(Pmt(APRRate / 100 / 12, 36, AmountFinanced, 0, DueDate.EndOfPeriod)).ToString, "Currency")
            lblQD42.Text = Format(Abs(Pmt(APRRate / 100 / 12, 42, AmountFinanced, 0, DueDate.EndOfPeriod)).ToString, "Currency")
            lblQD48.Text = Format(Abs(Pmt(APRRate / 100 / 12, 48, AmountFinanced, 0, DueDate.EndOfPeriod)).ToString, "Currency")
            lblQD54.Text = Format(Abs(Pmt(APRRate / 100 / 12, 54, AmountFinanced, 0, DueDate.EndOfPeriod)).ToString, "Currency")
            lblQD60.Text = Format(Abs(Pmt(APRRate / 100 / 12, 60, AmountFinanced, 0, DueDate.EndOfPeriod)).ToString, "Currency")
            lblQD66.Text = Format(Abs(Pmt(APRRate / 100 / 12, 66, AmountFinanced, 0, DueDate.EndOfPeriod)).ToString, "Currency")
            lblQD72.Text = Format(Abs(Pmt(APRRate / 100 / 12, 72, AmountFinanced, 0, DueDate.EndOfPeriod)).ToString, "Currency")
            lblQD78.Text = Format(Abs(Pmt(APRRate / 100 / 12, 78, AmountFinanced, 0, DueDate.EndOfPeriod)).ToString, "Currency")
            lblQD84.Text = Format(Abs(Pmt(APRRate / 100 / 12, 84, AmountFinanced, 0, DueDate.EndOfPeriod)).ToString, "Currency")
            lblQD90.Text = Format(Abs(Pmt(APRRate / 100 / 12, 90, AmountFinanced, 0, DueDate.EndOfPeriod)).ToString, "Currency")
            ' Read here so that text that is no number in # Of Payments is reported by the same
            ' Catch, one message for each recalculation.
            NumPayments = FixNullInt(cboQDNumPayments.Text)
        Catch ex As InvalidCastException
            MessageBox.Show(ex.Message)
        End Try

        ' The payment boxes follow # Of Payments with the deal window's rules: the last payment is
        ' the same figure, and the totals use the cent-rounded payment. An empty # Of Payments
        ' counts as none, so the five boxes show $0.00, and so does one holding text that is no
        ' number.
        Dim Payment, TotalPayments, FinanceCharge, TotalSale As Double
        ' A parse failure anywhere in the Try above leaves NumPayments at 0, so a bad entry in any
        ' box, not only # Of Payments, also zeroes these five boxes.
        If NumPayments > 0 Then
            ' Passing the payment through the Currency format and back rounds it to whole cents.
            ' For example, $8,758.00 at 0% over 24 gives 364.9166…, which becomes 364.92.
            Payment = CDbl(Format(Abs(Pmt(APRRate / 100 / 12, NumPayments, AmountFinanced, 0, DueDate.EndOfPeriod)), "Currency"))
            ' Totals build on the rounded payment, so in the example 364.92 × 24 = 8,758.08, and
            ' the finance charge becomes $0.08 even at 0%.
            TotalPayments = Payment * NumPayments
            FinanceCharge = TotalPayments - AmountFinanced
            TotalSale = TotalPayments + TotalDown
        End If
        txtQDMonthlyPayment.Text = Format(Payment, "Currency")
        txtQDLastPayment.Text = txtQDMonthlyPayment.Text
        txtQDTotalPayments.Text = Format(TotalPayments, "Currency")
        txtQDFinanceCharge.Text = Format(FinanceCharge, "Currency")
        txtQDTotalSale.Text = Format(TotalSale, "Currency")


    End Sub
#End Region
#Region " Functions "
    ''' <summary>
    ''' Fills the form from one vehicle record: stock number, a year-make-model caption, asking
    ''' price as cash price, and license fee. It then recalculates all totals, so the payment labels
    ''' reflect the new price at once.
    ''' </summary>
    Public Sub GetVehInfo(ByVal lVehID As Long)
        Try
            Dim tmpVeh As New csVehicle
            'Load selected vehicle
            tmpVeh.VehicleID = lVehID
            tmpVeh.LoadVehicle()
            txtQDStockNumber.Text = tmpVeh.StockNumber
            lblQDVehicle.Text = tmpVeh.VehicleYear & " " & tmpVeh.Make & " " & tmpVeh.Model
            ' If the asking price or fee comes back in a form that formats to empty, the two
            ' checks below put $0.00 in the box so GetTotals can parse it.
            txtQDCashPrice.Text = Format(tmpVeh.AskingPrice, "Currency")
            txtQDLicesnseFee.Text = Format(tmpVeh.LicenseFee, "Currency")
            If txtQDCashPrice.Text = "" Then txtQDCashPrice.Text = "$0.00"
            If txtQDLicesnseFee.Text = "" Then txtQDLicesnseFee.Text = "$0.00"
            tmpVeh = Nothing

            GetTotals()
        Catch ex As Exception
            ' The cursor is put back to the default before the message, so a wait cursor set
            ' elsewhere does not stay on screen behind the dialog.
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Leaving the first-payment date always moves focus to the cash down box, whatever the tab
    ''' order says.
    ''' </summary>
    Private Sub dvQDFirstPay_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dvQDFirstPay.LostFocus
        txtQDCashDown.Focus()
    End Sub

#Region " Control Events "


    ''' <summary>
    ''' Opens the shared report creator window modally; any error shows as a message with its number
    ''' and description.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            frmReportCreator.GlobalForm.ShowDialog()
        Catch
            MessageBox.Show(Err.Number & " " & Err.Description)
            Err.Clear()
        End Try
    End Sub

#End Region

#Region " Form Control Events "
    ''' <summary>
    ''' The payment-count combo takes its rows from NoOfPayments when the form loads, before any
    ''' recalculation reads its text.
    ''' </summary>
    Private Sub frmQuickDeal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboQDNumPayments.DataSource = NoOfPayments()
    End Sub
    ''' <summary>
    ''' Handling RowSelected as well as LostFocus makes picking a term in the dropdown recalculate
    ''' at once, without waiting for focus to leave the combo.
    ''' </summary>
    Private Sub cboQDNumPayments_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQDNumPayments.LostFocus, cboQDNumPayments.RowSelected
        GetTotals()
    End Sub
    ''' <summary>
    ''' Makes the dropdown act as a plain pick list: one row at a time, a click on any cell selects
    ''' its row, columns fill the width, and there is no header row.
    ''' </summary>
    Private Sub cboQDNumPayments_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboQDNumPayments.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect

        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub
#End Region

    Private Sub cmdPrint_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrint.Enter

    End Sub
End Class
