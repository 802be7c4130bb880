' Handles the commission part of the deal recap form. It keeps focus out of a set of amount and
' total boxes, and it configures and reads five employee drop-down grids. It also looks up
' commission rates and opens the sold and recon dialogs. Picking a row in a drop-down copies that
' row's column 1 text into a textbox. The matching Calc button passes that text to csEmployees as
' an employee id, writes the returned rate into a commission box and calls CalcAllFields. Edits to
' the bank discount, the first trade-in ACV or the flat-reserve checkbox also call CalcAllFields.
Imports CalvaLia

Partial Public Class frmDealRecap
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The back-end boxes, the amount boxes and the commission amount boxes in the following
    ''' handlers all behave this way. Entering any of them by Tab or by click moves focus straight
    ''' to txtCommFinChrg, so the user cannot type into them and they act as display-only fields.
    ''' txtCommFinChrg has no such handler, so the redirect stops there and does not loop.
    ''' </summary>
    Private Sub txtBackEndAHDisability_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBackEndAHDisability.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtBackEndCreditLife_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBackEndCreditLife.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtBackEndFinChrg_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBackEndFinChrg.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtBackEndGapInsurance_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBackEndGapInsurance.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtBackEndPaidOther_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBackEndPaidOther.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtBackEndServiceContract1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBackEndServiceContract1.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtBackEndServiceContract2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBackEndServiceContract2.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtBackEndVehIns_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBackEndVehIns.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtAmountAHDisability_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountAHDisability.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtAmountCreditLife_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountCreditLife.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtAmountFinChrg_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountFinChrg.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtAmountGAPIns_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountGAPIns.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtAmountPaidOther_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountPaidOther.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtAmountServiceContract1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountServiceContract1.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtAmountServiceContract2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountServiceContract2.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtAmountVehIns_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountVehIns.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtCommTotalFIComm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommTotalFIComm.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtCommAmtCloser1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommAmtCloser1.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtCommAmtCloser2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommAmtCloser2.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtCommAmtSalesRep1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommAmtSalesRep1.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtCommAmtSalesRep2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommAmtSalesRep2.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    Private Sub txtCommAmtTotal_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommAmtTotal.Enter
        Me.txtCommFinChrg.Select()
    End Sub
    ''' <summary>
    ''' Sets up the sales rep 1 drop-down. Only one row can be selected at a time, and a click on
    ''' any cell selects the whole row. Columns 1 to 3 of band 0 are hidden and headers are turned
    ''' off, so the list shows column 0 and any columns past 3, auto-fitted to the width. Column 1
    ''' is hidden but stays in the data, because cboSalesRep1_RowSelected reads it.
    ''' </summary>
    Private Sub cboSalesRep1_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboSalesRep1.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub
    ''' <summary>
    ''' Uses the same layout as cboSalesRep1. All five layouts and their RowSelected handlers depend
    ''' on column 1 holding the value to copy, so a change in column order would put the wrong text
    ''' into the target box.
    ''' </summary>
    Private Sub cboSalesRep2_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboSalesRep2.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub
    Private Sub cboCloser1_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCloser1.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub
    Private Sub cboCloser2_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCloser2.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub
    Private Sub cboFIManager_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboFIManager.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    ''' <summary>
    ''' Copies the text of column 1 in the selected row into txtSalesMan1, which cmdCalcSales1_Click
    ''' later uses as the employee id. Any exception raised while reading the row or cell is cleared
    ''' and ignored, and txtSalesMan1 keeps its previous text.
    ''' </summary>
    Private Sub cboSalesRep1_RowSelected(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles cboSalesRep1.RowSelected
        Try
            txtSalesMan1.Text = cboSalesRep1.SelectedRow.Cells(1).Text
        Catch
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Works the same as cboSalesRep1_RowSelected, but fills txtSalesMan2, which
    ''' cmdCalcSales2_Click reads.
    ''' </summary>
    Private Sub cboSalesRep2_RowSelected(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles cboSalesRep2.RowSelected
        Try
            txtSalesMan2.Text = cboSalesRep2.SelectedRow.Cells(1).Text
        Catch
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Works the same as cboSalesRep1_RowSelected, but fills txtCloser1, which cmdCalcCloser1_Click
    ''' reads.
    ''' </summary>
    Private Sub cboCloser1_RowSelected(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles cboCloser1.RowSelected
        Try
            txtCloser1.Text = cboCloser1.SelectedRow.Cells(1).Text
        Catch
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Works the same as cboSalesRep1_RowSelected, but fills txtCloser2, which cmdCalcCloser2_Click
    ''' reads.
    ''' </summary>
    Private Sub cboCloser2_RowSelected(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles cboCloser2.RowSelected
        Try
            txtCloser2.Text = cboCloser2.SelectedRow.Cells(1).Text
        Catch
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Works the same as cboSalesRep1_RowSelected, but fills txtFIManager.
    ''' </summary>
    Private Sub cboFIManager_RowSelected(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles cboFIManager.RowSelected
        Try
            txtFIManager.Text = cboFIManager.SelectedRow.Cells(1).Text
        Catch
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Opens frmDealSold modally. ShowDialog blocks until that form closes, and then the form is
    ''' disposed explicitly, since a form shown with ShowDialog is not disposed when it closes. Any
    ''' error is shown as its description and number, then cleared.
    ''' </summary>
    Private Sub cmdSaveSold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveSold.Click
        Try
            Dim frmDealSold As New frmDealSold
            frmDealSold.ShowDialog()
            frmDealSold.Dispose()
            frmDealSold = Nothing
        Catch
            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Each change to the bank discount reruns CalcAllFields. The trade-in ACV and flat reserve
    ''' handlers below do the same for their inputs.
    ''' </summary>
    Private Sub txtDealRecapBankDisc_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDealRecapBankDisc.ValueChanged
        CalcAllFields()
    End Sub
    Private Sub txtACVTradeIn1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtACVTradeIn1.ValueChanged
        CalcAllFields()
    End Sub
    Private Sub chkFlatReserve_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFlatReserve.CheckedChanged
        CalcAllFields()
    End Sub


    Private Sub cmdAccessories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccessories.Click
        ' Recons and costs need a vehicle, so the dialog opens only when the shared
        ' frmDeals.GlobalForm holds a nonzero VehID. When VehID is zero, the user sees a message
        ' instead.
        If frmDeals.GlobalForm.VehID <> 0 Then
            Dim frmDealRecon As New frmDealRecon
            frmDealRecon.ShowDialog()
            frmDealRecon.Dispose()
            frmDealRecon = Nothing
        Else
            MessageBox.Show("You must first select a vehicle before viewing Recons and Costs.")
        End If
    End Sub
    Private Sub cmdCalcSales1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcSales1.Click
        ' The id comes from txtSalesMan1, which cboSalesRep1_RowSelected fills. Only the exact
        ' text "0" stops here; any other text, empty text included, goes on to the lookup.
        If txtSalesMan1.Text = "0" Then
            Exit Sub
        End If
        Dim GetComm As New csEmployees
        Try
            ' EmployeeId must be set before SelectEmployees is called; after that call the code
            ' reads ErrorReturn and CommissionRate. For example, picking a row whose column 1
            ' reads 12 sets txtSalesMan1 to "12", and that text is passed here as the id.
            GetComm.EmployeeId = txtSalesMan1.Text
            GetComm.SelectEmployees()
            ' An empty ErrorReturn means success. The rate is then written into txtCommSalesRep1
            ' and CalcAllFields runs so the amounts use it. A non-empty ErrorReturn is shown
            ' unchanged, and the rate box keeps its old value.
            If GetComm.ErrorReturn = "" Then
                Me.txtCommSalesRep1.Value = GetComm.CommissionRate
                Call CalcAllFields()
            Else
                MessageBox.Show(GetComm.ErrorReturn)
            End If
        Catch ex As Exception
            ' Exceptions from the lookup are shown as number and description. The Finally block
            ' releases the csEmployees reference on every path, including the error paths.
            MessageBox.Show(Err.Number & " " & Err.Description)
            Err.Clear()
        Finally
            GetComm = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same flow as cmdCalcSales1_Click, but reads txtSalesMan2 and writes the rate
    ''' into txtCommSalesRep2.
    ''' </summary>
    Private Sub cmdCalcSales2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcSales2.Click
        If txtSalesMan2.Text = "0" Then
            Exit Sub
        End If
        Dim GetComm As New csEmployees
        Try
            GetComm.EmployeeId = txtSalesMan2.Text
            GetComm.SelectEmployees()
            If GetComm.ErrorReturn = "" Then
                Me.txtCommSalesRep2.Value = GetComm.CommissionRate
                Call CalcAllFields()
            Else
                MessageBox.Show(GetComm.ErrorReturn)
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Number & " " & Err.Description)
            Err.Clear()
        Finally
            GetComm = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same flow as cmdCalcSales1_Click, but reads txtCloser1 and writes the rate into
    ''' txtCommCloser1.
    ''' </summary>
    Private Sub cmdCalcCloser1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcCloser1.Click
        If txtCloser1.Text = "0" Then
            Exit Sub
        End If
        Dim GetComm As New csEmployees
        Try
            GetComm.EmployeeId = txtCloser1.Text
            GetComm.SelectEmployees()
            If GetComm.ErrorReturn = "" Then
                Me.txtCommCloser1.Value = GetComm.CommissionRate
                Call CalcAllFields()
            Else
                MessageBox.Show(GetComm.ErrorReturn)
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Number & " " & Err.Description)
            Err.Clear()
        Finally
            GetComm = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same flow as cmdCalcSales1_Click, but reads txtCloser2 and writes the rate into
    ''' txtCommCloser2.
    ''' </summary>
    Private Sub cmdCalcCloser2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcCloser2.Click
        If txtCloser2.Text = "0" Then
            Exit Sub
        End If
        Dim GetComm As New csEmployees
        Try
            GetComm.EmployeeId = txtCloser2.Text
            GetComm.SelectEmployees()
            If GetComm.ErrorReturn = "" Then
                Me.txtCommCloser2.Value = GetComm.CommissionRate
                Call CalcAllFields()
            Else
                MessageBox.Show(GetComm.ErrorReturn)
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Number & " " & Err.Description)
            Err.Clear()
        Finally
            GetComm = Nothing
        End Try
    End Sub


    Private Sub txtCommSalesRep1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommSalesRep1.ValueChanged

    End Sub
End Class
