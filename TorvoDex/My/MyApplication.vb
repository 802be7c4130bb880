Namespace My
    
    Partial Friend Class MyApplication
        
        ''' <summary>
        ''' Runs once, before the main form is created; later launches raise StartupNextInstance
        ''' instead.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            'Adding error handler to catch any unhandled exceptions thrown by the application and display to user
            'rather than crashing the app.  
            UnhandledExceptionManager.AddHandler(False)
        End Sub
    End Class
End Namespace
