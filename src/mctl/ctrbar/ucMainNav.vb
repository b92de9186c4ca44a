' Handles the load events of the navigation bar user control and of its TV tab.
Namespace mctl.ctrbar
Public Class ucMainNav

    Private Sub ucMainNav_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        
    End Sub

    Private Sub tabTV_Load(ByVal sender As Object, ByVal e As EventArgs) Handles tabTV.Load

    End Sub
End Class
End Namespace
