' Copies the figures shown on the deal recap form back into the shared deal objects on
' frmDeals.GlobalForm, then has that form refresh and store the deal; it also prints a recap
' summary report and keeps focus out of display-only boxes. SaveDealRecap writes allowances,
' commission rates, currency-formatted gross and commission totals, staff names, service contract
' costs and trade ACVs in one pass, then calls MoveDealToForm, DealDetails and SaveDeal in that
' order. The print handler calls CreateDealXML for the current DealID, loads a report layout from
' the DDReports folder and binds it to DealData.xml before showing a modal preview. Each Enter
' handler moves focus to txtACVTradeIn1. Option Strict is off, so the untyped assignments below
' compile and any conversion happens at run time.
Option Strict Off
Option Explicit On

Imports CalvaLia
Imports DataDynamics.ActiveReports

Partial Public Class frmDealRecap
    Inherits System.Windows.Forms.Form

#Region " Methods/Functions "
    ''' <summary>
    ''' Field order inside the With block matters only for failure: if any conversion throws, the
    ''' values assigned before it stay on cDeal, the rest are skipped, and none of the three
    ''' GlobalForm calls after the block runs.
    ''' </summary>
    Private Sub SaveDealRecap()
        Try
            ' Most assignments target the deal object; the service contract and trade objects
            ' further down are reached through GlobalForm by full path because they sit outside
            ' this With target.
            With frmDeals.GlobalForm.cDeal
                .AllowPaidOther = CDbl(txtAllowPaidOther.Value)
                .AllowFinChrg = txtAllowFinChrg.Value
                .AllowFlatAmt = CDbl(txtAllowFlatAmt.Value)
                .AllowCreditLife = txtAllowCreditLife.Value
                .AllowAHDisability = txtAllowAHDisability.Value
                .AllowVehIns = CDbl(txtAllowVehIns.Value)
                .AllowGAPIns = CDbl(txtAllowGapIns.Value)
                .DealRecapDealerPack = CDbl(txtDealRecapDealerPack.Value)
                .DealRecapBankDiscount = CDbl(txtDealRecapBankDisc.Value)
                .SalesCommRep1Comm = txtCommSalesRep1.Value
                .SalesCommRep1Flat = CDbl(txtCommFlatSalesRep1.Value)
                .SalesCommRep1Comm2 = txtCommSalesRep2.Value
                .SalesCommRep1Flat2 = CDbl(txtCommFlatSalesRep2.Value)
                .SalesCommCloser1Comm = txtCommCloser1.Value
                .SalesCommCloser1Flat = CDbl(txtCommFlatCloser1.Value)
                .SalesCommCloser1Comm2 = txtCommCloser2.Value
                .SalesCommCloser1Flat2 = CDbl(txtCommFlatCloser2.Value)
                .BackCommFinChrg = txtCommFinChrg.Value
                .BackCommCreditLife = txtCommCreditLife.Value
                .BackCommAHDisability = txtCommAHDisability.Value
                .BackCommVehIns = txtCommVehIns.Value
                .BackCommSrvCon1 = txtCommServiceContract1.Value
                .BackCommSrvCon2 = txtCommServiceContract2.Value
                .BackCommPaidOther = txtCommPaidOther.Value
                .BackCommGAPIns = txtCommGAPIns.Value
                .VehProfit = txtVehProfit.Text
                ' Commas are removed first, then the dollar sign, so "$1,234.50" becomes
                ' "1234.50"; the stripped string is what gets assigned, and any conversion to the
                ' property's type happens at run time.
                .TradeIn1Profit = Replace(Replace(txtDealRecapTradeIn1.Text, ",", ""), "$", "")
                .TradeIn2Profit = Replace(Replace(txtDealRecapTradeIn2.Text, ",", ""), "$", "")
                .AccessoryProfit = Replace(Replace(txtDealRecapAccess.Text, ",", ""), "$", "")
                .PaidOtherProfit = Replace(Replace(txtDealRecapPaidOther.Text, ",", ""), "$", "")
                .FinanceChargeProfit = Replace(Replace(txtDealRecapFinChrg.Text, ",", ""), "$", "")
                .CreditLifeProfit = Replace(Replace(txtDealRecapCreditLife.Text, ",", ""), "$", "")
                .AHDisabilityProfit = Replace(Replace(txtDealRecapAHDisability.Text, ",", ""), "$", "")
                .VehInsProfit = Replace(Replace(txtDealRecapVehIns.Text, ",", ""), "$", "")
                .SrvContract1Profit = Replace(Replace(txtDealRecapSrvContract1.Text, ",", ""), "$", "")
                .SrvContract2Profit = Replace(Replace(txtDealRecapSrvContract2.Text, ",", ""), "$", "")
                .GAPInsProfit = Replace(Replace(txtDealRecapGAPIns.Text, ",", ""), "$", "")
                .FrontEndVehGross = Replace(Replace(txtDealRecapVehGross.Text, ",", ""), "$", "")
                .FrontEndCommGross = Replace(Replace(txtDealRecapCommGross.Text, ",", ""), "$", "")
                .FrontEndSalesGross = Replace(Replace(txtDealRecapSalesGross.Text, ",", ""), "$", "")
                .BackEndReserve = Replace(Replace(txtDealRecapReserve.Text, ",", ""), "$", "")
                .BackEndFIGross = Replace(Replace(txtDealRecapFIGross.Text, ",", ""), "$", "")
                .BackEndTotalGross = Replace(Replace(txtDealRecapTotalGross.Text, ",", ""), "$", "")
                .BackEndGrossProfit = Replace(Replace(txtDealRecapGrossProfit.Text, ",", ""), "$", "")
                ' Commission amounts come from the formatted Text of their boxes, not from a Value
                ' property, so they need the same stripping as the profit and gross figures above.
                .SalesCommRep1Amount = Replace(Replace(txtCommAmtSalesRep1.Text, ",", ""), "$", "")
                .SalesCommRep1Amount2 = Replace(Replace(txtCommAmtSalesRep2.Text, ",", ""), "$", "")
                .SalesCommCloser1Amount = Replace(Replace(txtCommAmtCloser1.Text, ",", ""), "$", "")
                .SalesCommCloser1Amount2 = Replace(Replace(txtCommAmtCloser2.Text, ",", ""), "$", "")
                .TotalSalesCommission = Replace(Replace(txtCommAmtTotal.Text, ",", ""), "$", "")
                .BackCommFinChrgAmount = Replace(Replace(txtAmountFinChrg.Text, ",", ""), "$", "")
                .BackCommCreditLifeAmount = Replace(Replace(txtAmountCreditLife.Text, ",", ""), "$", "")
                .BackCommAHDisabilityAmount = Replace(Replace(txtAmountAHDisability.Text, ",", ""), "$", "")
                .BackCommVehInsAmount = Replace(Replace(txtAmountVehIns.Text, ",", ""), "$", "")
                .BackCommSrvCon1Amount = Replace(Replace(txtAmountServiceContract1.Text, ",", ""), "$", "")
                .BackCommSrvCon2Amount = Replace(Replace(txtAmountServiceContract2.Text, ",", ""), "$", "")
                .BackCommPaidOtherAmount = Replace(Replace(txtAmountPaidOther.Text, ",", ""), "$", "")
                .BackCommGAPInsAmount = Replace(Replace(txtAmountGAPIns.Text, ",", ""), "$", "")
                .BackTotalFICommission = Replace(Replace(txtCommTotalFIComm.Text, ",", ""), "$", "")
                ' Staff names go through the same comma and dollar stripping as the money fields,
                ' so a name typed as "A, B" is stored as "A B".
                .Salesman1 = Replace(Replace(txtSalesMan1.Text, ",", ""), "$", "")
                .Salesman2 = Replace(Replace(txtSalesMan2.Text, ",", ""), "$", "")
                .Closer1 = Replace(Replace(txtCloser1.Text, ",", ""), "$", "")
                .Closer2 = Replace(Replace(txtCloser2.Text, ",", ""), "$", "")
                .FIManager = Replace(Replace(txtFIManager.Text, ",", ""), "$", "")
                ' The same two service contract inputs are written twice, once as deal allowances
                ' and once as the ContractCost of the two service contract objects, so both places
                ' hold equal values after a save.
                .AllowSrvCont1 = CDbl(txtAllowSvrContract1.Value)
                .AllowSrvCont2 = CDbl(txtAllowSvrContract2.Value)
                frmDeals.GlobalForm.cServiceContract1.ContractCost = CDbl(txtAllowSvrContract1.Value)
                frmDeals.GlobalForm.cServiceContract2.ContractCost = CDbl(txtAllowSvrContract2.Value)
                ' Trade-in ACVs are stored on cDealTrades rather than cDeal, so this method
                ' updates three shared objects in addition to the deal.
                frmDeals.GlobalForm.cDealTrades.TrdACV1 = CDbl(txtACVTradeIn1.Value)
                frmDeals.GlobalForm.cDealTrades.TrdACV2 = CDbl(txtACVTradeIn2.Value)
                ' Summary totals strip the dollar sign before the commas and then convert with
                ' CDbl, so "$12,345.00" gives 12345; empty or non-numeric text makes CDbl throw,
                ' which ends the method in the Catch before the deal is stored.
                .TSalesGross = CDbl(Replace(Replace(txtSummarySalesGross.Text, "$", ""), ",", ""))
                .TSalesComm = CDbl(Replace(Replace(txtSummarySalesComm.Text, "$", ""), ",", ""))
                .TSalesProfit = CDbl(Replace(Replace(txtSummarySalesProfit.Text, "$", ""), ",", ""))
                .TFIGross = CDbl(Replace(Replace(txtSummaryFIGross.Text, "$", ""), ",", ""))
                .TFIComm = CDbl(Replace(Replace(txtSummaryFIComm.Text, "$", ""), ",", ""))
                .TFIProfit = CDbl(Replace(Replace(txtSummaryFIProfit.Text, "$", ""), ",", ""))
                .TGrossAmt = CDbl(Replace(Replace(txtSummaryTotalGross.Text, "$", ""), ",", ""))
                .TCommAmt = CDbl(Replace(Replace(txtSummaryTotalComm.Text, "$", ""), ",", ""))
                .TNetProfit = CDbl(Replace(Replace(txtSummaryNetProfit.Text, "$", ""), ",", ""))
            End With

            ' These calls run only after every field above has been assigned, so they see the
            ' updated objects; SaveDeal comes last.
            frmDeals.GlobalForm.MoveDealToForm()
            frmDeals.GlobalForm.DealDetails()
            frmDeals.GlobalForm.SaveDeal()
        Catch
            ' The error is shown and cleared but not rethrown, so the caller gets no sign that the
            ' save stopped partway.
            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
        End Try
    End Sub

#End Region

#Region " Events "
    ''' <summary>
    ''' Builds and previews the recap summary for the deal currently loaded on frmDeals.GlobalForm.
    ''' </summary>
    Private Sub cmdPrint_ClickEvent(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPrint.Click
        Dim oRpt As ActiveReport

        Try
            ' Runs before the report is created and bound to DealData.xml, so the deal data is
            ' prepared for the current DealID before the preview reads it.
            CreateDealXML(frmDeals.GlobalForm.DealID)

            oRpt = New ActiveReport
            ' The layout path is built from AppPath with a fixed DDReports subfolder; a missing or
            ' unreadable file throws here and is reported by the Catch.
            oRpt.LoadLayout(AppPath() & "\DDReports\DealRecapSummary.rpx")

            ' The cast assumes the loaded layout defines an XMLDataSource; any other data source
            ' type raises an invalid cast, which the Catch reports instead of showing a report.
            CType(oRpt.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource).FileURL = AppPath() & "\DDReports\DealData.xml"
            ' The XPath pattern "//Results" makes each Results element anywhere in the XML one
            ' record of the report.
            CType(oRpt.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource).RecordsetPattern = "//Results"

            ' The preview form receives the layout path as text along with the report object, so
            ' it knows which file the report came from.
            frmPreviewReport.txtFileLocation.Text = AppPath() & "\DDReports\DealRecapSummary.rpx"
            frmPreviewReport.Report = oRpt
            ' ShowDialog is modal, so this handler does not return until the preview is closed.
            frmPreviewReport.ShowDialog()

        Catch
            ' Same handling as the save path: the message is shown and the error cleared, with
            ' number and description in the opposite order.
            MessageBox.Show(Err.Number & " " & Err.Description)
            Err.Clear()
        End Try
    End Sub


    ''' <summary>
    ''' Entering this box moves focus straight to txtACVTradeIn1, so users cannot edit it by
    ''' clicking or tabbing; every Enter handler in this region sends focus to that same box.
    ''' </summary>
    Private Sub txtAllowTradeIn1_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtAllowTradeIn1.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtAllowTradeIn2_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtAllowTradeIn2.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtAllowAcces_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtAllowAcces.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtACVAcces_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtACVAcces.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtACVPaidOther_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtACVPaidOther.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtACVFinChrg_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtACVFinChrg.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtACVCreditLife_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtACVCreditLife.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtACVAHDisability_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtACVAHDisability.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtACVVehIns_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtACVVehIns.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtACVSrvContract1_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtACVSrvContract1.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtACVSrvContract2_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtACVSrvContract2.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtACVGapIns_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtACVGapIns.Enter
        txtACVTradeIn1.Select()
    End Sub

    ''' <summary>
    ''' The DealRecap profit boxes are read by SaveDealRecap through their Text, so whatever they
    ''' show is what gets stored, even though focus never stays in them.
    ''' </summary>
    Private Sub txtDealRecapTradeIn1_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapTradeIn1.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapTradeIn2_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapTradeIn2.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapAccess_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapAccess.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapPaidOther_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapPaidOther.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapFinChrg_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapFinChrg.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapCreditLife_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapCreditLife.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapAHDisability_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapAHDisability.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapVehIns_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapVehIns.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapSrvContract1_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapSrvContract1.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapSrvContract2_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapSrvContract2.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapGAPIns_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapGAPIns.Enter
        txtACVTradeIn1.Select()
    End Sub

    ''' <summary>
    ''' RecapDate, APR, AddOn and Status are not read by SaveDealRecap; redirecting focus here only
    ''' keeps them from being typed into.
    ''' </summary>
    Private Sub txtRecapDate_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtRecapDate.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapAPR_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapAPR.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapAddOn_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapAddOn.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapStatus_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapStatus.Enter
        txtACVTradeIn1.Select()
    End Sub

    ''' <summary>
    ''' txtVehProfit is saved with its Text as shown, without the comma and dollar stripping used
    ''' for the other profit boxes.
    ''' </summary>
    Private Sub txtVehProfit_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtVehProfit.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtSalesAmtVehicle_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtSalesAmtVehicle.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtCostRateVehicle_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtCostRateVehicle.Enter
        txtACVTradeIn1.Select()
    End Sub

    ''' <summary>
    ''' The vehicle sale and cost boxes are not read by SaveDealRecap, so values in them are display
    ''' only as far as this file goes.
    ''' </summary>
    Private Sub txtCostRateReconTotal_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtCostRateReconTotal.Enter
        txtACVTradeIn1.Select()
    End Sub

    ''' <summary>
    ''' The gross boxes feed the front-end and back-end gross fields saved above, so their displayed
    ''' text must stay in a form that parses once commas and dollar signs are removed.
    ''' </summary>
    Private Sub txtDealRecapFIGross_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapFIGross.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapSalesGross_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapSalesGross.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapVehGross_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapVehGross.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapCommGross_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapCommGross.Enter
        txtACVTradeIn1.Select()
    End Sub

    ''' <summary>
    ''' DealerFees is not read by SaveDealRecap, unlike the neighbouring reserve and gross boxes.
    ''' </summary>
    Private Sub txtDealRecapDealerFees_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapDealerFees.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapReserve_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapReserve.Enter
        txtACVTradeIn1.Select()
    End Sub

    Private Sub txtDealRecapTotalGross_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapTotalGross.Enter
        txtACVTradeIn1.Select()
    End Sub

    ''' <summary>
    ''' The gross profit box is saved as BackEndGrossProfit after stripping; like the others here,
    ''' it is never a focus stop.
    ''' </summary>
    Private Sub txtDealRecapGrossProfit_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDealRecapGrossProfit.Enter
        txtACVTradeIn1.Select()
    End Sub

#End Region
End Class
