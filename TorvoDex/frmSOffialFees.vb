''' <summary>
''' The deal's official fees. Works on frmDeals.GlobalForm.cOffialFees; the deal writes the record
''' when it is saved.
''' </summary>
Public Class frmSOffialFees

    ''' <summary>
    ''' The seven fees and the stored FeeTotal are copied into the editors as they are. The total is
    ''' not recalculated on load, so it shows the last value put on the object.
    ''' </summary>
    Private Sub frmSOffialFees_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With frmDeals.GlobalForm.cOffialFees
            txtLicenseFee.Value = .LicenseFee
            txtRegistrationFee.Value = .RegistrationFee
            txtWeightFee.Value = .WeightFee
            txtTitleFee.Value = .TitleFee
            txtFilingFee.Value = .FilingFee
            txtTireWasteFee.Value = .TireWasteFee
            txtSmogExemptFee.Value = .SmogExemptFee
            txtFeeTotal.Value = .FeeTotal
        End With
    End Sub

    Private Sub cmdOK_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            With frmDeals.GlobalForm.cOffialFees
                ' Each editor value goes through CType to Double. If a conversion fails, the Catch
                ' shows Err.Description and Err.Number and keeps the dialog open. Fees assigned
                ' before the failing one stay on the object.
                .LicenseFee = CType(txtLicenseFee.Value, Double)
                .RegistrationFee = CType(txtRegistrationFee.Value, Double)
                .WeightFee = CType(txtWeightFee.Value, Double)
                .TitleFee = CType(txtTitleFee.Value, Double)
                .FilingFee = CType(txtFilingFee.Value, Double)
                .TireWasteFee = CType(txtTireWasteFee.Value, Double)
                .SmogExemptFee = CType(txtSmogExemptFee.Value, Double)
            End With
            ' CalcOffialFees totals the object and shows it on the deal before the deal totals run.
            frmDeals.GlobalForm.CalcOffialFees()
            frmDeals.GlobalForm.DealDetails()
            Me.Close()
        Catch
            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Cancel closes without touching cOffialFees, so the deal keeps its previous fees.
    ''' </summary>
    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Whenever any of the seven fee editors loses focus, the displayed total is rebuilt from all
    ''' seven. For example, 10 + 25 + 0 + 15 + 0 + 0 + 0 shows 50. This only changes the display:
    ''' cmdOK never reads txtFeeTotal.
    ''' </summary>
    Private Sub txtFees_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLicenseFee.LostFocus, txtRegistrationFee.LostFocus, txtWeightFee.LostFocus, txtTitleFee.LostFocus, txtFilingFee.LostFocus, txtTireWasteFee.LostFocus, txtSmogExemptFee.LostFocus
        txtFeeTotal.Value = CDbl(txtLicenseFee.Value) + CDbl(txtRegistrationFee.Value) + CDbl(txtWeightFee.Value) + CDbl(txtTitleFee.Value) + CDbl(txtFilingFee.Value) + CDbl(txtTireWasteFee.Value) + CDbl(txtSmogExemptFee.Value)
    End Sub
End Class
