' Main window of the program: on load it reads per-user registry values and shows a registration
' dialog when no registration email is stored. Its menu handlers open an about dialog, switch the
' embedded media player to full screen, scale that player, move the nested ucContent control to
' its home or help tab and load a web page there, or end the process. appDat is a public structure
' that holds the user's name, password and profile settings for use elsewhere.
Namespace mctl.main
''' <summary>
''' Description of frmMain.
''' </summary>
Public Class frmMain
    '-----inicializo estructuras
    Structure strucUser
        Dim username As String
        Dim password As String
        Dim profile As Hashtable 'almacen key/pair de la configuracion
    End Structure

    Structure strucAppDat
        Dim user As strucUser
    End Structure

    '-----a utilizar a lo largo del proyecto, asi no importa donde se me cargue el data
    Public appDat As strucAppDat
    '------------------------------------

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim regUsername As String = CType(Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\eldeto\tubestream", "user.username", Nothing), String)
        ' GetValue returns Nothing both when the value is absent and when the key itself does not
        ' exist, since the default passed here is Nothing.
        Dim regUserCui As String = CType(Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\eldeto\tubestream", "emailreg", Nothing), String)
        ' Only the presence of the value is tested, so any stored registration value, whatever its
        ' content, skips the registration dialog.
        If regUserCui Is Nothing Then
            Dim frmMyfrmRegister As belralia.ui.login.frmRegister = New belralia.ui.login.frmRegister()

            '-----inicio llamas pantalla registro inicial o de bienvenida-----
            frmMyfrmRegister.ShowDialog()
            ' Forms shown with ShowDialog are not disposed when they close, so each modal form
            ' here is disposed explicitly once it returns.
            frmMyfrmRegister.Dispose()
        End If
    End Sub

    '-----------Eventos About
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim frmDia As New belralia.ui.misc.frmAbout
        frmDia.ShowDialog()
        frmDia.Dispose()
    End Sub
    '------------------------------------------------

    '------Eventos Fullscreen
    Private Sub FullscreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullscreenToolStripMenuItem.Click
        ' Any exception from the registry, the dialog or the player is caught and discarded, so a
        ' failure leaves the window unchanged without any message.
        Try
            'compruebo si tengo que preguntar el fullscreen o no
            Dim pregFull As String = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\eldeto\tubestream", "diag.fullscreenwarning.show", "true")
            ' The "true" default only covers a missing value; a missing key still yields Nothing,
            ' and this fallback makes that case ask as well.
            If pregFull Is Nothing Then
                pregFull = "true"
            End If
            'pregunto el fullscreen
            If pregFull.Equals("true") Then
                Dim frmDFullscreenPreg As New belralia.ui.misc.vbox.frmFullscreenWarning
                frmDFullscreenPreg.ShowDialog()
                ' Only an OK result enables full screen; closing or cancelling the warning leaves
                ' the player as it was.
                If frmDFullscreenPreg.DialogResult = Windows.Forms.DialogResult.OK Then
                    ucContent.ucTV.ucMedia.mpMedia.fullScreen = True
                End If
                frmDFullscreenPreg.Dispose()
            Else
                ucContent.ucTV.ucMedia.mpMedia.fullScreen = True
            End If
        Catch ex As Exception
        End Try
    End Sub
    '--------------------------------------------------

    '------Eventos Exit
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        'Finalizo la app
        End
    End Sub
    '----------------------------------------------------

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ConfigToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigToolStripMenuItem.Click

    End Sub

    '------Eventos scaleVideo
    Private Sub ScaleVideoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScaleVideoToolStripMenuItem.Click
        ucContent.ucTV.ucMedia.mpMedia.Scale(New System.Drawing.SizeF(600, 600))
    End Sub
    '----------------------------------------------

    Private Sub TellToYourFriendsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TellToYourFriendsToolStripMenuItem.Click
        Try
            ' The tab is selected before navigating so that the requested page loads in the
            ' browser the user is now looking at.
            ucContent.tbsContent.SelectedTab = ucContent.tbsHome
            ucContent.ucWelcome.wbbHome.Navigate("http://www.tubestream.example/caltemex/v1/tab/welcome/tellfriend.jsp")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the help tab and loads the online help page into its browser, discarding any exception
    ''' as the other navigation handlers do.
    ''' </summary>
    Private Sub WebHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebHelpToolStripMenuItem.Click
        Try
            ucContent.tbsContent.SelectedTab = ucContent.tbsHelp
            ucContent.ucHelp.wbbHelp.Navigate("http://www.tubestream.example/caltemex/v1/tab/help")
        Catch ex As Exception
        End Try
    End Sub

    '------- registro
    Private Sub RegistrationToTubeStreamTvToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationToTubeStreamTvToolStripMenuItem.Click
        Try
            ' Registration reuses the home tab's browser, so it replaces whatever page that tab
            ' was showing.
            ucContent.tbsContent.SelectedTab = ucContent.tbsHome
            ucContent.ucWelcome.wbbHome.Navigate("http://www.tubestream.example/caltemex/v1/tab/welcome/registration.jsp")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ucContent_Load(sender As System.Object, e As System.EventArgs) Handles ucContent.Load

    End Sub
End Class
End Namespace
