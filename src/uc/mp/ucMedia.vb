Imports WMPLib

Namespace uc.mp
''' <summary>
''' Hosts the Windows Media Player control, docked to fill this control so the player resizes with
''' it.
''' </summary>
Public Class ucMedia

    ''' <summary>
    ''' Each handler here is attached to the WithEvents field mpMedia by its Handles clause, so
    ''' renaming or replacing that field breaks every one of these bindings at compile time.
    ''' </summary>
    Private Sub mpMedia_AudioLanguageChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_AudioLanguageChangeEvent) Handles mpMedia.AudioLanguageChange

    End Sub

    ''' <summary>
    ''' The event argument carries a Start flag, which is True when buffering begins and False when
    ''' it ends.
    ''' </summary>
    Private Sub mpMedia_Buffering(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_BufferingEvent) Handles mpMedia.Buffering

    End Sub


    Private Sub mpMedia_CausesValidationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mpMedia.CausesValidationChanged

    End Sub

    ''' <summary>
    ''' A click of any mouse button leaves full-screen mode, because e.nButton is never checked. In
    ''' windowed mode a click changes nothing here.
    ''' </summary>
    Private Sub mpMedia_ClickEvent(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_ClickEvent) Handles mpMedia.ClickEvent
        ' Checked first so that fullScreen is only written when the player is really in
        ' full-screen mode.
        If Me.mpMedia.fullScreen Then
            ' After this write fullScreen reads False, so a later click in windowed mode fails the
            ' If and leaves the player untouched.
            Me.mpMedia.fullScreen = False
        End If
    End Sub

    Private Sub mpMedia_ClientSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mpMedia.ClientSizeChanged

    End Sub

    Private Sub mpMedia_ContextMenuStripChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mpMedia.ContextMenuStripChanged

    End Sub

    Private Sub mpMedia_CurrentItemChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_CurrentItemChangeEvent) Handles mpMedia.CurrentItemChange

    End Sub

    Private Sub mpMedia_Disconnect(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_DisconnectEvent) Handles mpMedia.Disconnect

    End Sub

    Private Sub mpMedia_DomainChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_DomainChangeEvent) Handles mpMedia.DomainChange

    End Sub

    Private Sub mpMedia_EndOfStream(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_EndOfStreamEvent) Handles mpMedia.EndOfStream

    End Sub


    Private Sub mpMedia_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles mpMedia.Enter

    End Sub

    ''' <summary>
    ''' ErrorEvent passes only System.EventArgs, so the details of a failure have to be read from
    ''' the player itself rather than from e. MediaError below instead passes the failing media
    ''' object in its argument.
    ''' </summary>
    Private Sub mpMedia_ErrorEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles mpMedia.ErrorEvent

    End Sub

    Private Sub mpMedia_MediaChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaChangeEvent) Handles mpMedia.MediaChange

    End Sub

    Private Sub mpMedia_MediaError(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles mpMedia.MediaError

    End Sub

    Private Sub mpMedia_NewStream(ByVal sender As Object, ByVal e As System.EventArgs) Handles mpMedia.NewStream

    End Sub

    ''' <summary>
    ''' The new open state arrives in e.newState as an integer code. It is reported apart from
    ''' PlayStateChange, so opening media and playing it are followed through two separate events.
    ''' </summary>
    Private Sub mpMedia_OpenStateChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_OpenStateChangeEvent) Handles mpMedia.OpenStateChange

    End Sub

    Private Sub mpMedia_PlayerReconnect(ByVal sender As Object, ByVal e As System.EventArgs) Handles mpMedia.PlayerReconnect

    End Sub

    ''' <summary>
    ''' e.newState holds the new play state as an integer code.
    ''' </summary>
    Private Sub mpMedia_PlayStateChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles mpMedia.PlayStateChange

    End Sub

    Private Sub mpMedia_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles mpMedia.Resize

    End Sub


    Private Sub mpMedia_ScriptCommand(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_ScriptCommandEvent) Handles mpMedia.ScriptCommand

    End Sub

    ''' <summary>
    ''' Like ErrorEvent, StatusChange passes plain EventArgs, so the new status text has to be taken
    ''' from the player's status property.
    ''' </summary>
    Private Sub mpMedia_StatusChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles mpMedia.StatusChange

    End Sub

    ''' <summary>
    ''' The warning's argument carries a warning type, a numeric parameter and a description string.
    ''' </summary>
    Private Sub mpMedia_Warning(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_WarningEvent) Handles mpMedia.Warning

    End Sub
End Class
End Namespace
