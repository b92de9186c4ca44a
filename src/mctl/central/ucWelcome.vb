Imports System.Windows.Forms
Namespace mctl.central
Public Class ucWelcome

    Private Sub wbbHome_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)

    End Sub

    Private Sub ucWelcome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This first navigation also passes through wbbHome_Navigating, where the portal prefix
        ' lets it load in place.
        wbbHome.Navigate("http://www.portal.example/app/v1/tab/welcome/")
    End Sub

    Public Event Nav(ByRef Url As String, ByRef Cancel As Boolean)
    Private Sub wbbHome_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles wbbHome.Navigating
        Dim blnCancel As Boolean = False
        Dim strURL As String = e.Url.ToString
        ' This is looked up by name. If no form named frmMain is open, it is Nothing and the tab
        ' calls below fail inside the Try.
        Dim frmMain As belralia.ui.mctl.main.frmMain = Application.OpenForms("frmMain")
        ' The empty Catch swallows every failure, so whether the page still loads depends on
        ' whether e.Cancel was set before the throw.
        Try
            If e.Url.ToString.IndexOf("nav://") > -1 Then
                Select Case e.Url.ToString
                    Case "nav://tv/"
                        frmMain.ucContent.tbsContent.SelectedTab = frmMain.ucContent.tbsTV
                    Case "nav://radio/"
                        frmMain.ucContent.tbsContent.SelectedTab = frmMain.ucContent.tbsRadio
                    Case "nav://help/"
                        frmMain.ucContent.tbsContent.SelectedTab = frmMain.ucContent.tbsHelp
                    Case "nav://shop/"
                        frmMain.ucContent.tbsContent.SelectedTab = frmMain.ucContent.tbsBuy
                    Case "nav://web/"
                        frmMain.ucContent.tbsContent.SelectedTab = frmMain.ucContent.tbsWeb
                    Case "nav://blog/"
                        frmMain.ucContent.tbsContent.SelectedTab = frmMain.ucContent.tbsBlog
                End Select
                ' Cancel and leave here so the checks below never see a nav link.
                e.Cancel = True
                Exit Sub
            ElseIf e.Url.ToString.IndexOf("googlesyndication.com/pagead/iclk") > -1 Or e.Url.ToString.IndexOf("click.adbrite.com") > -1 Then
                e.Cancel = True
                frmMain = Application.OpenForms("frmMain")
                frmMain.ucContent.tbsContent.SelectedTab = frmMain.ucContent.tbsWeb
                ' The welcome page's address is passed as the Referer header.
                frmMain.ucContent.ucWeb.wbbHome.Navigate2(e.Url, , , , "Referer: " & wbbHome.Url.ToString & vbCrLf)
            ElseIf e.Url.ToString.IndexOf("http://www.portal.example/app/") = -1 And e.Url.ToString.IndexOf("http://www.google.com/custom?") = -1 Then
                ' This branch is reached only when the address contains neither the portal prefix
                ' nor the custom-search prefix, so external links leave this control.
                e.Cancel = True
                frmMain.ucContent.tbsContent.SelectedTab = frmMain.ucContent.tbsWeb
                ' Unlike the ad branch, this navigation sends no Referer header.
                frmMain.ucContent.ucWeb.wbbHome.Navigate(e.Url.ToString)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub wbbHome_DocumentCompleted_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wbbHome.DocumentCompleted

    End Sub

    ''' <summary>
    ''' Browser errors are ignored, so a toolbar click never raises.
    ''' </summary>
    Private Sub tsbBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbBack.Click
        Try
            wbbHome.GoBack()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tsbNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNext.Click
        Try
            ' GoForward returns False instead of navigating when there is no forward history.
            wbbHome.GoForward()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tsbHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbHome.Click
        Try
            ' This must stay the same address that the Load handler opens.
            wbbHome.Navigate("http://www.portal.example/app/v1/tab/welcome/")
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
