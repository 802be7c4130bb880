Imports System.Data.SqlClient

Partial Public Class frmSystemDefaults
    Inherits System.Windows.Forms.Form


#Region "Local Fields"
    ''' <summary>
    ''' Default Long value 0 until a lender row is picked and parsed.
    ''' </summary>
    Private lLenderID As Long
#End Region


    ''' <summary>
    ''' Settings record shared by the load and save paths. MoveObjectToForm fills it from the
    ''' database, MoveFormToObject writes the controls into it, and cmdSave uses its DataOut to
    ''' choose between insert and update.
    ''' </summary>
    Private cSystem As CalvaLia.csSystemSettings

    ''' <summary>
    ''' The three yes/no dropdowns share this layout: one row selectable, a click on any cell
    ''' selects the whole row, and headers are hidden.
    ''' </summary>
    Private Sub cboCalculateOddDays_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCalculateOddDays.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    ''' <summary>
    ''' This handler uses the same layout as cboCalculateOddDays and cboCrgIntOnPrePaid.
    ''' </summary>
    Private Sub cboAllowPrePaidFinance_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboAllowPrePaidFinance.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    ''' <summary>
    ''' This is the third yes/no dropdown with the shared layout.
    ''' </summary>
    Private Sub cboCrgIntOnPrePaid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCrgIntOnPrePaid.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub frmSystemDefaults_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' If this instance is used again, MoveFormToObject finds cSystem is Nothing and re-reads
        ' the settings before copying the controls into it.
        cSystem = Nothing
    End Sub

    Private Sub cboDefaultLender_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles cboDefaultLender.RowSelected
        Try
            ' The lender number is read from the row's second cell (index 1). If no row is
            ' selected or the text is not a whole number, the exception is caught and lLenderID
            ' keeps its previous value.
            lLenderID = Convert.ToInt64(cboDefaultLender.SelectedRow.Cells(1).Text)
        Catch b As Exception
            Err.Clear()
        End Try
    End Sub



