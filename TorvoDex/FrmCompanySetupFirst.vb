' Collects first-run company details, requiring every field except fax and website, and saves them
' into the setup record with ID 1 along with a registration value built from today's date. After
' saving, the same details minus fax and website are escaped into a query string and sent as an
' HTTP GET through GetSource. The form then closes whatever that call returns. Cancelling ends the
' whole application.
Option Explicit On

Imports System.Net

Public Class frmCompanySetupFirst

    ''' <summary>
    ''' Fields are checked in order and the handler stops at the first empty one, so one message
    ''' shows at a time; only an exact empty string fails, so a field holding only spaces passes.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim sStat As String
        Dim sMessage As String
        Dim goMCI As CalvaLia.csMCI

        If txtCompanyEmail.Text = "" Then
            MessageBox.Show("Please enter your Email Address.")
            Exit Sub
        End If

        If txtCompanyName.Text = "" Then
            MessageBox.Show("Please enter your Company Name.")
            Exit Sub
        End If

        If txtCompanyAddr1.Text = "" Then
            MessageBox.Show("Please enter your Address.")
            Exit Sub
        End If

        If txtCompanyCity.Text = "" Then
            MessageBox.Show("Please enter your City.")
            Exit Sub
        End If

        If txtCompanyState.Text = "" Then
            MessageBox.Show("Please enter your State.")
            Exit Sub
        End If

        If txtCompanyPostal.Text = "" Then
            MessageBox.Show("Please enter your Postal Code.")
            Exit Sub
        End If

        If txtCompanyOffice.Text = "" Then
            MessageBox.Show("Please enter your Phone Number.")
            Exit Sub
        End If

        ' The record with SetupID 1 is selected before its fields are assigned, and UpdateMCI then
        ' writes it back.
        goMCI = New CalvaLia.csMCI
        goMCI.SetupID = 1
        goMCI.SelectMCI()
        With goMCI
            .CompanyName = txtCompanyName.Text
            .Address = txtCompanyAddr1.Text
            .City = txtCompanyCity.Text
            .StateOrProvince = txtCompanyState.Text
            .PostalCode = txtCompanyPostal.Text
            .PhoneNumber = txtCompanyOffice.Text
            .FaxNumber = txtCompanyFax.Text
            .EmailAddr = txtCompanyEmail.Text
            .Website = txtCompanyWebSite.Text
            ' ToShortDateString follows the current culture, so the date text passed to
            ' CreateRegNumber differs between machines with different regional settings.
            .Reg = CreateRegNumber(Date.Today().ToShortDateString())
        End With

        goMCI.UpdateMCI()
        goMCI = Nothing

        ' Each user value goes through Uri.EscapeDataString, so a company name like "A & B"
        ' becomes "A%20%26%20B" and cannot split the query; first and last name are sent empty.
        sMessage = "http://www.registration.example/pcinv/dddemo.asp?"
        sMessage = sMessage & "dmFirstName="
        sMessage = sMessage & "&dmLastName="
        sMessage = sMessage & "&dmCompanyName=" & Uri.EscapeDataString(txtCompanyName.Text)
        sMessage = sMessage & "&dmPhone=" & Uri.EscapeDataString(txtCompanyOffice.Text)
        sMessage = sMessage & "&dmUserName=" & Uri.EscapeDataString(txtCompanyEmail.Text)
        sMessage = sMessage & "&dmAddress=" & Uri.EscapeDataString(txtCompanyAddr1.Text)
        sMessage = sMessage & "&dmCity=" & Uri.EscapeDataString(txtCompanyCity.Text)
        sMessage = sMessage & "&dmState=" & Uri.EscapeDataString(txtCompanyState.Text)
        sMessage = sMessage & "&dmPostal=" & Uri.EscapeDataString(txtCompanyPostal.Text)

        ' The form closes whether GetSource returns DONE or NOINTERNET.
        sStat = UCase(GetSource(sMessage))

        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the entire application at once, so nothing on this form is saved.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        End
    End Sub

    ''' <summary>
    ''' Returns "DONE" once the response body has been read and "NOINTERNET" for any exception while
    ''' creating, sending or reading, including HTTP error statuses that GetResponse raises as
    ''' WebException.
    ''' </summary>
    Function GetSource(ByVal sURL As String) As String
        Try
            Dim myRequest As WebRequest
            Dim myStream As IO.Stream
            Dim myReader As IO.StreamReader
            Dim myString As String
            Dim myResponse As HttpWebResponse


            ' Create a new request to the mentioned URL.    
            myRequest = WebRequest.Create(sURL)

            ' Set the credentials to the logged in user
            myRequest.Credentials = CredentialCache.DefaultCredentials

            myResponse = CType(myRequest.GetResponse(), HttpWebResponse)

            Try
                myStream = myResponse.GetResponseStream()
                myReader = New IO.StreamReader(myStream)
                myString = myReader.ReadToEnd()
                Console.WriteLine(myString)

                GetSource = "DONE"

                myReader.Close()
                myStream.Close()
            Finally
                ' Closing the response in Finally releases the connection even when reading fails;
                ' the exception then reaches the outer Catch.
                myResponse.Close()
            End Try
        Catch

            GetSource = "NOINTERNET"

        End Try

    End Function
End Class
