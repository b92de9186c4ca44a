Namespace mctl.central
Public Class ucHelp

    Private Sub wbbHelp_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wbbHelp.DocumentCompleted

    End Sub

    Private Sub ucHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Navigation runs asynchronously, so the help page appears after Load returns and is never
        ' loaded before the control does.
        wbbHelp.Navigate("http://www.mediaportal.example/app/v1/tab/help")
    End Sub

    ''' <summary>
    ''' Hands the address now shown to the operating system, which opens it with its default
    ''' handler; before any page has loaded, Url is Nothing, ToString throws, and the empty Catch
    ''' makes the click a no-op.
    ''' </summary>
    Private Sub cmdBrowseropen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowseropen.Click
        Try
            System.Diagnostics.Process.Start(wbbHelp.Url.ToString)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' GoBack returns False and stays put when the history has no earlier page; that result is
    ''' ignored, so the button then does nothing.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            wbbHelp.GoBack()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same as the back button: with no later page in the history, GoForward returns False and
    ''' nothing changes.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            wbbHelp.GoForward()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            wbbHelp.Refresh()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stop cancels a navigation still in progress, such as the one ucHelp_Load starts, and leaves
    ''' whatever has loaded so far.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Try
            wbbHelp.Stop()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Try
            ' The same address that ucHelp_Load opens.
            wbbHelp.Navigate("http://www.mediaportal.example/app/v1/tab/help")
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
