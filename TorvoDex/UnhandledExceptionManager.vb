''' <summary>
''' Catches any exception the program does not handle itself and shows it to the user instead
''' of letting the program crash. Registered once at start-up (My.MyApplication Startup).
''' </summary>
Public NotInheritable Class UnhandledExceptionManager

    Private Shared _blnAdded As Boolean
    Private Shared _blnMainShown As Boolean

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Hooks the handlers. Exceptions on the UI thread keep the program running once shown,
    ''' when the main window is up; before that (its Load runs the registration check) the
    ''' program ends once the exception is shown, as End would have. Exceptions on other
    ''' threads are shown before the runtime ends the program. blnConsoleApp is not used.
    ''' </summary>
    Public Shared Sub [AddHandler](ByVal blnConsoleApp As Boolean)
        If _blnAdded Then Exit Sub
        _blnAdded = True
        AddHandler Application.ThreadException, AddressOf ThreadExceptionHandler
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf UnhandledExceptionHandler
        ' The instance My.Application runs as main form; Shown comes once its Load is over.
        AddHandler My.Forms.frmMain.Shown, AddressOf MainFormShown
    End Sub

    Private Shared Sub MainFormShown(ByVal sender As Object, ByVal e As EventArgs)
        _blnMainShown = True
    End Sub

    Private Shared Sub ThreadExceptionHandler(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        ShowException(e.Exception)
    End Sub

    Private Shared Sub UnhandledExceptionHandler(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        ShowException(CType(e.ExceptionObject, Exception))
    End Sub

    Private Shared Sub ShowException(ByVal ex As Exception)
        Dim sText As String = "An unexpected error occurred." & vbCrLf & vbCrLf & _
            ex.GetType.Name & ": " & ex.Message & vbCrLf & vbCrLf & ex.StackTrace
        MessageBox.Show(sText, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        If Not _blnMainShown Then End
    End Sub

End Class
