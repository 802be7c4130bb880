''' <summary>
''' Catches any exception the program does not handle itself and shows it to the user instead
''' of letting the program crash. Registered once at start-up (My.MyApplication Startup).
''' </summary>
Public NotInheritable Class UnhandledExceptionManager

    Private Shared _blnConsoleApp As Boolean
    Private Shared _blnAdded As Boolean

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Hooks the handlers. Exceptions on the UI thread keep the program running once shown;
    ''' exceptions on other threads are shown before the runtime ends the program.
    ''' </summary>
    Public Shared Sub [AddHandler](ByVal blnConsoleApp As Boolean)
        If _blnAdded Then Exit Sub
        _blnAdded = True
        _blnConsoleApp = blnConsoleApp
        If Not blnConsoleApp Then
            AddHandler Application.ThreadException, AddressOf ThreadExceptionHandler
        End If
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf UnhandledExceptionHandler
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
        If _blnConsoleApp Then
            Console.WriteLine(sText)
        Else
            MessageBox.Show(sText, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

End Class
