''' <summary>
''' The deal's vehicle insurance: term, premium and deductible or limit per coverage. Works on
''' frmDeals.GlobalForm.cVehIns; the deal writes the record when it is saved.
''' </summary>
Public Class frmSVehicleInsurance

    ''' <summary>
    ''' Terms, premiums, the stored premium total, deductibles and limits are copied from cVehIns
    ''' into the controls. Deductibles exist only for the two physical-damage coverages, and limits
    ''' only for the four liability and other coverages.
    ''' </summary>
    Private Sub frmSVehicleInsurance_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With frmDeals.GlobalForm.cVehIns
            txtTermComFireTheft.Value = .TermComFireTheft
            txtTermCollision.Value = .TermCollision
            txtTermBodilyInjry.Value = .TermBodilyInjry
            txtTermProperty.Value = .TermProperty
            txtTermMedical.Value = .TermMedical
            txtTermOther.Value = .TermOther
            txtPremiumComFireTheft.Value = .PremiumComFireTheft
            txtPremiumCollision.Value = .PremiumCollision
            txtPremiumBodilyInjry.Value = .PremiumBodilyInjry
            txtPremiumProperty.Value = .PremiumProperty
            txtPremiumMedical.Value = .PremiumMedical
            txtPremiumOther.Value = .PremiumOther
            txtPremiumTotal.Value = .PremiumTotal
            txtDeductComFireTheft.Value = .DeductComFireTheft
            txtDeductCollision.Value = .DeductCollision
            txtLimitBodilyInjry.Value = .LimitBodilyInjry
            txtLimitProperty.Value = .LimitProperty
            txtLimitMedical.Value = .LimitMedical
            txtLimitOther.Value = .LimitOther
        End With
    End Sub

    Private Sub cmdOK_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            With frmDeals.GlobalForm.cVehIns
                ' Terms are converted to Long, while premiums, deductibles and limits are
                ' converted to Double. If any CType fails, the Catch shows the error and the
                ' dialog stays open. The object keeps the values assigned before the failure.
                .TermComFireTheft = CType(txtTermComFireTheft.Value, Long)
                .TermCollision = CType(txtTermCollision.Value, Long)
                .TermBodilyInjry = CType(txtTermBodilyInjry.Value, Long)
                .TermProperty = CType(txtTermProperty.Value, Long)
                .TermMedical = CType(txtTermMedical.Value, Long)
                .TermOther = CType(txtTermOther.Value, Long)
                .PremiumComFireTheft = CType(txtPremiumComFireTheft.Value, Double)
                .PremiumCollision = CType(txtPremiumCollision.Value, Double)
                .PremiumBodilyInjry = CType(txtPremiumBodilyInjry.Value, Double)
                .PremiumProperty = CType(txtPremiumProperty.Value, Double)
                .PremiumMedical = CType(txtPremiumMedical.Value, Double)
                .PremiumOther = CType(txtPremiumOther.Value, Double)
                ' The total is computed from the premiums just stored on the object, not from
                ' txtPremiumTotal, so it is correct even if no LostFocus refresh ran. For example,
                ' 120 + 300 + 80 + 40 + 0 + 0 gives 540.
                .PremiumTotal = .PremiumComFireTheft + .PremiumCollision + .PremiumBodilyInjry + .PremiumProperty + .PremiumMedical + .PremiumOther
                .DeductComFireTheft = CType(txtDeductComFireTheft.Value, Double)
                .DeductCollision = CType(txtDeductCollision.Value, Double)
                .LimitBodilyInjry = CType(txtLimitBodilyInjry.Value, Double)
                .LimitProperty = CType(txtLimitProperty.Value, Double)
                .LimitMedical = CType(txtLimitMedical.Value, Double)
                .LimitOther = CType(txtLimitOther.Value, Double)
                ' The deal takes the total premium as its vehicle insurance amount.
                frmDeals.GlobalForm.txtVehicleInsurance.Text = CurrencyToZero(.PremiumTotal)
            End With
            ' DealDetails runs after the deal's vehicle insurance box is set, so the deal
            ' recalculation sees the new premium total.
            frmDeals.GlobalForm.DealDetails()
            Me.Close()
        Catch
            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Cancel closes without writing anything to cVehIns.
    ''' </summary>
    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' When any premium editor loses focus, the six premiums are summed for display only. cmdOK
    ''' computes PremiumTotal itself.
    ''' </summary>
    Private Sub txtPremium_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPremiumComFireTheft.LostFocus, txtPremiumCollision.LostFocus, txtPremiumBodilyInjry.LostFocus, txtPremiumProperty.LostFocus, txtPremiumMedical.LostFocus, txtPremiumOther.LostFocus
        txtPremiumTotal.Value = CDbl(txtPremiumComFireTheft.Value) + CDbl(txtPremiumCollision.Value) + CDbl(txtPremiumBodilyInjry.Value) + CDbl(txtPremiumProperty.Value) + CDbl(txtPremiumMedical.Value) + CDbl(txtPremiumOther.Value)
    End Sub
End Class
