Imports belralia.ui.misc

Public Class AboutTests
    <Fact>
    Public Sub HelpAboutOpensModalDialogAndCloses()
        Using main = OpenMain()
            Dim about As frmAbout = Nothing
            Dim wasModal As Boolean
            ' The timer ticks inside the dialog's modal loop, so the dialog is read and closed
            ' from there; PerformClick below returns only after that.
            WhenShown(Of frmAbout)(Sub(f)
                                       about = f
                                       wasModal = f.Modal
                                       f.OK_Button.PerformClick()
                                   End Sub)
            main.AboutToolStripMenuItem.PerformClick()
            Assert.True(wasModal)
            Assert.Equal("Version " & GetType(frmAbout).Assembly.GetName().Version.ToString, about.lblVersion.Text)
            ' Closing a dialog shown with ShowDialog only hides it, so this holds only if the menu
            ' handler disposes the dialog afterwards.
            Assert.True(about.IsDisposed)
            Assert.True(main.Visible)
        End Using
    End Sub
End Class
