' A user control that loads a fixed page into its bottom browser. When that page follows either of
' two ad-click link patterns, the control cancels the navigation. It then shows the main form's
' web tab and opens the link there, sending the bottom page's address as the Referer. The
' remaining handlers are empty.
Namespace mctl.central.radio
Public Class ucRadio

    Private Sub wbbInfo_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)

    End Sub

    Private Sub ucMedia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub wbbAds_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wbbBottom.DocumentCompleted

    End Sub

    Private Sub ucMedia_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ucRadio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wbbBottom.Navigate("http://www.mediaportal.example/app/v1/tab/radio/bottom.jsp")
    End Sub

    Private Sub wbbBottom_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles wbbBottom.Navigating
        Try

            Dim surl As String = e.Url.ToString
            ' The current address is read before the navigation is cancelled, so it can be passed
            ' on as the Referer header.
            Dim lcurrenturl As String = wbbBottom.Url.ToString

            ' Either pattern may appear anywhere in the URL, and Or evaluates both tests.
            If surl.IndexOf("googlesyndication.com/pagead/iclk") > -1 Or surl.IndexOf("click.adbrite.com/mb/click.php") > -1 Then
                e.Cancel = True
                ' Any exception raised here, such as when no form named frmMain is open, is
                ' discarded by the empty Catch.
                Dim frm As belralia.ui.mctl.main.frmMain = Application.OpenForms("frmMain")

                frm.ucContent.tbsContent.SelectedTab = frm.ucContent.tbsWeb
                ' The additional headers must end with CRLF.
                frm.ucContent.ucWeb.wbbHome.Navigate2(surl, Nothing, Nothing, Nothing, "Referer: " & lcurrenturl & vbCrLf)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub wbbBottom_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles wbbBottom.NewWindow

    End Sub
End Class
End Namespace
