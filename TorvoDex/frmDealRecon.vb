' Lets the user list, add, edit and delete reconditioning cost rows for the vehicle whose VehID is
' held by frmDeals.GlobalForm, with csVehRecon doing all data access. On load it fills three
' dropdowns from csDropDowns, then LoadRecon binds the grid and TotalCost recomputes the vehicle's
' total cost and pushes it back into the deal form. Double-clicking a row or pressing Edit copies
' its cells into the entry controls and records its ID in lReconID, so the next Add updates that
' row instead of inserting. After a save or delete the inputs are cleared, lReconID returns to
' zero and the grid is reloaded.
Imports CalvaLia
Public Class frmDealRecon

#Region "Variables..."
    ''' <summary>
    ''' Zero means the entry controls hold a new row, so Add inserts; any other value is the ID of
    ''' the row loaded for editing, so Add updates it.
    ''' </summary>
    Dim lReconID As Long = 0

#End Region

#Region "Buttons..."
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
#End Region

#Region "Load..."
    Private Sub LoadRecon()
        Try
            Dim cData As New csVehRecon
            ' VehID is read from the shared deals form instance, so this form depends on that form
            ' having a current vehicle.
            cData.VehID = frmDeals.GlobalForm.VehID
            cData.SelectAllVehRecon()
            lvRecon.DataSource = cData.DataOut
            cData = Nothing
            ' Running TotalCost after every reload keeps the deal form's totals in step with each
            ' add, edit or delete.
            Call TotalCost()
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    Private Sub lvRecon_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles lvRecon.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        ' Columns are addressed by position, so these indexes must match the column order returned
        ' by SelectAllVehRecon and the cell indexes read in the double-click and Edit handlers.
        ' Hidden columns 0 and 5 to 7 are still read when a row is loaded for editing.
        e.Layout.Bands(0).Columns(3).Format = "$#,##0.00"
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(5).Hidden = True
        e.Layout.Bands(0).Columns(6).Hidden = True
        e.Layout.Bands(0).Columns(7).Hidden = True
    End Sub
    Private Sub lvRecon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvRecon.DoubleClick
        Try
            ' Only the first selected row is used; the single-row selection set in
            ' InitializeLayout allows at most one.
            If lvRecon.Selected.Rows.Count <> 0 Then
                ' The cell text is converted implicitly to Long; a non-numeric value throws and
                ' ends in the Catch, which shows the select-a-row message.
                lReconID = lvRecon.Selected.Rows(0).Cells(0).Text
                cbovdReconDesc.Text = lvRecon.Selected.Rows(0).Cells(1).Text
                cbovdReconSupplier.Text = lvRecon.Selected.Rows(0).Cells(2).Text
                ' The cost cell carries the currency format set in InitializeLayout, so the dollar
                ' sign is stripped first; separators stay, e.g. "$1,250.00" becomes "1,250.00"
                ' before it reaches the cost control.
                txtvdReconCost.Value = Replace(lvRecon.Selected.Rows(0).Cells(3).Text, "$", "")
                dtvdReconDatePaid.Value = lvRecon.Selected.Rows(0).Cells(4).Text
                txtvdReconInvNumber.Text = lvRecon.Selected.Rows(0).Cells(5).Text
                cbovdReconPayMethod.Text = lvRecon.Selected.Rows(0).Cells(6).Text
                txtvdReconCheckNumber.Text = lvRecon.Selected.Rows(0).Cells(7).Text
            End If
        Catch
            MessageBox.Show("You must first select a Recon item in the list before editing it.")
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Does the same copy as lvRecon_DoubleClick; a change to the column mapping has to be made in
    ''' both handlers.
    ''' </summary>
    Private Sub cmdReconEdit_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReconEdit.Click
        Try
            If lvRecon.Selected.Rows.Count <> 0 Then
                lReconID = lvRecon.Selected.Rows(0).Cells(0).Text
                cbovdReconDesc.Text = lvRecon.Selected.Rows(0).Cells(1).Text
                cbovdReconSupplier.Text = lvRecon.Selected.Rows(0).Cells(2).Text
                txtvdReconCost.Value = Replace(lvRecon.Selected.Rows(0).Cells(3).Text, "$", "")
                dtvdReconDatePaid.Value = lvRecon.Selected.Rows(0).Cells(4).Text
                txtvdReconInvNumber.Text = lvRecon.Selected.Rows(0).Cells(5).Text
                cbovdReconPayMethod.Text = lvRecon.Selected.Rows(0).Cells(6).Text
                txtvdReconCheckNumber.Text = lvRecon.Selected.Rows(0).Cells(7).Text
            End If
        Catch
            MessageBox.Show("You must first select a Recon item in the list before editing it.")
            Err.Clear()
        End Try
    End Sub
    Private Sub cmdReconDelete_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReconDelete.Click
        Dim cData As New csVehRecon
        Try
            ' With no row selected, Rows(0) throws and the Catch shows the exception message, so
            ' nothing is deleted and the inputs are kept.
            cData.ReconID = lvRecon.Selected.Rows(0).Cells(0).Text
            cData.DeleteVehRecon()
            ' An ErrorReturn message is shown, but the grid is still reloaded and the inputs
            ' cleared afterwards.
            If cData.ErrorReturn <> "" Then
                MessageBox.Show(cData.ErrorReturn)
            End If
            Call LoadRecon()
            lReconID = 0
            cbovdReconDesc.Text = ""
            txtvdReconCost.Value = 0.0
            cbovdReconSupplier.Text = ""
            dtvdReconDatePaid.Text = ""
            txtvdReconInvNumber.Text = ""
            cbovdReconPayMethod.Text = ""
            txtvdReconCheckNumber.Text = ""
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        Finally
            cData = Nothing
        End Try
    End Sub
    Private Sub cmdReconAdd_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReconAdd.Click
        Dim cData As New csVehRecon
        cData.VehID = frmDeals.GlobalForm.VehID
        cData.ReconDesc = cbovdReconDesc.Text
        cData.ReconSup = cbovdReconSupplier.Text
        cData.ReconCost = txtvdReconCost.Value
        cData.ReconDate = dtvdReconDatePaid.Value
        cData.ReconInvNum = txtvdReconInvNumber.Text
        cData.ReconHowPaid = cbovdReconPayMethod.Text
        cData.ReconPayCheck = txtvdReconCheckNumber.Text
        ' lReconID decides between insert and update; it is only nonzero after a row was loaded by
        ' double-click or Edit.
        If lReconID = 0 Then
            cData.InsertVehRecon()
        Else
            cData.ReconID = lReconID
            cData.UpdateVehRecon()
        End If
        ' On a reported error the method leaves early, keeping the inputs and lReconID so the user
        ' can correct and retry; the grid is not reloaded.
        If cData.ErrorReturn <> "" Then
            MessageBox.Show(cData.ErrorReturn)
            Exit Sub
        End If
        cData = Nothing
        lReconID = 0
        cbovdReconDesc.Text = ""
        cbovdReconSupplier.Text = ""
        txtvdReconCost.Value = 0.0
        dtvdReconDatePaid.Value = Today()
        txtvdReconInvNumber.Text = ""
        cbovdReconPayMethod.Text = ""
        txtvdReconCheckNumber.Text = ""
        Call LoadRecon()
    End Sub
    ''' <summary>
    ''' Fetches the recon sum for the vehicle, stores it in ROTotals and sets TotalCost to purchase
    ''' amount plus that sum, e.g. purchase 8,000 and recon 1,250 give 9,250; MoveVehicleToForm then
    ''' refreshes the deal form's controls from cVeh.
    ''' </summary>
    Private Sub TotalCost()
        Try
            Dim cData As New csVehRecon
            cData.VehID = frmDeals.GlobalForm.VehID
            cData.SelectVehReconTotal()
            With frmDeals.GlobalForm.cVeh
                .ROTotals = cData.ReconTotal
                Dim PurAmount As Double = .PurchaseAmount
                Dim ReconAmount As Double = CDec(cData.ReconTotal)
                .TotalCost = CDec(PurAmount + ReconAmount)
            End With
            frmDeals.GlobalForm.MoveVehicleToForm()
            cData = Nothing
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
            ' Exiting here skips MoveVehicleToForm, so the deal form keeps its previous totals
            ' when the lookup fails.
            Exit Sub
        End Try
    End Sub
    Private Sub frmDealRecon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The three dropdown tables are read straight after construction and bound before
            ' LoadRecon fills the grid.
            Dim objDropDown As New csDropDowns
            cbovdReconDesc.DataSource = objDropDown.dtReconDescOut
            cbovdReconSupplier.DataSource = objDropDown.dtReconSuppliersOut
            cbovdReconPayMethod.DataSource = objDropDown.dtPaymentTypesOut
            objDropDown = Nothing
            Call LoadRecon()
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

#End Region

#Region "Dropdown Initialize Layout..."

    ''' <summary>
    ''' The three dropdowns share this setup: headers off and the second column hidden, while the
    ''' first column stays visible for choosing a value.
    ''' </summary>
    Private Sub cbovdReconDesc_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cbovdReconDesc.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.Bands(0).ColHeadersVisible = False
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.AutoFitColumns = True
    End Sub
    Private Sub cbovdReconPayMethod_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cbovdReconPayMethod.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.Bands(0).ColHeadersVisible = False
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.AutoFitColumns = True
    End Sub
    Private Sub cbovdReconSupplier_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cbovdReconSupplier.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.Bands(0).ColHeadersVisible = False
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.AutoFitColumns = True
    End Sub
#End Region

End Class
