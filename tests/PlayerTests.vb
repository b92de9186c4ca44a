Imports Microsoft.Win32
Imports belralia.ui.misc.vbox

''' <summary>Full screen and tab switching, on the media player's stand-in.</summary>
Public Class PlayerTests
    <Fact>
    Public Sub FullscreenThenAClickOnThePlayerLeavesIt()
        Using main = OpenMain()
            ' OpenMain does not touch this value, and every test shares the same key, so it is set
            ' here. With "false", the menu goes straight to full screen with no warning dialog.
            Registry.SetValue(UserKey, "diag.fullscreenwarning.show", "false")
            Dim player = main.ucContent.ucTV.ucMedia.mpMedia
            main.FullscreenToolStripMenuItem.PerformClick()
            Assert.True(player.fullScreen)
            ' The click reaches the stub's OnMouseClick, which raises ClickEvent. The app is
            ' expected to leave full screen on that event.
            Raise(player, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Assert.False(player.fullScreen)
        End Using
    End Sub

    <Fact>
    Public Sub FullscreenWarningCancelLeavesItOkEntersAndStoresDoNotAsk()
        Using main = OpenMain()
            Registry.SetValue(UserKey, "diag.fullscreenwarning.show", "true")
            Dim player = main.ucContent.ucTV.ucMedia.mpMedia
            ' The handler is registered before the click because the warning is modal; its timer
            ' acts from inside that dialog's loop.
            WhenShown(Of frmFullscreenWarning)(Sub(w) w.Cancel_Button.PerformClick())
            main.FullscreenToolStripMenuItem.PerformClick()
            Assert.False(player.fullScreen)
            WhenShown(Of frmFullscreenWarning)(Sub(w)
                                                   w.chkDonotDisplayAgain.Checked = True
                                                   w.OK_Button.PerformClick()
                                               End Sub)
            main.FullscreenToolStripMenuItem.PerformClick()
            Assert.True(player.fullScreen)
            Assert.Equal("false", Registry.GetValue(UserKey, "diag.fullscreenwarning.show", Nothing))
        End Using
    End Sub

    <Fact>
    Public Sub LeavingTheTvTabStopsThePlayerAndComingBackPlaysIt()
        Using main = OpenMain()
            Dim content = main.ucContent
            Dim player = content.ucTV.ucMedia.mpMedia
            content.tbsContent.SelectedTab = content.tbsTV
            ' A stream address outside the channel host goes to the player, as in
            ' ChannelListTests, so playback starts here.
            content.ucTV.UcTVNav1.wbbChannel.Navigate("http://stream.example/live.asx")
            Assert.True(player.Playing)
            content.tbsContent.SelectedTab = content.tbsBlog
            Assert.False(player.Playing)
            ' Blog and Web have no Tag.
            content.tbsContent.SelectedTab = content.tbsWeb
            ' TV is reached from Web rather than straight from Blog, so play must resume whichever
            ' untagged tab was left last.
            content.tbsContent.SelectedTab = content.tbsTV
            Assert.True(player.Playing)
        End Using
    End Sub
End Class
