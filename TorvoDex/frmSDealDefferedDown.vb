''' <summary>
''' Edits the deferred down entries of the deal open in frmDeals.GlobalForm, reading and writing
''' them through CalvaLia.csDeferred and listing them in the lvDeffered grid. The lDefID field
''' carries the form's mode: double-click or Edit loads a grid row into the inputs and sets it, so
''' OK then updates that row or Delete removes it. While it is 0, OK inserts a new entry. Every save
''' or delete reloads the grid and returns to insert mode. Only Cancel pushes the grid's amount
''' total back to the deal form before closing.
''' </summary>
Public Class frmSDealDefferedDown
    ''' <summary>
    ''' Holds 0 in insert mode, or the ID of the grid row loaded for editing or deleting. It is
    ''' reset to 0 after each save, delete or undo.
    ''' </summary>
    Private lDefID As Long = 0
    ''' <summary>
    ''' Takes the insert path while lDefID is 0 and the update path otherwise. Only an insert needs
    ''' nonzero In Days; an update takes the inputs as they are. A failed call still shows its error
    ''' and still reloads and clears, so a rejected edit drops out of edit mode. The due date input
    ''' is left as it is.
    ''' </summary>
    Private Sub cmdOK_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim cDefDown As New CalvaLia.csDeferred()
        If lDefID = 0 Then
            If txtInDays.Value <> 0 Then
                With cDefDown
                    ' Both paths take the deal ID from the shared deal form instance, so that form
                    ' must already hold the open deal.
                    .DealID = frmDeals.GlobalForm.DealID
                    .DefInDays = txtInDays.Value
                    .DefStatus = "Open"
                    .DefDateDue = txtDateDue.Value
                    .DefAmount = CDbl(txtDefAmt.Value)
                    .InsertDeferredDown()
                    If .ErrorReturn <> "" Then
                        MessageBox.Show(.ErrorReturn.ToString)
                    End If
                End With
                FillDeffered()
                txtInDays.Value = 0
                txtDefAmt.Value = 0
                lDefID = 0
            Else
                MessageBox.Show("You must first enter the In Days and Amount.")
            End If
        Else
            With cDefDown
                .DealID = frmDeals.GlobalForm.DealID
                .DefferedDownID = lDefID
                .DefInDays = txtInDays.Value
                .DefStatus = "Open"
                .DefDateDue = txtDateDue.Value
                .DefAmount = CDbl(txtDefAmt.Value)
                .UpdateDeferredDown()
                If .ErrorReturn <> "" Then
                    MessageBox.Show(.ErrorReturn.ToString)
                End If
            End With
            FillDeffered()
            txtInDays.Value = 0
            txtDefAmt.Value = 0
            lDefID = 0
        End If
        cDefDown = Nothing
    End Sub

    ''' <summary>
    ''' Shown rows are summed into the deal form's deferred down box, and the deal form's
    ''' DealDetails is called before this form closes.
    ''' </summary>
    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Dim dbAmount As Double
        Dim c As Integer, dbPrice As Double
        For c = 0 To lvDeffered.Rows.Count - 1
            ' Column 3 shows "$#,##0.00" text, so the sum is built from the cell values. Rows
            ' of $100.00 and $250.50 give $350.50, and an empty grid gives 0.
            dbPrice = CDbl(lvDeffered.Rows(c).Cells(3).Value)
            dbAmount = dbAmount + dbPrice
        Next
        ' The "Currency" format follows the current culture, so a total of 350.5 shows as $350.50
        ' under en-US.
        frmDeals.GlobalForm.txtDeferredDown.Text = Format(dbAmount, "Currency")
        frmDeals.GlobalForm.DealDetails()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Replaces the grid's data with every deferred down row for the current deal. If the data
    ''' class reports an error, the message is shown and the old rows stay in place.
    ''' </summary>
    Private Sub FillDeffered()
        Dim cDefDown As New CalvaLia.csDeferred()
        Try
            cDefDown.DealID = frmDeals.GlobalForm.DealID
            cDefDown.SelectAllDeferredDownDealID()
            If cDefDown.ErrorReturn = "" Then
                lvDeffered.DataSource = cDefDown.DataOut

            Else
                MessageBox.Show(cDefDown.ErrorReturn)
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        Finally
            cDefDown = Nothing
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub frmSDealDefferedDown_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillDeffered()
    End Sub

    Private Sub lvDeffered_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvDeffered.DoubleClick
        If lvDeffered.Selected.Rows.Count <> 0 Then

            ' Cells hold, in order, the hidden ID, the In Days, the due date and the amount. The
            ' ID text is converted to Long when stored in lDefID.
            lDefID = lvDeffered.Selected.Rows(0).Cells(0).Text
            txtInDays.Value = lvDeffered.Selected.Rows(0).Cells(1).Text
            txtDateDue.Value = CDate(lvDeffered.Selected.Rows(0).Cells(2).Text)
            txtDefAmt.Value = lvDeffered.Selected.Rows(0).Cells(3).Text
        End If
    End Sub

    ''' <summary>
    ''' Single row selection and row-select on click let the double-click and Edit handlers read
    ''' Selected.Rows(0). The ID column and column 4 are hidden, and the amount column is shown as
    ''' currency.
    ''' </summary>
    Private Sub lvDeffered_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles lvDeffered.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(4).Hidden = True
        e.Layout.Bands(0).Columns(3).Format = "$#,##0.00"
    End Sub

    Private Sub cmdUndo_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUndo.Click
        txtInDays.Value = 0
        txtDefAmt.Value = 0
        lDefID = 0
    End Sub

    ''' <summary>
    ''' Does the same as a double-click on the grid, for users who select a row and then click Edit.
    ''' </summary>
    Private Sub cmdEdit_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        If lvDeffered.Selected.Rows.Count <> 0 Then

            lDefID = lvDeffered.Selected.Rows(0).Cells(0).Text
            txtInDays.Value = lvDeffered.Selected.Rows(0).Cells(1).Text
            txtDateDue.Value = CDate(lvDeffered.Selected.Rows(0).Cells(2).Text)
            txtDefAmt.Value = lvDeffered.Selected.Rows(0).Cells(3).Text
        End If
    End Sub

    ''' <summary>
    ''' Works only on a row loaded through double-click or Edit. On No or Cancel, that row stays
    ''' loaded in the inputs.
    ''' </summary>
    Private Sub cmdDelete_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim cDefDown As New CalvaLia.csDeferred()
        If lDefID <> 0 Then
            Dim response As DialogResult = MessageBox.Show("Are you sure you want to Delete This Deffered Down item?", "Delete Deffered Down Item", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If response = DialogResult.Yes Then
                cDefDown.DefferedDownID = lDefID
                cDefDown.DeleteDeferredDown()
                If cDefDown.ErrorReturn <> "" Then
                    MessageBox.Show(cDefDown.ErrorReturn)
                End If
                FillDeffered()
                txtInDays.Value = 0
                txtDefAmt.Value = 0
                lDefID = 0
            End If
        Else
            MessageBox.Show("To delete an item must first select it by Double Clicking on it in the List and then Click Delete.")
        End If
        cDefDown = Nothing
    End Sub

    Private Sub txtInDays_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInDays.LostFocus
        If txtInDays.Value = 0 Then
            txtInDays.Value = 0
        End If
        ' The days are added to today, not to the date already in the picker, so leaving the box
        ' again gives the same due date.
        txtDateDue.Value = DateAdd(DateInterval.Day, CInt(txtInDays.Value), Date.Today)
    End Sub
End Class
