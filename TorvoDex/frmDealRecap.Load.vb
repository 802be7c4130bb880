' Fills the deal recap form with figures taken from the deal that frmDeals.GlobalForm holds open.
' It reads the deal's main record, service contracts, trades, credit life and vehicle objects,
' queries accessory totals by DealID, and looks up employee names by ID. When a control is
' assigned more than once, the last assignment is what stays on screen. CalcAllFields runs only
' after every field has been set. Option Strict Off lets the mixed numeric, Decimal and string
' assignments below convert implicitly.
Option Strict Off
Option Explicit On

Imports CalvaLia
Partial Public Class frmDealRecap
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

    ''' <summary>
    ''' Copies stored values into the recap controls and then hands off to CalcAllFields. Any
    ''' exception stops the copy part-way through and skips the recalculation.
    ''' </summary>
    Private Sub LoadDealRecap()
        Try
            Dim objEmployees As New csEmployees
            Dim objDealAccessories As New csDealAccessories
            ' The accessory totals are keyed by the current deal's ID, so GlobalForm must already
            ' have a deal loaded.
            objDealAccessories.DealID = frmDeals.GlobalForm.DealID
            objDealAccessories.SelectDealAccessoryTotals()
            ' The query reports failure through a non-empty ErrorReturn string rather than by
            ' throwing, so loading goes on after the message box.
            If objDealAccessories.ErrorReturn <> "" Then
                MessageBox.Show(objDealAccessories.ErrorReturn)
            End If
            txtACVAcces.Text = CurrencyToZero(objDealAccessories.TotalAccRetail.ToString())
            txtAllowAcces.Text = CurrencyToZero(objDealAccessories.TotalAccCost.ToString())
            ' Accessory profit is retail minus cost; for example, retail 500 and cost 300 show
            ' 200.
            txtDealRecapAccess.Text = CurrencyToZero(objDealAccessories.TotalAccRetail - objDealAccessories.TotalAccCost)
            objDealAccessories = Nothing
            Dim d As csDealMain = frmDeals.GlobalForm.cDeal
            txtSalesAmtVehicle.Text = CurrencyToZero(d.TAskingPrice)
            ' This replaces the accessory cost written just above; both are replaced again by the
            ' second accessory query further down.
            txtAllowAcces.Text = CurrencyToZero(d.TAssessories)
            txtACVPaidOther.Text = CurrencyToZero(d.TPaidOther)
            txtACVGapIns.Text = CurrencyToZero(d.TGAPIns)
            txtDealRecapDealerFees.Text = CurrencyToZero(d.TSellerFees)
            txtACVVehIns.Text = CurrencyToZero(d.TVehIns)

            txtAllowPaidOther.Value = New Decimal(d.AllowPaidOther)
            ' The box is only ever ticked here; a zero flat amount leaves it in whatever state it
            ' already had.
            If d.AllowFlatAmt <> 0 Then
                chkFlatReserve.Checked = True
            End If
            txtAllowFinChrg.Value = New Decimal(d.AllowFinChrg)
            ' Unlike its neighbours this has no explicit Decimal construction, and the value
            ' relies on implicit conversion.
            txtAllowFlatAmt.Value = d.AllowFlatAmt
            txtAllowCreditLife.Value = New Decimal(d.AllowCreditLife)
            txtAllowAHDisability.Value = New Decimal(d.AllowAHDisability)
            txtAllowVehIns.Value = d.AllowVehIns
            txtAllowGapIns.Value = d.AllowGAPIns
            txtDealRecapDealerPack.Value = d.DealRecapDealerPack
            txtDealRecapBankDisc.Value = d.DealRecapBankDiscount

            txtCommSalesRep1.Value = New Decimal(d.SalesCommRep1Comm)
            txtCommFlatSalesRep1.Value = d.SalesCommRep1Flat
            txtCommSalesRep2.Value = New Decimal(d.SalesCommRep1Comm2)
            txtCommFlatSalesRep2.Value = d.SalesCommRep1Flat2
            txtCommCloser1.Value = New Decimal(d.SalesCommCloser1Comm)
            txtCommFlatCloser1.Value = d.SalesCommCloser1Flat
            txtCommCloser2.Value = New Decimal(d.SalesCommCloser1Comm2)
            txtCommFlatCloser2.Value = d.SalesCommCloser1Flat2

            txtCommFinChrg.Value = New Decimal(d.BackCommFinChrg)
            txtCommCreditLife.Value = New Decimal(d.BackCommCreditLife)
            txtCommAHDisability.Value = New Decimal(d.BackCommAHDisability)
            txtCommVehIns.Value = New Decimal(d.BackCommVehIns)
            txtCommServiceContract1.Value = New Decimal(d.BackCommSrvCon1)
            txtCommServiceContract2.Value = New Decimal(d.BackCommSrvCon2)
            txtCommPaidOther.Value = New Decimal(d.BackCommPaidOther)
            txtCommGAPIns.Value = New Decimal(d.BackCommGAPIns)

            txtACVFinChrg.Text = CurrencyToZero(d.TotalFinanceCharge)
            txtSalesMan1.Text = d.Salesman1.ToString
            txtSalesMan2.Text = d.Salesman2.ToString
            txtCloser1.Text = d.Closer1.ToString
            txtCloser2.Text = d.Closer2.ToString
            txtFIManager.Text = d.FIManager.ToString
            ' Each role gets a fresh csEmployees instance, so no name from a previous lookup
            ' carries over. A role ID that CInt cannot convert throws and ends the whole load.
            objEmployees = New csEmployees
            objEmployees.EmployeeId = CInt(d.Salesman1)
            objEmployees.SelectEmployees()
            ' Names show as last name, a space, then first name, for example "Smith John".
            cboSalesRep1.Text = objEmployees.Lastname & " " & objEmployees.Firstname

            objEmployees = New csEmployees
            objEmployees.EmployeeId = CInt(d.Salesman2)
            objEmployees.SelectEmployees()
            cboSalesRep2.Text = objEmployees.Lastname & " " & objEmployees.Firstname

            objEmployees = New csEmployees
            objEmployees.EmployeeId = CInt(d.Closer1)
            objEmployees.SelectEmployees()
            cboCloser1.Text = objEmployees.Lastname & " " & objEmployees.Firstname

            objEmployees = New csEmployees
            objEmployees.EmployeeId = CInt(d.Closer2)
            objEmployees.SelectEmployees()
            cboCloser2.Text = objEmployees.Lastname & " " & objEmployees.Firstname

            objEmployees = New csEmployees
            objEmployees.EmployeeId = CInt(d.FIManager)
            objEmployees.SelectEmployees()
            cboFIManager.Text = objEmployees.Lastname & " " & objEmployees.Firstname

            txtAllowSvrContract1.Value = d.AllowSrvCont1
            txtAllowSvrContract2.Value = d.AllowSrvCont2
            ' Today carries a midnight time part, so the default ToString shows a time as well as
            ' the date.
            txtRecapDate.Text = Today.ToString
            txtDealRecapAPR.Text = PercentToZero(d.LoanIntRate)
            txtDealRecapAddOn.Text = PercentToZero(d.LoanAddOnRate)

            txtACVSrvContract1.Text = CurrencyToZero(frmDeals.GlobalForm.cServiceContract1.ContractPrice)
            ' The service contract's own cost overrides the deal's stored allowance that was set a
            ' few lines earlier.
            txtAllowSvrContract1.Value = frmDeals.GlobalForm.cServiceContract1.ContractCost
            txtACVSrvContract2.Text = CurrencyToZero(frmDeals.GlobalForm.cServiceContract2.ContractPrice)
            txtAllowSvrContract2.Value = frmDeals.GlobalForm.cServiceContract2.ContractCost

            txtACVTradeIn1.Value = frmDeals.GlobalForm.cDealTrades.TrdACV1
            txtACVTradeIn2.Value = frmDeals.GlobalForm.cDealTrades.TrdACV2
            txtAllowTradeIn1.Text = CurrencyToZero(frmDeals.GlobalForm.cDealTrades.TrdAllowance1)
            txtAllowTradeIn2.Text = CurrencyToZero(frmDeals.GlobalForm.cDealTrades.TrdAllowance2)
            txtACVAHDisability.Text = CurrencyToZero(frmDeals.GlobalForm.cCreditLife.DisAmt)
            txtACVCreditLife.Text = CurrencyToZero(frmDeals.GlobalForm.cCreditLife.DisCredit)

            txtCostRateVehicle.Text = CurrencyToZero(frmDeals.GlobalForm.cVeh.PurchaseAmount)
            txtCostRateReconTotal.Text = CurrencyToZero(frmDeals.GlobalForm.cVeh.ROTotals)
            ' Accessory totals are fetched a second time, and these are the figures that remain in
            ' the three accessory boxes. Unlike the first query, this one's ErrorReturn is not
            ' shown.
            Dim objDealAccessories2 As New csDealAccessories
            objDealAccessories2.DealID = frmDeals.GlobalForm.DealID
            objDealAccessories2.SelectDealAccessoryTotals()
            txtACVAcces.Text = CurrencyToZero(objDealAccessories2.TotalAccRetail)
            txtAllowAcces.Text = CurrencyToZero(objDealAccessories2.TotalAccCost)
            txtDealRecapAccess.Text = CurrencyToZero(objDealAccessories2.TotalAccRetail - objDealAccessories2.TotalAccCost)
            objEmployees = Nothing
            objDealAccessories2 = Nothing
            d = Nothing
            ' Recalculation depends on every control above being filled, so it has to stay the
            ' last step.
            CalcAllFields()
        Catch ex As Exception
            ' The legacy Err object reflects the caught exception, so its description and number
            ' identify the failure, tagged "Load Deal".
            Cursor.Current = System.Windows.Forms.Cursors.Default
            MessageBox.Show(Err.Description & " " & Err.Number & " Load Deal")
        End Try
    End Sub

End Class