#Region "Load / Save"

    ''' <summary>
    ''' The Yes / No and list choices come from modTools, the lenders from the lender list.
    ''' </summary>
    Public Sub LoadDropsDowns()
        ' LoadDropsDowns must run before MoveObjectToForm, because MoveObjectToForm looks up the
        ' stored lender in cboDefaultLender.Rows. With no rows bound, no lender row gets selected.
        Dim d As New CalvaLia.csDropDowns
        cboTradeTaxable.DataSource = YesNo()
        cboPaidOthersTaxable.DataSource = YesNo()
        cboMiscTaxable.DataSource = YesNo()
        cboWarrantyTaxable.DataSource = YesNo()
        cboAutoStockNumber.DataSource = YesNo()
        cboCrgIntOnPrePaid.DataSource = YesNo()
        cboAllowPrePaidFinance.DataSource = YesNo()
        cboCalculateOddDays.DataSource = YesNo()
        cboNewUsed.DataSource = NewUsed()
        cboInventoryType.DataSource = InventoryTypes()
        cboVehicleType.DataSource = VehicleTypes()
        cboDefaultDealType.DataSource = DealType()
        cboPaymentRoundingType.DataSource = PaymentRounding()
        cboInterestType.DataSource = InterestTypes()
        cboPayPeriod.DataSource = LoadLoanFreq()
        cboDefaultLender.DataSource = d.dtLendersOut
        d = Nothing
    End Sub

    ''' <summary>
    ''' Rates are kept in whole percent, so 7.25 shows as 7.250%.
    ''' </summary>
    Public Sub MoveObjectToForm()
        ' A new csSystemSettings is always created and read from the database here, so any values
        ' held by an earlier cSystem are discarded.
        Dim i As Integer
        cSystem = New CalvaLia.csSystemSettings
        cSystem.SelectSystemSettings()
        With cSystem
            txtLicenseFee.Text = FieldToPercent(.LicenseFeePercent.ToString)
            txtRegFee.Value = .RegistrationFee
            txtWeightFee.Value = .WeightFee
            txtTireWasteFee.Value = .TireWasteFee
            txtSmogExemption.Value = .SmogExemptionFee
            txtDocStampFee.Value = .DocumentStampFee
            txtDocFee.Value = .DocumentFee
            txtDealerSmog.Value = .DealerSmogFee
            txtSmogCert.Value = .SmogCertFee
            txtTitleFee.Value = .VehicleTitleFee
            txtFilingFee.Value = .DocumentFilingFee
            txtDefTaxRate.Text = FieldToPercent(.DefaultTaxRate.ToString)
            txtDefStateTaxRate.Text = FieldToPercent(.DefaultStateTaxRate.ToString)
            txtDefOtherTaxRate.Text = FieldToPercent(.DefaultOtherTaxRate.ToString)
            ' Boolean settings are shown as the text "Yes" or "No". MoveFormToObject turns them
            ' back by comparing exactly with "Yes", so "No", an empty box or any other text saves
            ' as False.
            cboWarrantyTaxable.Text = IIf(.WarrantyTaxable, "Yes", "No")
            cboMiscTaxable.Text = IIf(.MiscellaneousTaxable, "Yes", "No")
            cboPaidOthersTaxable.Text = IIf(.PaidOtherTaxable, "Yes", "No")
            cboTradeTaxable.Text = IIf(.TradeInRebateTaxable, "Yes", "No")
            txtTaxRebateRate.Text = FieldToPercent(.TradeInTaxRebateRate.ToString)
            txtLuxuryTaxRate.Text = FieldToPercent(.LuxuryTaxRate.ToString)
            txtLuxuryTaxFloorAmt.Value = .LuxuryTaxFloorAmt
            txtLocalTaxRate.Text = FieldToPercent(.LocalTaxRate.ToString)
            txtLocalTaxCeilingAmt.Value = .LocalTaxCeilingAmt
            cboVehicleType.Text = .VehicleTypeDefault
            cboInventoryType.Text = .InventoryTypeDefault
            cboNewUsed.Text = .NewUsedDefault
            txtDealerPackAmt.Value = .DealerPackDefault
            cboAutoStockNumber.Text = IIf(.UseAutoStockNumbering, "Yes", "No")
            ' Whole-number settings are shown as plain text. On save they go back through
            ' FieldToDouble and CLng.
            txtStartStockNumber.Text = .StartingStockNumber.ToString
            cboPayPeriod.Text = .PayPeriodDefault
            txtLoanTerm.Text = .LoanTermDefault.ToString
            txtFirstDueIn.Text = .FirstDueInDefault.ToString
            cboDefaultDealType.Text = .DealTypeDefault
            ' lLenderID takes the stored lender directly. Save then keeps that lender even when no
            ' list row matches it, or when no row is selected.
            lLenderID = .LenderDefault
            ' The lender rows are scanned for the first one whose column 1 text equals the stored
            ' ID, and that row is selected. If no row matches, the dropdown is left without a
            ' selection.
            For i = 0 To cboDefaultLender.Rows.Count - 1
                If cboDefaultLender.Rows(i).Cells(1).Text = .LenderDefault.ToString Then
                    cboDefaultLender.SelectedRow = cboDefaultLender.Rows(i)
                    Exit For
                End If
            Next
            cboPaymentRoundingType.Text = .PaymentRoundingDefault
            cboInterestType.Text = .InterestTypeDefault
            txtDefInterestRate.Text = FieldToPercent(.InterestRateDefault.ToString)
            cboCalculateOddDays.Text = IIf(.UseOddDayCalculations, "Yes", "No")
            cboAllowPrePaidFinance.Text = IIf(.AllowPrePaids, "Yes", "No")
            cboCrgIntOnPrePaid.Text = IIf(.ChargeInterestOnPrePaids, "Yes", "No")
        End With
    End Sub

    Private Sub MoveFormToObject()
        ' If Save runs while cSystem is Nothing, the settings are read first. This way DataOut
        ' reflects whether the single settings row exists before the form values overwrite the
        ' fields.
        If cSystem Is Nothing Then
            cSystem = New CalvaLia.csSystemSettings
            cSystem.SelectSystemSettings()
        End If
        With cSystem
            ' Rate boxes hold percent text formatted by FieldToPercent. FieldToDouble reads them
            ' back as the whole-percent number that is stored.
            .LicenseFeePercent = FieldToDouble(txtLicenseFee.Text)
            .RegistrationFee = CDbl(txtRegFee.Value)
            .WeightFee = CDbl(txtWeightFee.Value)
            .TireWasteFee = CDbl(txtTireWasteFee.Value)
            .SmogExemptionFee = CDbl(txtSmogExemption.Value)
            .DocumentStampFee = CDbl(txtDocStampFee.Value)
            .DocumentFee = CDbl(txtDocFee.Value)
            .DealerSmogFee = CDbl(txtDealerSmog.Value)
            .SmogCertFee = CDbl(txtSmogCert.Value)
            .VehicleTitleFee = CDbl(txtTitleFee.Value)
            .DocumentFilingFee = CDbl(txtFilingFee.Value)
            .DefaultTaxRate = FieldToDouble(txtDefTaxRate.Text)
            .DefaultStateTaxRate = FieldToDouble(txtDefStateTaxRate.Text)
            .DefaultOtherTaxRate = FieldToDouble(txtDefOtherTaxRate.Text)
            .WarrantyTaxable = (cboWarrantyTaxable.Text = "Yes")
            .MiscellaneousTaxable = (cboMiscTaxable.Text = "Yes")
            .PaidOtherTaxable = (cboPaidOthersTaxable.Text = "Yes")
            .TradeInRebateTaxable = (cboTradeTaxable.Text = "Yes")
            .TradeInTaxRebateRate = FieldToDouble(txtTaxRebateRate.Text)
            .LuxuryTaxRate = FieldToDouble(txtLuxuryTaxRate.Text)
            .LuxuryTaxFloorAmt = CDbl(txtLuxuryTaxFloorAmt.Value)
            .LocalTaxRate = FieldToDouble(txtLocalTaxRate.Text)
            .LocalTaxCeilingAmt = CDbl(txtLocalTaxCeilingAmt.Value)
            .VehicleTypeDefault = cboVehicleType.Text
            .InventoryTypeDefault = cboInventoryType.Text
            .NewUsedDefault = cboNewUsed.Text
            .DealerPackDefault = CDbl(txtDealerPackAmt.Value)
            .UseAutoStockNumbering = (cboAutoStockNumber.Text = "Yes")
            .StartingStockNumber = CLng(FieldToDouble(txtStartStockNumber.Text))
            .PayPeriodDefault = cboPayPeriod.Text
            ' txtLoanTerm has no key filter, so a decimal can reach CLng, which rounds to the
            ' nearest even whole number on a tie. For example, 36.5 gives 36 and 37.5 gives 38.
            .LoanTermDefault = CLng(FieldToDouble(txtLoanTerm.Text))
            .FirstDueInDefault = CLng(FieldToDouble(txtFirstDueIn.Text))
            .DealTypeDefault = cboDefaultDealType.Text
            ' The lender saved is the last one parsed by cboDefaultLender_RowSelected, or the
            ' stored default set in MoveObjectToForm if no row was picked since.
            .LenderDefault = lLenderID
            .PaymentRoundingDefault = cboPaymentRoundingType.Text
            .InterestTypeDefault = cboInterestType.Text
            .InterestRateDefault = FieldToDouble(txtDefInterestRate.Text)
            .UseOddDayCalculations = (cboCalculateOddDays.Text = "Yes")
            .AllowPrePaids = (cboAllowPrePaidFinance.Text = "Yes")
            .ChargeInterestOnPrePaids = (cboCrgIntOnPrePaid.Text = "Yes")
        End With
    End Sub

    ''' <summary>
    ''' The settings table holds one row: the first save adds it, later saves update it.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            Call MoveFormToObject()
            ' ErrorReturn is cleared before the write, so the check after it reports only this
            ' save's result.
            cSystem.ErrorReturn = ""
            ' DataOut comes from the last SelectSystemSettings call. If it is Nothing or has no
            ' rows, the settings row does not exist yet.
            If cSystem.DataOut Is Nothing OrElse cSystem.DataOut.Rows.Count = 0 Then
                cSystem.InsertSystemSettings()
                ' The row now exists, so the next save on this form updates it.
                cSystem.SelectSystemSettings()
            Else
                cSystem.UpdateSystemSettings()
            End If
            ' The confirmation appears only when the insert or update left ErrorReturn empty.
            ' Otherwise the settings class's own message is shown. Exceptions fall to the Catch,
            ' which appends the form name.
            If cSystem.ErrorReturn = "" Then
                MessageBox.Show("System Defaults have been updated.")
            Else
                MessageBox.Show(cSystem.ErrorReturn)
            End If
        Catch
            MessageBox.Show(Err.Description & " " & Err.Number & " " & Me.Name.ToString)
            Err.Clear()
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

