''' <summary>
''' Handles its base class's Load event with an empty handler, adding no startup behavior.
''' </summary>
Public Class frmDesignHolder
#Region "Events"
    Private Sub frmDesignHolder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
#End Region

End Class
