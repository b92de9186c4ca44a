Namespace mctl.central
Public Class ucHelp

    Private Sub wbbHelp_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wbbHelp.DocumentCompleted

    End Sub

    Private Sub ucHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Navigation runs asynchronously, so the help page appears after Load returns and is never
        ' loaded before the control does.
        wbbHelp.Navigate("http://www.mediaportal.example/app/v1/tab/help")
    End Sub

    Private Sub cmdBrowseropen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowseropen.Click

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

    End Sub
End Class
End Namespace
