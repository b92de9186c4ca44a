' Stand-in for Internet Explorer's ActiveX browser control (AxSHDocVw.AxWebBrowser), which needs
' COM. It fetches and renders nothing: each navigation raises BeforeNavigate2 first; unless that is
' cancelled, the address becomes LocationURL, joins the history, and NavigateComplete2 then
' DocumentComplete are raised. A navigation with a TargetFrameName stands for a frame of the page:
' its events carry the frame's own pDisp, not the control's, and the page's address stays. It draws
' the address it is at as plain text.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace AxSHDocVw
Public Class AxWebBrowser
    Inherits Control
    Implements ISupportInitialize

    Private ReadOnly history As New List(Of String)
    Private position As Integer = -1

    Public Event BeforeNavigate2(ByVal sender As Object, ByVal e As DWebBrowserEvents2_BeforeNavigate2Event)
    Public Event NavigateComplete2(ByVal sender As Object, ByVal e As DWebBrowserEvents2_NavigateComplete2Event)
    Public Event DocumentComplete(ByVal sender As Object, ByVal e As DWebBrowserEvents2_DocumentCompleteEvent)
    ' Raised by nothing here: no page is fetched, so none fails to load.
    Public Event NavigateError(ByVal sender As Object, ByVal e As DWebBrowserEvents2_NavigateErrorEvent)

    Public Property OcxState As AxHost.State

    Public ReadOnly Property LocationURL As String
        Get
            If position < 0 Then Return ""
            Return history(position)
        End Get
    End Property

    Public Sub Navigate(ByVal URL As String)
        Navigate2(URL)
    End Sub

    ''' <summary>The object that the events of the page itself, not of its frames, carry as pDisp.</summary>
    Public Function GetOcx() As Object
        Return Me
    End Function

    Public Sub Navigate2(ByRef URL As Object, Optional ByRef Flags As Object = Nothing, Optional ByRef TargetFrameName As Object = Nothing, Optional ByRef PostData As Object = Nothing, Optional ByRef Headers As Object = Nothing)
        Dim address As String = URL.ToString
        Dim frame As Object = If(TargetFrameName Is Nothing, Me, TargetFrameName)
        Dim e As New DWebBrowserEvents2_BeforeNavigate2Event(frame, address, Headers)
        RaiseEvent BeforeNavigate2(Me, e)
        If e.cancel Then Return
        If frame IsNot Me Then
            RaiseEvent DocumentComplete(Me, New DWebBrowserEvents2_DocumentCompleteEvent(frame, address))
            Return
        End If
        history.RemoveRange(position + 1, history.Count - position - 1)
        history.Add(address)
        position = history.Count - 1
        Arrive()
    End Sub

    Public Sub GoBack()
        If position < 1 Then Throw New InvalidOperationException("There is no earlier page.")
        position -= 1
        Arrive()
    End Sub

    Public Sub GoForward()
        If position >= history.Count - 1 Then Throw New InvalidOperationException("There is no later page.")
        position += 1
        Arrive()
    End Sub

    Private Sub Arrive()
        Invalidate()
        RaiseEvent NavigateComplete2(Me, New DWebBrowserEvents2_NavigateComplete2Event(LocationURL))
        RaiseEvent DocumentComplete(Me, New DWebBrowserEvents2_DocumentCompleteEvent(Me, LocationURL))
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        TextRenderer.DrawText(e.Graphics, LocationURL, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak Or TextFormatFlags.NoPrefix)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class DWebBrowserEvents2_BeforeNavigate2Event
    Public pDisp As Object
    Public uRL As Object
    Public headers As Object
    Public cancel As Boolean

    Public Sub New(ByVal pDisp As Object, ByVal uRL As Object, ByVal headers As Object)
        Me.pDisp = pDisp
        Me.uRL = uRL
        Me.headers = headers
    End Sub
End Class

Public Class DWebBrowserEvents2_NavigateComplete2Event
    Public uRL As Object

    Public Sub New(ByVal uRL As Object)
        Me.uRL = uRL
    End Sub
End Class

Public Class DWebBrowserEvents2_DocumentCompleteEvent
    Public pDisp As Object
    Public uRL As Object

    Public Sub New(ByVal pDisp As Object, ByVal uRL As Object)
        Me.pDisp = pDisp
        Me.uRL = uRL
    End Sub
End Class

Public Class DWebBrowserEvents2_NavigateErrorEvent
    Public uRL As Object
    Public cancel As Boolean
End Class
End Namespace
