''' <summary>
''' Gives a WebBrowser control a set of buttons: go to the typed address, go home, step back or
''' forward through history, and close the form.
''' </summary>
Public Class frmWebBrowser

    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        wbMain.Navigate(TextBox1.Text)
    End Sub

    Private Sub cmdHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHome.Click
        wbMain.GoHome()
    End Sub

    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        ' GoBack returns False and stays on the current page when there is no earlier history
        ' entry, and the result is ignored here.
        wbMain.GoBack()
    End Sub

    Private Sub cmdForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdForward.Click
        wbMain.GoForward()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
