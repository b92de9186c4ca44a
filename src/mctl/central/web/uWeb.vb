' Runs a small embedded browser pane that opens a fixed start page on load; toolbar buttons go
' home, back, forward, or open the current address outside the pane. The address box is both input
' and display: Enter navigates to its text, and the top-level BeforeNavigate2 and DocumentComplete
' events write the requested and then the loaded address back into it. Navigation errors are
' cancelled.
Namespace mctl.central.web
Public Class uWeb
    Private Sub tsbUrl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbUrl.Click

    End Sub

    Private Sub tsbUrl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tsbUrl.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The typed text is passed as it stands, with no check or added scheme.
            wbbHome.Navigate(tsbUrl.TextBox.Text)
        End If
    End Sub
    Private Sub uWeb_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            wbbHome.Navigate("http://www.videoportal.example")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsbBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbBack.Click
        Try
            ' Any exception, such as one from having no earlier page, is swallowed, so the click
            ' then does nothing.
            wbbHome.GoBack()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub tsbNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNext.Click
        Try
            wbbHome.GoForward()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsbHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbHome.Click
        wbbHome.Navigate("http://www.videoportal.example")
    End Sub
    Private Sub tsbBrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbBrowser.Click
        Try
            ' The current document's address goes to Process.Start, which hands it to the system's
            ' default handler; any failure is ignored.
            System.Diagnostics.Process.Start(wbbHome.LocationURL.ToString)
        Catch

        End Try
    End Sub
    Private Sub wbbHome_SystemColorsChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub wbbHome_BeforeNavigate2( _
        ByVal sender As Object, _
        ByVal e As AxSHDocVw.DWebBrowserEvents2_BeforeNavigate2Event _
    ) Handles wbbHome.BeforeNavigate2

        ' The box shows the target while loading, and DocumentComplete later sets the final
        ' address after redirects; the page's frames leave it alone.
        If e.pDisp Is wbbHome.GetOcx() Then tsbUrl.TextBox.Text = e.uRL.ToString

    End Sub

    Private Sub wbbHome_DocumentComplete(ByVal sender As System.Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_DocumentCompleteEvent) Handles wbbHome.DocumentComplete
        If e.pDisp Is wbbHome.GetOcx() Then tsbUrl.TextBox.Text = e.uRL.ToString
    End Sub

    Private Sub wbbHome_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wbbHome.Enter
    End Sub

    Private Sub wbbHome_NavigateError(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_NavigateErrorEvent) Handles wbbHome.NavigateError
        ' Cancelling here stops the control from showing its own error page for the failed
        ' navigation.
        e.cancel = True
    End Sub
End Class
End Namespace
