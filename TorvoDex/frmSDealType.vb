''' <summary>
''' Dialog that copies the chosen deal type into frmDeals.GlobalForm and recomputes its sales tax on
''' OK; Cancel closes without changes.
''' </summary>
Public Class frmSDealType

    Private Sub frmSDealType_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub osSDealType_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles osSDealType.ValueChanged

    End Sub
    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        frmDeals.GlobalForm.txtDealType.Text = osSDealType.Value
        ' Only an exact "Wholesale" match zeroes the rate; other types keep the existing tax
        ' percent.
        If CStr(osSDealType.Value) = "Wholesale" Then
            frmDeals.GlobalForm.txtTaxPercent.Text = "0.000%"
        End If
        ' Runs after the rate change so CalcTax sees the zeroed percent.
        frmDeals.GlobalForm.txtSalesTaxAmt.Text = frmDeals.GlobalForm.CalcTax()
        Me.Close()
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