#End Region

#Region "Field Events"

    ''' <summary>
    ''' This is the shared layout for the other twelve dropdowns, with the same four settings as the
    ''' yes/no ones and no hidden column.
    ''' </summary>
    Private Sub cbo_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboAutoStockNumber.InitializeLayout, cboDefaultDealType.InitializeLayout, cboInterestType.InitializeLayout, cboInventoryType.InitializeLayout, cboMiscTaxable.InitializeLayout, cboNewUsed.InitializeLayout, cboPaidOthersTaxable.InitializeLayout, cboPayPeriod.InitializeLayout, cboPaymentRoundingType.InitializeLayout, cboTradeTaxable.InitializeLayout, cboVehicleType.InitializeLayout, cboWarrantyTaxable.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    ''' <summary>
    ''' Column 1 holds the lender ID that cboDefaultLender_RowSelected reads.
    ''' </summary>
    Private Sub cboDefaultLender_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboDefaultLender.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
        ' The lender ID column is hidden, so users see only the lender name, while RowSelected and
        ' MoveObjectToForm still read it.
        e.Layout.Bands(0).Columns(1).Hidden = True
    End Sub

    Private Sub txtCurrency_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDealerPackAmt.Enter, txtDealerSmog.Enter, txtDocFee.Enter, txtDocStampFee.Enter, txtFilingFee.Enter, txtLocalTaxCeilingAmt.Enter, txtLuxuryTaxFloorAmt.Enter, txtRegFee.Enter, txtSmogCert.Enter, txtSmogExemption.Enter, txtTireWasteFee.Enter, txtTitleFee.Enter, txtWeightFee.Enter
        ' Entering any of the money editors selects its whole content, so typing replaces the
        ' amount instead of adding to it.
        CType(sender, Infragistics.Win.UltraWinEditors.UltraCurrencyEditor).SelectAll()
    End Sub

    Private Sub txtText_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDefInterestRate.Enter, txtDefStateTaxRate.Enter, txtDefTaxRate.Enter, txtFirstDueIn.Enter, txtLocalTaxRate.Enter, txtLuxuryTaxRate.Enter, txtStartStockNumber.Enter, txtTaxRebateRate.Enter
        ' The rate, first-due and stock-number boxes also select all on entry.
        CType(sender, TextBox).SelectAll()
    End Sub

    ''' <summary>
    ''' Digits, control keys and '.' pass; the day and stock number boxes take digits only.
    ''' </summary>
    Private Sub txtNumber_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDefInterestRate.KeyPress, txtDefStateTaxRate.KeyPress, txtDefTaxRate.KeyPress, txtFirstDueIn.KeyPress, txtLocalTaxRate.KeyPress, txtLuxuryTaxRate.KeyPress, txtStartStockNumber.KeyPress, txtTaxRebateRate.KeyPress
        ' A key is rejected only when it is not a digit, not a control key and not an allowed '.'.
        ' The '.' is allowed in every listed box except txtFirstDueIn and txtStartStockNumber. For
        ' example, '.' passes in txtDefTaxRate, is dropped in txtFirstDueIn, and 'a' is dropped
        ' everywhere. Backspace passes as a control key.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And Not (e.KeyChar = "." And sender IsNot txtFirstDueIn And sender IsNot txtStartStockNumber) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtPercent_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDefInterestRate.LostFocus, txtDefStateTaxRate.LostFocus, txtDefTaxRate.LostFocus, txtLocalTaxRate.LostFocus, txtLuxuryTaxRate.LostFocus, txtTaxRebateRate.LostFocus
        ' Leaving a rate box reformats its text with FieldToPercent, the same format
        ' MoveObjectToForm uses. The box therefore always holds text that FieldToDouble reads back
        ' on save.
        CType(sender, TextBox).Text = FieldToPercent(CType(sender, TextBox).Text)
    End Sub

#End Region

End Class
