' Event handlers and helpers for the deal-entry form. They cover the co-buyer panel, the credit,
' recap, summary, purchase-order and roll-back dialogs, the price and rate fields that recalculate
' the deal, and the lender, source, term and frequency drop-down grids. They share the form's
' state fields: lDealID gates every dialog that needs a stored deal, lCustomerID and lCoCustomerID
' feed the credit report, and lLenderID and lSourceID are taken from the selected grid row. Money
' fields run tax first and then DealDetails, so the totals are recomputed from the updated tax.
Imports CalvaLia

Partial Public Class frmDeals
    Inherits System.Windows.Forms.Form

#Region "Form Variables"

    ''' <summary>
    ''' Copies the co-buyer's current address into the previous-address fields; the dates lived at
    ''' each address are left as they are.
    ''' </summary>
    Private Sub cmdCopyCurAddressCoBuyer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopyCurAddressCoBuyer.Click
        txtCoBuyPrevAddr1.Text = txtCoBuyCurAddr1.Text
        txtCoBuyPrevAddr2.Text = txtCoBuyCurAddr2.Text
        txtCoBuyPrevCity.Text = txtCoBuyCurCity.Text
        txtCoBuyPrevState.Text = txtCoBuyCurState.Text
        txtCoBuyPrevPostal.Text = txtCoBuyCurPostal.Text
    End Sub

    ''' <summary>
    ''' Each party is saved only when both first and last name are filled. The dialog then gets this
    ''' form plus whatever lCustomerID and lCoCustomerID hold after those saves.
    ''' </summary>
    Private Sub cmdCreditAppBuyer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreditAppBuyer.Click
        Dim frmCreditReport As New frmCustomerCreditReport

        'BUYER
        If tblBuyConFirst.Text <> "" And tblBuyConLast.Text <> "" Then
            Call SaveCustomer()
        End If
        'FINANCER
        If txtCoBuyFirst.Text <> "" And txtCoBuyLast.Text <> "" Then
            Call SaveCoCustomer()
        End If
        frmCreditReport.Deal = Me
        frmCreditReport.BuyerID = lCustomerID
        frmCreditReport.CoBuyerID = lCoCustomerID
        frmCreditReport.ShowDialog()
        frmCreditReport = Nothing
    End Sub

    Private Sub cmdDealRecap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDealRecap.Click
        ' The recap needs a stored deal, so it is refused while lDealID is still 0.
        If lDealID <> 0 Then
            Dim frmRecap As New frmDealRecap
            ' MoveDealToObject copies the form into the deal object and DealDetails recalculates
            ' before the recap opens, so the recap reflects the current screen.
            Call MoveDealToObject()
            Call DealDetails()
            frmRecap.ShowDialog()
            frmRecap = Nothing
        Else
            MessageBox.Show("You must first save this deal before continuing.")
        End If
    End Sub

    Private Sub cmdPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPayment.Click
        Call DealDetails()
    End Sub

    Private Sub cmdPrintSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintSummary.Click
        If lDealID <> 0 Then
            Try
                ' CreateDealXML is called with the ID held by GlobalForm before the layout loads.
                ' The report then reads DealData.xml from the DDReports folder under the
                ' application path.
                Call CreateDealXML(GlobalForm.DealID)

                Dim oReport As New DataDynamics.ActiveReports.ActiveReport
                Dim xmlDS As DataDynamics.ActiveReports.DataSources.XMLDataSource

                oReport.LoadLayout(AppPath() & "\DDReports\DealRecapSummary.rpx")

                ' The layout file must define an XML data source. RecordsetPattern "//Results"
                ' makes every Results element anywhere in the file one report record.
                xmlDS = oReport.DataSource
                xmlDS.FileURL = AppPath() & "\DDReports\DealData.xml"
                xmlDS.RecordsetPattern = "//Results"

                frmPreviewReport.txtFileLocation.Text = AppPath() & "\DDReports\DealRecapSummary.rpx"
                frmPreviewReport.Report = oReport
                frmPreviewReport.ShowDialog()
            Catch excep As Exception
                MessageBox.Show(Err.Number & " " & Err.Description)
                Err.Clear()
            End Try
        Else
            MessageBox.Show("You must first save this deal before continuing.")
        End If
    End Sub

    Private Sub cmdRemoveCoBuyer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveCoBuyer.Click
        ' Setting lCoCustomerID to 0 separates the co-buyer from this deal in form state. The
        ' other fields are emptied, and date pickers are set to today instead of left blank.
        lCoCustomerID = 0
        txtCoBuyFirst.Text = ""
        txtCoBuyMI.Text = ""
        txtCoBuyLast.Text = ""
        txtCoBuyJrSr.Text = ""
        txtCoBuySSN.Text = ""
        ' Setting the birth date raises txtCoBuyBDay_ValueChanged, which runs CalcAges. With a
        ' birth date of today that gives age 0, which the next line also sets.
        txtCoBuyBDay.Value = Date.Today
        txtCoBuyAge.Value = 0
        txtCoBuyCurAddr1.Text = ""
        txtCoBuyCurAddr2.Text = ""
        txtCoBuyCurCity.Text = ""
        txtCoBuyCurState.Text = ""
        txtCoBuyCurPostal.Text = ""
        txtCoBuyCurSince.Value = Date.Today
        txtCoBuyPrevAddr1.Text = ""
        txtCoBuyPrevAddr2.Text = ""
        txtCoBuyPrevCity.Text = ""
        txtCoBuyPrevState.Text = ""
        txtCoBuyPrevPostal.Text = ""
        txtCoBuyPrevSince.Value = Date.Today
        txtCoBuyDLNo.Text = ""
        txtCoBuyDLState.Text = ""
        txtCoBuyDLExp.Value = Date.Today
        txtCoBuyPhone.Text = ""
        txtCoBuyOffice.Text = ""
        txtCoBuyEmail.Text = ""
    End Sub

    Private Sub txtAskingPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAskingPrice.LostFocus
        Dim sSysSettings As New csSystemSettings
        Dim value As Double = 0.0

        ' A Value whose text is "0D" is stored back as plain 0 before it is shown and used in the
        ' fee calculation.
        If txtAskingPrice.Value.ToString = "0D" Then
            txtAskingPrice.Value = 0
        End If
        lblVehiclePrice.Text = FieldToCurrency(txtAskingPrice.Value)
        value = txtAskingPrice.Value
        sSysSettings.SelectSystemSettings()
        ' The license fee is a percentage of the asking price, read from system settings on each
        ' exit from the field. For example, 1.5 percent of 20000 gives 300.
        cOffialFees.LicenseFee = sSysSettings.LicenseFeePercent / 100 * value
        sSysSettings = Nothing
        ' The license fee is set before CalcOffialFees runs, so the official fees include it, and
        ' DealDetails then uses those fees.
        Call CalcOffialFees()
        Call DealDetails()
    End Sub

    Private Sub txtCashDown_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCashDown.LostFocus
        If txtCashDown.Value.ToString = "0D" Then
            txtCashDown.Value = 0
        End If
        ' Tax is written to txtSalesTaxAmt before DealDetails, so the deal totals use the new tax.
        ' The cash down, rebate, misc and paid-other handlers follow the same order.
        txtSalesTaxAmt.Text = CalcTax()
        DealDetails()
    End Sub

    Private Sub txtMFRRebate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMFRRebate.LostFocus
        If txtMFRRebate.Value.ToString = "0D" Then
            txtMFRRebate.Value = 0
        End If
        txtSalesTaxAmt.Text = CalcTax()
        DealDetails()
    End Sub

    Private Sub txtMisc_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMisc.LostFocus
        If txtMisc.Value.ToString = "0D" Then
            txtMisc.Value = 0
        End If
        txtSalesTaxAmt.Text = CalcTax()
        DealDetails()
    End Sub

    Private Sub txtPaidOther_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPaidOther.LostFocus
        If txtPaidOther.Value.ToString = "0D" Then
            txtPaidOther.Value = 0
        End If
        txtSalesTaxAmt.Text = CalcTax()
        DealDetails()
    End Sub

    Private Sub txtDealAPR_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDealAPR.LostFocus

        ' The rate text is reformatted through FieldToPercent before tax and the deal details are
        ' recalculated. The add-on rate handler does the same.
        txtDealAPR.Text = FieldToPercent(txtDealAPR.Text)
        txtSalesTaxAmt.Text = CalcTax()
        DealDetails()

    End Sub

    Private Sub txtDealAddOn_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDealAddOn.LostFocus

        txtDealAddOn.Text = FieldToPercent(txtDealAddOn.Text)
        txtSalesTaxAmt.Text = CalcTax()
        DealDetails()

    End Sub

    Private Sub txtDealAPR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDealAPR.KeyPress

        ' Only digits, control keys such as backspace, and the period reach the rate box; marking
        ' any other key Handled discards it.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And Not e.KeyChar = "." Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Both the lender and customer-source drop-downs select a single whole row, size columns to
    ''' fit and show no headers. Column 1 is hidden but still read as the record ID when a row is
    ''' selected.
    ''' </summary>
    Private Sub cboLender_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboLender.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False

    End Sub

    Private Sub cboCustomerSource_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCustomerSource.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    ''' <summary>
    ''' The term and frequency grids use the same single-row layout but hide no column.
    ''' </summary>
    Private Sub ucLoanTerm_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ucLoanTerm.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False

    End Sub

    Private Sub ucLoanFrequincy_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ucLoanFrequincy.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False

    End Sub

    Private Sub frmDeals_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' GlobalForm is set before anything else loads, because other code reaches this form
            ' through it, for example the summary report's DealID.
            GlobalForm = CType(Me, frmDeals)
            Call LoadLenders()

            Call LoadCustSources()

            ' Lenders and sources are loaded first, then a new empty deal is started, and last the
            ' frequency and term lists are bound.
            Call NewDeal(True)
            ucLoanFrequincy.DataSource = modTools.LoadLoanFreq()
            ucLoanTerm.DataSource = modTools.NoOfPayments()
        Catch ex As Exception
            MessageBox.Show(Err.Number & " " & Err.Description)
            Err.Clear()
        End Try

    End Sub

    Private Sub cboLender_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles cboLender.RowSelected
        Try
            ' Reads the ID from the hidden column 1. If there is no selected row or the text is
            ' not a number, the exception is swallowed and lLenderID keeps its earlier value.
            lLenderID = Convert.ToInt64(cboLender.SelectedRow.Cells(1).Text)
        Catch
            Err.Clear()
        End Try
    End Sub

    Private Sub cboCustomerSource_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles cboCustomerSource.RowSelected
        Try
            ' Same rule as the lender grid: a missing row or non-numeric ID leaves lSourceID
            ' unchanged.
            lSourceID = Convert.ToInt64(cboCustomerSource.SelectedRow.Cells(1).Text)
        Catch
            Err.Clear()
        End Try
    End Sub

    Private Sub ucLoanTerm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ucLoanTerm.KeyPress

        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And Not e.KeyChar = "." Then
            e.Handled = True
        End If

    End Sub


