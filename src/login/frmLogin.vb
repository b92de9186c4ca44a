' Login dialog whose OK and Cancel handlers both only close the form, while loading shows a help
' page in an embedded browser.
Namespace login
Public Class frmLogin
    Friend username As String
    Friend password As String

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        Me.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click

        Me.Close()
    End Sub

    Private Sub frmLogin_Load( _
              ByVal sender As System.Object, _
              ByVal e As System.EventArgs _
              ) Handles Me.Load
        ' Load fires once per form instance, before it is first shown, so each new dialog requests
        ' the page again.
        wbbHelp.Navigate("http://www.videohelp.example/v1/helpbox/login")
    End Sub
End Class
End Namespace
