''' <summary>
''' Splash screen shown by the application framework (My.MyApplication) while frmMain loads.
''' </summary>
Public NotInheritable Class frmSplashScreen

    Private Sub frmSplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Title and version come from the assembly, so the splash follows each build.
        ApplicationTitle.Text = If(My.Application.Info.Title <> "", My.Application.Info.Title, My.Application.Info.AssemblyName)
        Version.Text = "Version " & My.Application.Info.Version.ToString
        Copyright.Text = My.Application.Info.Copyright
    End Sub

End Class
