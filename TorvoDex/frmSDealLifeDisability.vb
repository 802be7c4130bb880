''' <summary>
''' Edits the disability part of the credit life record held by the open deal form,
''' frmDeals.GlobalForm.cCreditLife. On load it binds the insurance company and type lists, then
''' copies the current values into the controls. The premium box is only filled as the sum of the
''' amount and credit boxes, recalculated whenever either of them loses focus. OK writes the values
''' back to that shared object and asks the deal form to refresh. Cancel closes without writing
''' anything, so the object keeps its earlier values.
''' </summary>
Public Class frmSDealLifeDisability
#Region " Editor erros "
    Private Sub LoadCreditLife()
        Try
            'Load credit life disability info
            Dim objCL As CalvaLia.csDealCreditLife
            'Use CreditLife variable to refer to Deal creditlife object
            objCL = frmDeals.GlobalForm.cCreditLife
            ' Each control is filled straight from the shared object. Any exception skips the
            ' remaining fields and shows the error number and text.
            Me.txtDisAmount.Value = objCL.DisAmt
            Me.txtDisCredit.Value = objCL.DisCredit
            Me.txtDisPremium.Value = objCL.DisPremium
            Me.ucSelectType.Text = objCL.DisType
            Me.ucInsuranceCompany.Text = objCL.DisCompany
            objCL = Nothing
        Catch
            MessageBox.Show(Err.Number & " " & Err.Description)
        End Try
        ' Reached on both success and error, so the cursor is always reset.
        Cursor.Current = Cursors.Default
    End Sub

#End Region
#Region " Event Procedures"
    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()

    End Sub

    Private Sub cmdOK_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            Dim objCL As CalvaLia.csDealCreditLife
            objCL = frmDeals.GlobalForm.cCreditLife
            ' Fields are written one by one. If a conversion fails partway, the earlier fields are
            ' already changed on the shared object, and the form stays open with the error shown.
            objCL.DisAmt = CType(Me.txtDisAmount.Value, Double)
            objCL.DisCredit = CType(Me.txtDisCredit.Value, Double)
            objCL.DisPremium = CType(Me.txtDisPremium.Value, Double)
            objCL.DisType = Me.ucSelectType.Text
            objCL.DisCompany = Me.ucInsuranceCompany.Text
            objCL = Nothing
            ' The deal form's disability box takes the premium text as displayed here before the
            ' deal form rebuilds itself from the object.
            frmDeals.GlobalForm.txtCreditDisability.Text = Me.txtDisPremium.Text
            frmDeals.GlobalForm.MoveCreditLifeToForm()
            frmDeals.GlobalForm.DealDetails()
            Me.Close()
        Catch
            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
        End Try
    End Sub


    Private Sub ucInsuranceCompany_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ucInsuranceCompany.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        ' Hides the column at index 1 and shows only the remaining display column, with no
        ' headers.
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub


    Private Sub frmSDealLifeDisability_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objDD As New CalvaLia.csDropDowns
        ' Both lists are bound before LoadCreditLife sets the Text of these combos.
        Me.ucInsuranceCompany.DataSource = objDD.dtInsCompaniesOut
        Me.ucSelectType.DataSource = objDD.dtCreditLifeTypesOut

        LoadCreditLife()

        objDD = Nothing
    End Sub

#End Region

    Private Sub txtDisAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDisAmount.LostFocus
        Dim decDeposit, decClientCredit As Decimal
        decDeposit = Me.txtDisAmount.Value
        decClientCredit = Me.txtDisCredit.Value

        ' Premium is amount plus credit, for example 100 and 25 give 125. The same sum is
        ' recalculated in txtDisCredit_LostFocus.
        Me.txtDisPremium.Value = decDeposit + decClientCredit

    End Sub

    Private Sub txtDisCredit_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDisCredit.LostFocus
        Dim decDeposit, decClientCredit As Decimal
        decDeposit = Me.txtDisAmount.Value
        decClientCredit = Me.txtDisCredit.Value

        Me.txtDisPremium.Value = decDeposit + decClientCredit

    End Sub

    Private Sub txtDisPremium_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDisPremium.Enter
        ' Moves focus away, so the premium cannot be typed. It only changes through the sum above.
        Me.txtDisCredit.Select()
    End Sub

    Private Sub ucSelectType_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ucSelectType.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        ' Same layout as the insurance company list: single row selection, hidden column 1 and no
        ' headers.
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub
End Class
