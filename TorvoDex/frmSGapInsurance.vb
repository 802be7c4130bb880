''' <summary>
''' The deal's GAP insurance. Works on frmDeals.GlobalForm.cGapIns; the deal writes the record
''' when it is saved.
''' </summary>
Public Class frmSGapInsurance

    ''' <summary>
    ''' The company list is bound from csDropDowns first. The GAP fields are then copied from the
    ''' in-memory cGapIns object, which is not re-read from the database here.
    ''' </summary>
    Private Sub frmSGapInsurance_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objDD As New CalvaLia.csDropDowns
        ucGAPCompany.DataSource = objDD.dtInsCompaniesOut
        objDD = Nothing
        ' The list is bound before the saved company is put in the combo.
        With frmDeals.GlobalForm.cGapIns
            ucGAPCompany.Text = .DealGAPCompany
            txtGAPAmount.Value = .DealGAPAmount
            txtGAPTerms.Value = .DealGAPTerms
        End With
    End Sub

    Private Sub cmdOK_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            With frmDeals.GlobalForm.cGapIns
                ' The record object takes the deal form's current GapInsID, so the object carries
                ' the deal's GAP insurance ID along with the edited values.
                .GapInsID = frmDeals.GlobalForm.GapInsID
                .DealGAPCompany = ucGAPCompany.Text
                .DealGAPAmount = CType(txtGAPAmount.Value, Double)
                .DealGAPTerms = CType(txtGAPTerms.Value, Long)
            End With
            ' The deal's GAP amount box is set from the stored amount through CurrencyToZero, and
            ' then DealDetails recalculates the deal. The dialog closes only if every step
            ' succeeds. Any error, such as an amount that CType cannot convert, shows
            ' Err.Description and Err.Number and leaves the dialog open.
            frmDeals.GlobalForm.txtGAPInsAmount.Text = CurrencyToZero(frmDeals.GlobalForm.cGapIns.DealGAPAmount)
            frmDeals.GlobalForm.DealDetails()
            Me.Close()
        Catch
            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
        End Try
    End Sub

    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub ucGAPCompany_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ucGAPCompany.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        ' Column 1 of the insurance company list is hidden, so only column 0 shows in the
        ' dropdown.
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub
End Class
