Imports Microsoft.Win32
Imports belralia.ui.login
Imports belralia.ui.mctl.main

Public Class RegistrationTests
    <Fact>
    Public Sub WithoutEmailregRegisterComesFirstAndRetryKeepsIt()
        ' DeleteValue with False does not fail when the value is absent. OpenMain is not used
        ' because it would write emailreg back.
        Using key = Registry.CurrentUser.CreateSubKey("Software\eldeto\tubestream")
            key.DeleteValue("emailreg", False)
        End Using
        Using main As frmMain = NewMain()
            Dim mainShown As Boolean
            Dim shownBeforeMain As Boolean? = Nothing
            Dim openAfterRetry As Boolean
            AddHandler main.Shown, Sub() mainShown = True
            WhenShown(Of frmRegister)(Sub(register)
                                          shownBeforeMain = Not mainShown
                                          ' The inner wait looks for a form titled "Registration"
                                          ' shown when the register form is closed, and answers it
                                          ' with Retry.
                                          WhenShown(Of Form)(Sub(box)
                                                                 box.DialogResult = DialogResult.Retry
                                                             End Sub, "Registration")
                                          register.Close()
                                          ' With Retry, the register form must still be visible
                                          ' after Close.
                                          openAfterRetry = register.Visible
                                          ' What the register page's success leaves behind.
                                          register.Username = "tester@example.com"
                                          ' The inner timer disposed itself on its first tick, so
                                          ' nothing would answer if this Close prompted again.
                                          register.Close()
                                      End Sub)
            main.Show()
            Assert.True(shownBeforeMain)
            Assert.True(openAfterRetry)
        End Using
    End Sub

    <Fact>
    Public Sub AnyStoredEmailregEvenEmptySkipsRegister()
        ' An empty value is stored on purpose: the value's presence alone is expected to skip
        ' registration.
        Registry.SetValue(UserKey, "emailreg", "")
        Dim registerShown As Boolean
        ' The Using disposes the timer, so it cannot act on a register form in a later test if it
        ' never fired here.
        Using watch = WhenShown(Of frmRegister)(Sub(register)
                                                    registerShown = True
                                                    register.Username = "tester@example.com"
                                                    register.Close()
                                                End Sub)
            Using main As frmMain = NewMain()
                main.Show()
                Assert.False(registerShown)
            End Using
        End Using
    End Sub
End Class
