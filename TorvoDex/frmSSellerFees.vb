''' <summary>
''' The deal's seller fees. Works on frmDeals.GlobalForm.cSellerFees; the deal writes the record
''' when it is saved.
''' </summary>
Public Class frmSSellerFees

    ''' <summary>
    ''' The four seller fees and the stored SellerTotal are copied from cSellerFees into the editors
    ''' without recalculating the total.
    ''' </summary>
    Private Sub frmSSellerFees_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With frmDeals.GlobalForm.cSellerFees
            txtDocFee.Value = .DocFee
            txtDealerSmog.Value = .DealerSmog
            txtSmogCert.Value = .SmogCert
            txtSellerOther.Value = .SellerOther
            txtSellerTotal.Value = .SellerTotal
        End With
    End Sub

    Private Sub cmdOK_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            With frmDeals.GlobalForm.cSellerFees
                ' Each fee goes through CType to Double. If a conversion fails, the Catch shows a
                ' message and the dialog stays open.
                .DocFee = CType(txtDocFee.Value, Double)
                .DealerSmog = CType(txtDealerSmog.Value, Double)
                .SmogCert = CType(txtSmogCert.Value, Double)
                .SellerOther = CType(txtSellerOther.Value, Double)
            End With
            ' CalcSellerFees totals the object and shows it on the deal before the deal totals run.
            frmDeals.GlobalForm.CalcSellerFees()
            frmDeals.GlobalForm.DealDetails()
            Me.Close()
        Catch
            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Cancel leaves cSellerFees unchanged.
    ''' </summary>
    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any fee editor losing focus refreshes the displayed total. For example, 75 + 50 + 8.25 + 0
    ''' shows 133.25. cmdOK does not read txtSellerTotal.
    ''' </summary>
    Private Sub txtFees_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDocFee.LostFocus, txtDealerSmog.LostFocus, txtSmogCert.LostFocus, txtSellerOther.LostFocus
        txtSellerTotal.Value = CDbl(txtDocFee.Value) + CDbl(txtDealerSmog.Value) + CDbl(txtSmogCert.Value) + CDbl(txtSellerOther.Value)
    End Sub
End Class
