Namespace mctl.tv
Public Class ucTVNav
    Friend dsTvChannel As New DataSet

    Private Sub ucTVNav_ContextMenuChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ContextMenuChanged

    End Sub


    Private Sub ucTVNav_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        wbbChannel.Navigate2("http://sdata01.channelhost.example/channel/tv/channel.jsp")

    End Sub

    Private Sub cmdSearchKeyword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub dtgChannel_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub dtgChannel_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub dtgChannel_DataBindingComplete1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)

    End Sub

    ''' <summary>
    ''' Returns an empty string when the input is empty, Nothing, or not valid base64, since each of
    ''' these ends in one of the "" branches. Decoded bytes are read as ASCII, so any byte above 127
    ''' becomes '?'.
    ''' </summary>
    Public Function Base64Decode(ByVal Texte As String) As String

        Try
            If Texte.Length = 0 Then
                Base64Decode = ""
            Else
                Base64Decode = System.Text.Encoding.ASCII.GetString(System.Convert.FromBase64String(Texte))
            End If

        Catch ex As Exception
            Base64Decode = ""
        End Try
    End Function
    Private Sub wbbChannel_BeforeNavigate2(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_BeforeNavigate2Event) Handles wbbChannel.BeforeNavigate2
        Try
            'Check URL is ads
            Dim cleanUrl As String = e.uRL.ToString()
            ' The page shown when the click happens; it becomes the Referer header for the ad
            ' target opened in the web tab.
            Dim refUrl As String = wbbChannel.LocationURL.ToString()

            If cleanUrl.IndexOf("googlesyndication.com/pagead/iclk") > -1 Or cleanUrl.IndexOf("click.adbrite.com/mb/click.php") > -1 Then
                Dim mainForm As belralia.ui.mctl.main.frmMain

                e.cancel = True
                ' Open full URI in the web tab
                mainForm = Application.OpenForms("frmMain")
                mainForm.ucContent.tbsContent.SelectedTab = mainForm.ucContent.tbsWeb
                mainForm.ucContent.ucWeb.wbbHome.Navigate2(e.uRL, Nothing, Nothing, Nothing, "Referer: " & refUrl & vbCrLf)
            ElseIf cleanUrl.IndexOf("channelhost.example") = -1 And (e.pDisp Is wbbChannel.GetOcx() Or cleanUrl.IndexOf("media://") > -1) Then
                Dim mainForm As belralia.ui.mctl.main.frmMain
                Dim startPos As Integer

                mainForm = Application.OpenForms("frmMain")
                startPos = cleanUrl.IndexOf("media://")
                ' Any address off the channel host that the page itself, not a frame of it, opens,
                ' and any media link, never loads here; it goes to the player, decoded or as is.
                e.cancel = True
                If startPos > -1 Then
                    cleanUrl = Base64Decode(cleanUrl.Substring(startPos + 8).TrimEnd("/"c))
                End If

                mainForm.ucContent.ucTV.ucMedia.mpMedia.URL = cleanUrl
                mainForm.ucContent.ucTV.ucMedia.mpMedia.Ctlcontrols.play()

            End If
        Catch ex As Exception
            ' Any exception cancels the navigation rather than letting the page load, for example
            ' when frmMain is not open and mainForm is Nothing.
            e.cancel = True
        End Try
    End Sub

    Private Sub wbbChannel_DocumentComplete(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_DocumentCompleteEvent) Handles wbbChannel.DocumentComplete

    End Sub

    Private Sub wbbChannel_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wbbChannel.Enter

    End Sub

    Private Sub wbbChannel_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles wbbChannel.LocationChanged

    End Sub

    Private Sub wbbChannel_NavigateComplete2(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_NavigateComplete2Event) Handles wbbChannel.NavigateComplete2

    End Sub
End Class
End Namespace
