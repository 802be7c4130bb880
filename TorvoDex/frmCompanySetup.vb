''' <summary>
''' Edits company contact details through a CalvaLia.csMCI object with SetupID set to 1. On load it
''' calls SelectMCI and copies nine properties into the text boxes; Save repeats the same select,
''' overwrites those properties from the text boxes and calls UpdateMCI. Each handler creates its
''' own csMCI instance, so nothing is carried from load to save, and Cancel closes the form without
''' writing anything.
''' </summary>
Public Class frmCompanySetup

    Private Sub frmCompanySetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim oMCI As CalvaLia.csMCI = New CalvaLia.csMCI
        With oMCI
            .SetupID = 1
            .SelectMCI()
            With oMCI
                txtCompanyName.Text = (.CompanyName.ToString)
                txtCompanyAddr1.Text = (.Address.ToString)
                txtCompanyCity.Text = (.City.ToString)
                txtCompanyState.Text = (.StateOrProvince.ToString)
                txtCompanyPostal.Text = (.PostalCode.ToString)
                txtCompanyOffice.Text = (.PhoneNumber.ToString)
                txtCompanyFax.Text = (.FaxNumber.ToString)
                txtCompanyEmail.Text = (.EmailAddr.ToString)
                txtCompanyWebSite.Text = (.Website.ToString)
            End With
        End With
        oMCI = Nothing
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim oMCI As CalvaLia.csMCI = New CalvaLia.csMCI
        With oMCI
            .SetupID = 1
            ' Selecting before assigning means any csMCI properties this form does not set keep
            ' their selected values when UpdateMCI runs.
            .SelectMCI()
            With oMCI
                .CompanyName = txtCompanyName.Text
                .Address = txtCompanyAddr1.Text
                .City = txtCompanyCity.Text
                .StateOrProvince = txtCompanyState.Text
                .PostalCode = txtCompanyPostal.Text
                .PhoneNumber = txtCompanyOffice.Text
                .FaxNumber = txtCompanyFax.Text
                .EmailAddr = txtCompanyEmail.Text
                .Website = txtCompanyWebSite.Text
            End With
            .UpdateMCI()
        End With
        oMCI = Nothing
        ' Shown after UpdateMCI returns, and the form stays open afterwards.
        MessageBox.Show("Update Complete")
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
