Imports System.Windows.Forms
Namespace mctl.radio
Public Class ucRadioNav

    Private Sub wbbChannel_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)

    End Sub

    Private Sub ucRadioNav_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loading the control opens the channel page; links clicked in that page are then routed
        ' by wbbChannel_BeforeNavigate2.
        wbbChannel.Navigate("http://sdata01.portal.example/channel/radio/channel.jsp")
    End Sub
    Private Sub wbbChannel_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs)
        If e.Url.ToString.IndexOf("media://") > -1 Then
            e.Cancel = True
            Dim frmMain As belralia.ui.mctl.main.frmMain = Application.OpenForms("frmMain")
            Dim strValue As String = e.Url.OriginalString.Replace("media://", "")
            Dim strURL As String = Me.Base64Decode(strValue.TrimEnd("/"))
            frmMain.ucContent.ucRadio.ucMedia.mpMedia.URL = strURL
            frmMain.ucContent.ucRadio.ucMedia.mpMedia.Ctlcontrols.play()
        End If
    End Sub
    ''' <summary>
    ''' Returns "" both for empty input and for text that is not valid Base64, so callers get an
    ''' empty URL instead of an exception; decoded bytes are read as ASCII.
    ''' </summary>
    Public Function Base64Decode(ByVal Texte As String) As String
        Try

            If Texte.Length = 0 Then Return ""

            Return System.Text.Encoding.ASCII.GetString(System.Convert.FromBase64String(Texte))

        Catch ex As Exception

            Return ""

        End Try
    End Function

    Private Sub wbbChannel_BeforeNavigate2(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_BeforeNavigate2Event) Handles wbbChannel.BeforeNavigate2
        Try
            Dim value As String = e.uRL.ToString
            ' The channel page's address is captured here so it can be sent as the Referer header
            ' when the click is reopened in the web tab.
            Dim strReferrer As String = wbbChannel.LocationURL.ToString

            If value.IndexOf("googlesyndication.com/pagead/iclk") > -1 Or value.IndexOf("click.adbrite.com/mb/click.php") > -1 Then

                e.cancel = True

                Dim frmMain As belralia.ui.mctl.main.frmMain = Application.OpenForms("frmMain")
                ' The web tab is selected before navigating so the reopened page is visible.
                frmMain.ucContent.tbsContent.SelectedTab = frmMain.ucContent.tbsWeb
                frmMain.ucContent.ucWeb.wbbHome.Navigate2(e.uRL, , , , "Referer: " & strReferrer & vbCrLf)

            ElseIf value.IndexOf("portal.example") = -1 And (e.pDisp Is wbbChannel.GetOcx() Or value.IndexOf("media://") > -1) Then

                ' Any URL outside portal.example that the page itself, not a frame of it, opens,
                ' and any media link, is treated as a stream: the page never loads it, and the
                ' player plays it.
                Dim frmMain As belralia.ui.mctl.main.frmMain = Application.OpenForms("frmMain")
                Dim iPos As Integer = value.IndexOf("media://")
                e.cancel = True
                If iPos > -1 Then
                    value = Me.Base64Decode(value.Substring(iPos + 8).TrimEnd("/"))
                End If
                frmMain.ucContent.ucRadio.ucMedia.mpMedia.URL = value
                frmMain.ucContent.ucRadio.ucMedia.mpMedia.Ctlcontrols.play()

            End If
        Catch ex As Exception
            ' Any failure, such as frmMain not being open, cancels the navigation, so the channel
            ' page stays where it was.
            e.cancel = True
        End Try
    End Sub

    Private Sub wbbChannel_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles wbbChannel.Enter

    End Sub
End Class
End Namespace
