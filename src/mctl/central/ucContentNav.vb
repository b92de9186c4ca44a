' Hides five content tabs when the control loads and pauses or resumes the TV player as the user
' moves between tabs. Tab pages are matched by their Tag, and the Tag of the page being entered is
' kept in currentTab for the next switch.
Imports System.Data.SqlClient
Imports belralia.componentkit
Namespace mctl.central
Partial Public Class ucContentNav
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Holds the Tag of the tab last selected and starts as "home"; only the value "tv" changes
    ''' behaviour.
    ''' </summary>
    Friend currentTab As String = "home"

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ucContentNav_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Removed pages leave the tab strip, but they remain fields of this control.
        tbsContent.TabPages.Remove(tbsMedialib)
        tbsContent.TabPages.Remove(tbsBook)
        tbsContent.TabPages.Remove(tbsMusicSearch)
        tbsContent.TabPages.Remove(tbsSponsoredcontent)
        tbsContent.TabPages.Remove(tbsVideoSearch)
    End Sub

    Private Sub ucWelcome_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucWelcome.Load

    End Sub

    Private Sub ucTV_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucTV.Load

    End Sub

    Private Sub tbsContent_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tbsContent.Selected

    End Sub

    Private Sub tbsContent_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tbsContent.Selecting
        Try
            ' Leaving the TV tab stops playback, and any exception from the player chain is
            ' swallowed.
            If currentTab.Equals("tv") Then
                ucTV.ucMedia.mpMedia.Ctlcontrols.stop()
            End If
        Catch ex As Exception
        End Try
        Try
            If e.TabPage.Tag.Equals("tv") Then
                If Not ucTV.ucMedia.mpMedia.URL Is Nothing Then
                    ucTV.ucMedia.mpMedia.Ctlcontrols.play()
                End If
            End If
        Catch ex As Exception
        End Try
        ' Set only after both checks, so the stop test above always sees the tab being left.
        currentTab = e.TabPage.Tag
    End Sub

    Private Sub tbsContent_TabIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbsContent.TabIndexChanged

    End Sub
End Class
End Namespace
