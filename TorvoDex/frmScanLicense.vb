' Takes license text typed or scanned into a text box and, on OK, passes it to the shared deals
' form as buyer or co-buyer data. Which one is chosen by two public strings the caller sets before
' showing the form.
Imports System.Windows.Forms

Public Class frmScanLicense

    ''' <summary>
    ''' Both must be set before OK is clicked; any other pair means nothing is passed on.
    ''' </summary>
    Public sForm As String = "", sType As String = ""

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        Select Case sForm
            Case "Deals"

                Select Case sType
                    Case "Buyer"
                        frmDeals.GlobalForm.ScanBuyerLicense(txtLicenseData.Text)
                    Case "CoBuyer"
                        frmDeals.GlobalForm.ScanCoBuyerLicense(txtLicenseData.Text)
                End Select

        End Select

        Me.Close()
    End Sub

    ''' <summary>
    ''' The prompt appears on any loss of focus, even if the box is empty.
    ''' </summary>
    Private Sub txtLicenseData_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLicenseData.LostFocus

        Label1.Text = "Data recieved please click the OK button to continue."

    End Sub

    Private Sub txtLicenseData_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLicenseData.TextChanged

    End Sub

    Private Sub frmScanLicense_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TextBox1.Select()
    End Sub
End Class
