Namespace mctl.central.videosearch
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVideoSearch
    Inherits System.Windows.Forms.UserControl

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.wbbVideo = New System.Windows.Forms.WebBrowser
    Me.SuspendLayout()
    '
    'wbbVideo
    '
    Me.wbbVideo.Dock = System.Windows.Forms.DockStyle.Fill
    Me.wbbVideo.Location = New System.Drawing.Point(0, 0)
    Me.wbbVideo.MinimumSize = New System.Drawing.Size(20, 20)
    Me.wbbVideo.Name = "wbbVideo"
    Me.wbbVideo.Size = New System.Drawing.Size(1023, 744)
    Me.wbbVideo.TabIndex = 0
    '
    'ucVideoSearch
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.wbbVideo)
    Me.Name = "ucVideoSearch"
    Me.Size = New System.Drawing.Size(1023, 744)
    Me.ResumeLayout(False)

End Sub
    Friend WithEvents wbbVideo As System.Windows.Forms.WebBrowser

End Class
End Namespace
