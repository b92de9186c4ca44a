' Stand-in for Windows Media Player's ActiveX control (AxWMPLib.AxWindowsMediaPlayer, WMPLib), which
' needs COM. It decodes and sounds nothing: URL is the media it holds, Ctlcontrols.play() plays it
' and stop() stops it, and a mouse click raises ClickEvent. It draws its URL, whether it plays and
' whether it is in full screen as plain text.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace WMPLib
Public Interface IWMPControls
    Sub play()
    Sub [stop]()
End Interface
End Namespace

Namespace AxWMPLib
Public Class AxWindowsMediaPlayer
    Inherits Control
    Implements ISupportInitialize

    Private mediaUrl As String
    Private isFullScreen As Boolean
    Private isPlaying As Boolean

    ''' <summary>
    ''' Only ClickEvent is ever raised here; the real control also raises PlayStateChange and others
    ''' as playback changes.
    ''' </summary>
    Public Event AudioLanguageChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_AudioLanguageChangeEvent)
    Public Event Buffering(ByVal sender As Object, ByVal e As _WMPOCXEvents_BufferingEvent)
    Public Event ClickEvent(ByVal sender As Object, ByVal e As _WMPOCXEvents_ClickEvent)
    Public Event CurrentItemChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_CurrentItemChangeEvent)
    Public Event Disconnect(ByVal sender As Object, ByVal e As _WMPOCXEvents_DisconnectEvent)
    Public Event DomainChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_DomainChangeEvent)
    Public Event EndOfStream(ByVal sender As Object, ByVal e As _WMPOCXEvents_EndOfStreamEvent)
    Public Event ErrorEvent(ByVal sender As Object, ByVal e As EventArgs)
    Public Event MediaChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_MediaChangeEvent)
    Public Event MediaError(ByVal sender As Object, ByVal e As _WMPOCXEvents_MediaErrorEvent)
    Public Event NewStream(ByVal sender As Object, ByVal e As EventArgs)
    Public Event OpenStateChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_OpenStateChangeEvent)
    Public Event PlayerReconnect(ByVal sender As Object, ByVal e As EventArgs)
    Public Event PlayStateChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_PlayStateChangeEvent)
    Public Event ScriptCommand(ByVal sender As Object, ByVal e As _WMPOCXEvents_ScriptCommandEvent)
    Public Event StatusChange(ByVal sender As Object, ByVal e As EventArgs)
    Public Event Warning(ByVal sender As Object, ByVal e As _WMPOCXEvents_WarningEvent)

    Public Property OcxState As AxHost.State

    Public ReadOnly Property Ctlcontrols As WMPLib.IWMPControls
        Get
            Return New Controls(Me)
        End Get
    End Property

    Public Property URL As String
        Get
            Return mediaUrl
        End Get
        Set(ByVal value As String)
            ' Setting URL here only stores it, whereas the real control, whose autoStart setting
            ' is on by default, also begins to play the new media.
            mediaUrl = value
            Invalidate()
        End Set
    End Property

    Public Property fullScreen As Boolean
        Get
            Return isFullScreen
        End Get
        Set(ByVal value As Boolean)
            isFullScreen = value
            Invalidate()
        End Set
    End Property

    ''' <summary>Whether the media of URL is playing; what this stand-in draws.</summary>
    Public ReadOnly Property Playing As Boolean
        Get
            Return isPlaying
        End Get
    End Property

    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        ' This event argument carries no button, shift state or position, unlike the real
        ' control's ClickEvent.
        RaiseEvent ClickEvent(Me, New _WMPOCXEvents_ClickEvent())
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim state As String = If(isPlaying, "playing", "stopped") & If(isFullScreen, ", full screen", "")
        TextRenderer.DrawText(e.Graphics, mediaUrl & Environment.NewLine & state, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak Or TextFormatFlags.NoPrefix)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    Private Class Controls
        Implements WMPLib.IWMPControls

        Private ReadOnly player As AxWindowsMediaPlayer

        Public Sub New(ByVal player As AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Sub play() Implements WMPLib.IWMPControls.play
            ' Playback counts as started at once here, while the real control opens the media
            ' asynchronously.
            player.isPlaying = Not String.IsNullOrEmpty(player.mediaUrl)
            player.Invalidate()
        End Sub

        Public Sub [stop]() Implements WMPLib.IWMPControls.stop
            player.isPlaying = False
            player.Invalidate()
        End Sub
    End Class
End Class

Public Class _WMPOCXEvents_AudioLanguageChangeEvent
End Class
Public Class _WMPOCXEvents_BufferingEvent
End Class
Public Class _WMPOCXEvents_ClickEvent
End Class
Public Class _WMPOCXEvents_CurrentItemChangeEvent
End Class
Public Class _WMPOCXEvents_DisconnectEvent
End Class
Public Class _WMPOCXEvents_DomainChangeEvent
End Class
Public Class _WMPOCXEvents_EndOfStreamEvent
End Class
Public Class _WMPOCXEvents_MediaChangeEvent
End Class
Public Class _WMPOCXEvents_MediaErrorEvent
End Class
Public Class _WMPOCXEvents_OpenStateChangeEvent
End Class
Public Class _WMPOCXEvents_PlayStateChangeEvent
End Class
Public Class _WMPOCXEvents_ScriptCommandEvent
End Class
Public Class _WMPOCXEvents_WarningEvent
End Class
End Namespace
