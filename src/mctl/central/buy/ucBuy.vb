Namespace mctl.central.buy
Public Class ucBuy
    Private Sub wbbBuy_DocumentCompleted(sender As Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wbbBuy.DocumentCompleted

    End Sub

    Private Sub ucBuy_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' On load the browser opens the buy page, the same address the Home button reloads.
        Me.wbbBuy.Navigate("http://www.streamportal.example/softress/v1/tab/buy")
    End Sub

    Private Sub tsbBack_Click(sender As System.Object, e As System.EventArgs) Handles tsbBack.Click
        Try
            ' Back moves through the browser's own history, so it only reaches pages visited in
            ' this control, and the empty Catch ignores any failure.
            Me.wbbBuy.GoBack()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsbNext_Click(sender As System.Object, e As System.EventArgs) Handles tsbNext.Click
        Try
            ' Forward is the counterpart of Back, with any failure likewise ignored.
            Me.wbbBuy.GoForward()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsbHome_Click(sender As System.Object, e As System.EventArgs) Handles tsbHome.Click
        Try
            ' Home navigates to the start address instead of using history, so it works even when
            ' no history exists.
            Me.wbbBuy.Navigate("http://www.streamportal.example/softress/v1/tab/buy")
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
