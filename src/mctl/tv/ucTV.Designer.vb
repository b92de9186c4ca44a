Namespace mctl.tv
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTV
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.stbVideo = New System.Windows.Forms.StatusStrip
        Me.stblVideoHomepage = New System.Windows.Forms.ToolStripStatusLabel
        Me.stblVideoStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.stblVideoQuality = New System.Windows.Forms.ToolStripStatusLabel
        Me.stblVideoSoundQuality = New System.Windows.Forms.ToolStripStatusLabel
        Me.wbbBottom = New System.Windows.Forms.WebBrowser
        Me.pnlMedia = New System.Windows.Forms.Panel
        Me.ucMedia = New belralia.ui.uc.mp.ucMedia
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.UcTVNav1 = New belralia.ui.mctl.tv.ucTVNav
        Me.splWeb = New System.Windows.Forms.Splitter
        Me.stbVideo.SuspendLayout()
        Me.pnlMedia.SuspendLayout()
        Me.SuspendLayout()
        '
        'stbVideo
        '
        Me.stbVideo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stblVideoHomepage, Me.stblVideoStatus, Me.stblVideoQuality, Me.stblVideoSoundQuality})
        Me.stbVideo.Location = New System.Drawing.Point(0, 524)
        Me.stbVideo.Name = "stbVideo"
        Me.stbVideo.Size = New System.Drawing.Size(461, 22)
        Me.stbVideo.TabIndex = 3
        Me.stbVideo.Text = "stbStatus"
        Me.stbVideo.Visible = False
        '
        'stblVideoHomepage
        '
        Me.stblVideoHomepage.IsLink = True
        Me.stblVideoHomepage.Name = "stblVideoHomepage"
        Me.stblVideoHomepage.Size = New System.Drawing.Size(242, 17)
        Me.stblVideoHomepage.Spring = True
        Me.stblVideoHomepage.Text = "http://www.videoportal.example"
        Me.stblVideoHomepage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stblVideoStatus
        '
        Me.stblVideoStatus.Name = "stblVideoStatus"
        Me.stblVideoStatus.Size = New System.Drawing.Size(86, 17)
        Me.stblVideoStatus.Text = "Status: no video"
        '
        'stblVideoQuality
        '
        Me.stblVideoQuality.Name = "stblVideoQuality"
        Me.stblVideoQuality.Size = New System.Drawing.Size(118, 17)
        Me.stblVideoQuality.Text = "Quality video: no video"
        '
        'stblVideoSoundQuality
        '
        Me.stblVideoSoundQuality.Name = "stblVideoSoundQuality"
        Me.stblVideoSoundQuality.Size = New System.Drawing.Size(122, 13)
        Me.stblVideoSoundQuality.Text = "Sound Quality: no video"
        '
        'wbbBottom
        '
        Me.wbbBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.wbbBottom.Location = New System.Drawing.Point(0, 396)
        Me.wbbBottom.MinimumSize = New System.Drawing.Size(20, 150)
        Me.wbbBottom.Name = "wbbBottom"
        Me.wbbBottom.Size = New System.Drawing.Size(694, 150)
        Me.wbbBottom.TabIndex = 4
        '
        'pnlMedia
        '
        Me.pnlMedia.Controls.Add(Me.ucMedia)
        Me.pnlMedia.Controls.Add(Me.Splitter1)
        Me.pnlMedia.Controls.Add(Me.UcTVNav1)
        Me.pnlMedia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMedia.Location = New System.Drawing.Point(0, 0)
        Me.pnlMedia.Name = "pnlMedia"
        Me.pnlMedia.Size = New System.Drawing.Size(694, 396)
        Me.pnlMedia.TabIndex = 5
        '
        'ucMedia
        '
        Me.ucMedia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucMedia.Location = New System.Drawing.Point(0, 0)
        Me.ucMedia.Name = "ucMedia"
        Me.ucMedia.Size = New System.Drawing.Size(255, 396)
        Me.ucMedia.TabIndex = 8
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Splitter1.Location = New System.Drawing.Point(255, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(9, 396)
        Me.Splitter1.TabIndex = 2
        Me.Splitter1.TabStop = False
        '
        'UcTVNav1
        '
        Me.UcTVNav1.Dock = System.Windows.Forms.DockStyle.Right
        Me.UcTVNav1.Location = New System.Drawing.Point(264, 0)
        Me.UcTVNav1.MinimumSize = New System.Drawing.Size(300, 0)
        Me.UcTVNav1.Name = "UcTVNav1"
        Me.UcTVNav1.Size = New System.Drawing.Size(430, 396)
        Me.UcTVNav1.TabIndex = 1
        '
        'splWeb
        '
        Me.splWeb.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.splWeb.Location = New System.Drawing.Point(0, 393)
        Me.splWeb.Name = "splWeb"
        Me.splWeb.Size = New System.Drawing.Size(694, 3)
        Me.splWeb.TabIndex = 6
        Me.splWeb.TabStop = False
        '
        'ucTV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.splWeb)
        Me.Controls.Add(Me.pnlMedia)
        Me.Controls.Add(Me.wbbBottom)
        Me.Controls.Add(Me.stbVideo)
        Me.Name = "ucTV"
        Me.Size = New System.Drawing.Size(694, 546)
        Me.stbVideo.ResumeLayout(False)
        Me.stbVideo.PerformLayout()
        Me.pnlMedia.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents stbVideo As System.Windows.Forms.StatusStrip
    Friend WithEvents wbbBottom As System.Windows.Forms.WebBrowser
    Friend WithEvents pnlMedia As System.Windows.Forms.Panel
    Friend WithEvents splWeb As System.Windows.Forms.Splitter
    Friend WithEvents stblVideoStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stblVideoQuality As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stblVideoSoundQuality As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stblVideoHomepage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents UcTVNav1 As belralia.ui.mctl.tv.ucTVNav
    Friend WithEvents ucMedia As belralia.ui.uc.mp.ucMedia
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter

End Class
End Namespace
