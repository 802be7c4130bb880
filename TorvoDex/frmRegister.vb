Imports System.Net

Public Class frmRegister

    ''' <summary>
    ''' End terminates the whole application at once, not only this form, so cancelling registration
    ''' exits the program.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        End
    End Sub

    Private Sub cmdRunReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRunReport.Click
        Dim strdate As String = ""
        Dim str As String
        ' The email is appended to the query unencoded, and the reply is upper-cased so the status
        ' keywords below match regardless of the server's casing.
        str = UCase(GetSource("http://www.activation-server.example/dealershipdirector/activatedealershipdirector.asp?dmUserName=" & txtCompanyEmail.Text))

        ' The reply is split on "/" and only the first field picks the outcome; any other status
        ' matches no case and leaves the form open.
        Dim ary = Split(str, "/")
        Select Case ary(0).ToString
            Case "GOODDEMO"
                ' This reads the twelfth field, so a GOODDEMO reply needs at least twelve
                ' slash-separated parts when IsFirst is true.
                If IsFirst Then CreateRegNumber(ary(11).ToString)

                Me.Close()
            Case "BAD"
                MsgBox("The information you entered isn't correct please try again.")
                Me.Close()

            ' GetSource returns NOINTERNET for any exception, so this message also covers server
            ' and parsing failures.
            Case "NOINTERNET"
                MsgBox("There seems to be a problem with you internet connection please try again.")
                Me.Close()
        End Select
    End Sub
    ''' <summary>
    ''' Fetches the URL's body as a string using the current user's default credentials.
    ''' </summary>
    Public Function GetSource(ByVal sURL As String) As String
        Dim oStream As IO.Stream
        Dim oWR As WebRequest
        Dim oHWRes As HttpWebResponse
        Dim sStat As String
        Try
            oWR = System.Net.WebRequest.Create(sURL)
            oWR.Credentials = CredentialCache.DefaultCredentials
            oHWRes = CType(oWR.GetResponse, HttpWebResponse)
            oStream = oHWRes.GetResponseStream
            Dim oReader As New IO.StreamReader(oStream)
            Dim _html As String
            _html = oReader.ReadToEnd
            Console.WriteLine(_html)
            sStat = _html

            ' These closes run only on success; an exception skips them and returns the sentinel
            ' instead.
            oReader.Close()
            oStream.Close()
            oHWRes.Close()
            Return sStat
        Catch exp As Exception
            Return "NOINTERNET"
        End Try
    End Function
End Class
