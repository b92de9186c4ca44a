' A user control that loads a page into its bottom browser when the control loads, and diverts
' that browser's ad-click links into the main form's web tab. Navigations whose URL contains
' either of two ad-click patterns are cancelled here and reopened in the web tab's browser, with
' the page being left sent as the Referer. Clicking the status label opens its text externally
' when it is an http link.
Imports System.Windows.Forms

Namespace mctl.tv
Public Class ucTV

    Private Sub ucTV_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        wbbBottom.Navigate("http://www.videoportal.example/app/v1/tab/tv/bottom")
    End Sub


    Private Sub ucMedia_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wbbBottom.DocumentCompleted

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ucMedia.mpMedia.URL = "http://www.radio-canada.ca/util/endirect/rdidirect.asx"
            ucMedia.mpMedia.Ctlcontrols.play()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub stblVideoHomepage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles stblVideoHomepage.Click
        Try
            If stblVideoHomepage.Text.IndexOf("http://") = 0 Then
                System.Diagnostics.Process.Start(stblVideoHomepage.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub UcTVNav1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcTVNav1.Load

    End Sub

    Private Sub ucMedia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ucMedia.Load

    End Sub

    Private Sub wbbBottom_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles wbbBottom.Navigated

    End Sub

    Private Sub wbbBottom_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles wbbBottom.Navigating
        Try
            Dim sURL As String = e.Url.ToString
            ' The browser's Url is still the page being left, so it becomes the Referer.
            Dim sReferer As String = wbbBottom.Url.ToString
            Dim frmMain As main.frmMain = Application.OpenForms.Item("frmMain")

            If sURL.IndexOf("googlesyndication.com/pagead/iclk") > -1 Or sURL.IndexOf("click.adbrite.com/mb/click.php") > -1 Then
                ' Cancel is set before the main form is used, so if "frmMain" isn't open the click
                ' is dropped and the swallowed error opens nothing.
                e.Cancel = True
                frmMain.ucContent.tbsContent.SelectedTab = frmMain.ucContent.tbsWeb
                ' The extra header string must end with vbCrLf for the Referer line to be well
                ' formed.
                frmMain.ucContent.ucWeb.wbbHome.Navigate2(sURL, Nothing, Nothing, Nothing, "Referer: " & sReferer & vbCrLf)

            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub wbbBottom_NewWindow(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles wbbBottom.NewWindow

    End Sub

End Class
End Namespace
