' Warning dialog that loads its message into an embedded browser, reports OK or Cancel through
' DialogResult, and on OK may store a per-user registry flag so the warning is not shown again.
Namespace misc.vbox
Public Class frmFullscreenWarning

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' The opt-out is saved only on OK; Cancel never writes it, so the warning stays enabled.
        If chkDonotDisplayAgain.Checked Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\eldeto\tubestream", "diag.fullscreenwarning.show", "false", Microsoft.Win32.RegistryValueKind.String)
        End If
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmFullscreenWarning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The message is fetched remotely each time the form loads.
        Me.wbbDiag.Navigate("http://www.videoportal.example/softress/v1/diag/fullscreenwarning.jsp")
    End Sub

    Private Sub wbbDiag_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wbbDiag.DocumentCompleted

    End Sub

End Class
End Namespace
