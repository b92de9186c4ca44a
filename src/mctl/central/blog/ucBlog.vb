Namespace mctl.central.blog
Public Class ucBlog
    Private Sub wbbWeb_DocumentCompleted(sender As Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wbbWeb.DocumentCompleted

    End Sub

    Private Sub ucBlog_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' On load the browser opens the blog's start page, which is also where the Home button
        ' returns.
        Me.wbbWeb.Navigate("http://blog.streamportal.example")
    End Sub

    Private Sub tsbHome_Click(sender As System.Object, e As System.EventArgs) Handles tsbHome.Click
        Try
            ' Navigation errors are swallowed, so a failed Home click leaves the current page
            ' shown without any message.
            Me.wbbWeb.Navigate("http://blog.streamportal.example")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsbNext_Click(sender As System.Object, e As System.EventArgs) Handles tsbNext.Click
        Try
            ' Forward and Back move through the browser's own history, so they only reach pages
            ' visited in this control.
            Me.wbbWeb.GoForward()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsbBack_Click(sender As System.Object, e As System.EventArgs) Handles tsbBack.Click
        Try
            ' The empty Catch keeps a failed history step from raising an error.
            Me.wbbWeb.GoBack()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