#End Region

#Region "Form Procedures"

    ''' <summary>
    ''' Each service contract loads its stored warranty using the ID held in the matching form
    ''' field.
    ''' </summary>
    Public Sub LoadServiceContact1()
        cServiceContract1.WarrantyID = lServiceCon1ID
        cServiceContract1.SelectDealWarranty()
    End Sub
    Public Sub LoadServiceContact2()
        cServiceContract2.WarrantyID = lServiceCon2ID
        cServiceContract2.SelectDealWarranty()
    End Sub

    ''' <summary>
    ''' Loads the deal's trade-ins by lTradeInID and keeps both traded vehicles' stock IDs for later
    ''' use on the form.
    ''' </summary>
    Private Sub LoadDealTradeIns()
        cDealTrades.TradeInID = lTradeInID
        cDealTrades.SelectDealTradeIns()
        lTrade1VehID = cDealTrades.TrdStock1
        lTrade2VehID = cDealTrades.TrdStock2
    End Sub

    ''' <summary>
    ''' A change to any of the three birth dates recomputes all three ages.
    ''' </summary>
    Private Sub tblBuySpouseBDay_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tblBuySpouseBDay.ValueChanged
        Call CalcAges()
    End Sub

    Private Sub tblBuyConBDay_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tblBuyConBDay.ValueChanged
        Call CalcAges()
    End Sub

    Private Sub txtCoBuyBDay_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCoBuyBDay.ValueChanged
        Call CalcAges()
    End Sub

    Private Sub CalcAges()
        ' DateDiff by year counts calendar-year boundaries, not full years. The checks below
        ' subtract 1 when this year's birthday has not come yet.
        tblBuyConAge.Value = CStr(DateDiff(DateInterval.Year, tblBuyConBDay.Value, Date.Today))
        tblBuySpouseAge.Value = CStr(DateDiff(DateInterval.Year, tblBuySpouseBDay.Value, Date.Today))
        txtCoBuyAge.Value = CStr(DateDiff(DateInterval.Year, txtCoBuyBDay.Value, Date.Today))

        ' Example: birth month 8, day 15, and today month 3, day 10, with years 34 apart. DateDiff
        ' gives 34; month 8 is after month 3, so the age becomes 33.
        If tblBuyConBDay.Value.Month > Today.Month Or (tblBuyConBDay.Value.Month = Today.Month And tblBuyConBDay.Value.Day > Today.Day) Then
            tblBuyConAge.Value = CDbl(tblBuyConAge.Value) - 1
        End If
        If tblBuySpouseBDay.Value.Month > Today.Month Or (tblBuySpouseBDay.Value.Month = Today.Month And tblBuySpouseBDay.Value.Day > Today.Day) Then
            tblBuySpouseAge.Value = CDbl(tblBuySpouseAge.Value) - 1
        End If
        If txtCoBuyBDay.Value.Month > Today.Month Or (txtCoBuyBDay.Value.Month = Today.Month And txtCoBuyBDay.Value.Day > Today.Day) Then
            txtCoBuyAge.Value = CDbl(txtCoBuyAge.Value) - 1
        End If
    End Sub

    Private Sub cmdRollBackPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRollBackPayment.Click
        Dim frmReset As New frmDealRollBack
        ' The roll-back pushes cDeal back to this form, so it must hold what the form shows.
        Call MoveDealToObject()
        ' The dialog gets numbers read back from the form's text through FieldToDouble and
        ' FixNullInt, not from the deal object.
        frmReset.dAmtFinanced = FieldToDouble(txtFinanceAmt.Text)
        frmReset.dLoanAsking = FieldToDouble(txtAskingPrice.Value)
        frmReset.dLoanOther = CDbl(String.Format(lblTotalCost.Text, "C"))
        frmReset.iTerm = FixNullInt(ucLoanTerm.Text)
        ' The down payment passed is cash plus deferred down; for example, 1000 and 500 give 1500.
        frmReset.dDown = FieldToDouble(txtCashDown.Text) + FieldToDouble(txtDeferredDown.Text)
        frmReset.dIntRate = FieldToDouble(txtDealAPR.Text)
        frmReset.dPayment = FieldToDouble(txtPaymentAmt.Text)
        frmReset.dNetTrade = FieldToDouble(txtNetTrade.Text)
        frmReset.dDocFees = FieldToDouble(lblDocFees.Text)
        frmReset.dSmogAmt = FieldToDouble(lblDealerSmog.Text)
        frmReset.dTaxRate = FieldToDouble(txtTaxPercent.Text)
        frmReset.dMFR = FieldToDouble(lblMFRRebates.Text)
        frmReset.ShowDialog()
        frmReset = Nothing
    End Sub

    Private Sub cmdScanLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdScanBuyerLicense.Click
        Dim frmScan As New frmScanLicense
        ' sForm and sType tell the scan dialog which form and which party the scanned license is
        ' for.
        frmScan.sForm = "Deals"
        frmScan.sType = "Buyer"
        frmScan.ShowDialog()
        frmScan = Nothing
    End Sub

    ''' <summary>
    ''' Decodes the raw scanned license text and fills the buyer's name, current address and license
    ''' fields. The birth date is not set here, and the age is reset to 0.
    ''' </summary>
    Public Sub ScanBuyerLicense(ByVal sLicInfo As String)
        Dim cScan As New csBuyerDecodeLicense
        cScan.DataIn = sLicInfo
        cScan.DecodeLicense()

        tblBuyConFirst.Text = cScan.ContactFirstName
        tblBuyConMI.Text = cScan.CustomerMI
        tblBuyConLast.Text = cScan.ContactLastName
        tblBuyConJrSr.Text = cScan.ContactJrSr
        tblBuyConAge.Value = 0
        tblBuyCurAddr1.Text = cScan.Address1
        tblBuyCurAddr2.Text = cScan.Address2
        tblBuyCurCity.Text = cScan.City
        tblBuyCurState.Text = cScan.State
        tblBuyCurPostal.Text = cScan.PostalCode
        tblBuyConDLNo.Text = cScan.ContactDLNo
        tblBuyConDLState.Text = cScan.ContactDLNoSt
        cScan = Nothing

    End Sub

    Public Sub ScanCoBuyerLicense(ByVal sLicInfo As String)
    End Sub

    Private Sub cmdVehRecon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVehRecon.Click
        Dim frmCost As frmDealRecon

        ' Recons and costs need a vehicle, so the dialog opens only after lVehID is set.
        If lVehID <> 0 Then
            frmCost = New frmDealRecon
            frmCost.ShowDialog()
            frmCost = Nothing
        Else
            MessageBox.Show("You must first select a vehicle before viewing Recons and Costs.")
        End If

    End Sub

    Private Sub cmdPrintPurchaseOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintPurchaseOrder.Click
        Dim cRptData As csDealReportsData
        Dim strFile As String = "DealPurchaseOrder.rpx"

        ' Like the recap and summary, the purchase order needs a stored deal ID.
        If lDealID <> 0 Then
            cRptData = New csDealReportsData
            Try
                cRptData.DealID = lDealID
                cRptData.GetReportData()

                ' An empty ErrorReturn means the data was fetched. Unlike the summary, which reads
                ' an XML file, this report is bound directly to the DataOut object.
                If cRptData.ErrorReturn = "" Then
                    Dim oReport As New DataDynamics.ActiveReports.ActiveReport

                    'This is where you would set the data source for the report
                    oReport.LoadLayout(AppPath() & "\DDReports\" & strFile)
                    oReport.DataSource = cRptData.DataOut
                    frmPreviewReport.txtFileLocation.Text = AppPath() & "\DDReports\" & strFile
                    frmPreviewReport.Report = oReport
                    frmPreviewReport.ShowDialog()
                Else
                    MessageBox.Show(cRptData.ErrorReturn)
                End If
            Catch excep As Exception
                MessageBox.Show(Err.Number & " " & Err.Description)
                Err.Clear()
            Finally
                ' The report-data object is released on every path, including after an error.
                cRptData = Nothing
            End Try
        Else
            MessageBox.Show("You must first save this deal before continuing.")
        End If

    End Sub

    Private Sub cmdScanCoBuyerLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdScanCoBuyerLicense.Click
        Dim frmScan As New frmScanLicense
        frmScan.sForm = "Deals"
        frmScan.sType = "CoBuyer"
        frmScan.ShowDialog()
        frmScan = Nothing
    End Sub

    Private Sub txtDealAPR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDealAPR.TextChanged

    End Sub

    Private Sub txtAskingPrice_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAskingPrice.ValueChanged

    End Sub

    Private Sub ucLoanTerm_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ucLoanTerm.LostFocus
        ' The number of payments label copies the term text exactly as typed or selected, without
        ' recalculating anything.
        lblPaymentsOf.Text = ucLoanTerm.Text
    End Sub

    Private Sub txtCashDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCashDown.ValueChanged

    End Sub

#End Region
End Class
