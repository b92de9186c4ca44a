Imports Microsoft.Win32

Namespace login
Public Class frmRegister
    ''' <summary>
    ''' Username holds the sentinel "default" until a successful registration page replaces it, and
    ''' FormClosing reads that sentinel as "not yet registered".
    ''' </summary>
    Friend Username As String = "default"
    Friend Password As String = ""

    Private Sub frmRegister_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt appears only while Username is still the sentinel and the close reason is
        ' UserClosing.
        If Username.Equals("default") AndAlso e.CloseReason = CloseReason.UserClosing Then
            ' Choosing Cancel ends the whole process with End, not just this form; choosing Retry
            ' falls through to e.Cancel so the registration page stays open.
            If MsgBox("You must register before using this software." & ControlChars.NewLine & "Please click RETRY to Register" & ControlChars.NewLine & "CANCEL will EXIT the software" & ControlChars.NewLine & ControlChars.NewLine & "Thank you", MsgBoxStyle.RetryCancel, "Registration") = MsgBoxResult.Cancel Then
                End
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmRegister_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The embedded browser opens the registration form as soon as the form loads, and every
        ' later step is driven by its DocumentCompleted event.
        Me.wbbRegister.Navigate("http://www.streamportal.example/softress/v1/form/register")
    End Sub

    Private Sub wbbRegister_DocumentCompleted(sender As Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wbbRegister.DocumentCompleted
        Try
            ' A page title containing "success" marks a finished registration; any other page
            ' leaves the form open.
            If (wbbRegister.DocumentTitle.IndexOf("success") > -1) Then
                Dim pos As Integer = wbbRegister.DocumentTitle.IndexOf("/")
                ' The check pos > 0 skips the username step both when no slash exists (IndexOf
                ' gives -1) and when the slash is the first character.
                If pos > 0 Then
                    Username = wbbRegister.DocumentTitle.Substring(pos).Trim
                    ' The value is stored as a string named "emailreg" under the current user's
                    ' registry hive.
                    Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\eldeto\tubestream", "emailreg", Username, RegistryValueKind.String)
                End If
                Me.Close()
            End If
        Catch ex As Exception
            ' Any exception while reading the title or writing the registry also closes the form.
            Me.Close()
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub
End Class
End Namespace
