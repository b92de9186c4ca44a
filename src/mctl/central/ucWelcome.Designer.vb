Namespace mctl.central
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWelcome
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucWelcome))
        Me.stbStatus = New System.Windows.Forms.StatusStrip
        Me.stblTVChannel = New System.Windows.Forms.ToolStripStatusLabel
        Me.stblRadio = New System.Windows.Forms.ToolStripStatusLabel
        Me.tlbTools = New System.Windows.Forms.ToolStrip
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.wbbHome = New System.Windows.Forms.WebBrowser
        Me.tsbBack = New System.Windows.Forms.ToolStripButton
        Me.tsbNext = New System.Windows.Forms.ToolStripButton
        Me.tsbHome = New System.Windows.Forms.ToolStripButton
        Me.stbStatus.SuspendLayout()
        Me.tlbTools.SuspendLayout()
        Me.SuspendLayout()
        '
        'stbStatus
        '
        Me.stbStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stblTVChannel, Me.stblRadio})
        Me.stbStatus.Location = New System.Drawing.Point(0, 563)
        Me.stbStatus.Name = "stbStatus"
        Me.stbStatus.Size = New System.Drawing.Size(753, 22)
        Me.stbStatus.TabIndex = 0
        Me.stbStatus.Text = "StatusStrip1"
        '
        'stblTVChannel
        '
        Me.stblTVChannel.Name = "stblTVChannel"
        Me.stblTVChannel.Size = New System.Drawing.Size(77, 17)
        Me.stblTVChannel.Text = "TV channels: 0"
        '
        'stblRadio
        '
        Me.stblRadio.Name = "stblRadio"
        Me.stblRadio.Size = New System.Drawing.Size(92, 17)
        Me.stblRadio.Text = "Radio channels: 0"
        '
        'tlbTools
        '
        Me.tlbTools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbBack, Me.tsbNext, Me.tsbHome})
        Me.tlbTools.Location = New System.Drawing.Point(0, 0)
        Me.tlbTools.Name = "tlbTools"
        Me.tlbTools.Size = New System.Drawing.Size(753, 25)
        Me.tlbTools.TabIndex = 2
        Me.tlbTools.Text = "ToolStrip1"
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "ARW01LT.ICO")
        Me.imgList.Images.SetKeyName(1, "ARW01RT.ICO")
        Me.imgList.Images.SetKeyName(2, "Home.ico")
        '
        'wbbHome
        '
        Me.wbbHome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbbHome.Location = New System.Drawing.Point(0, 25)
        Me.wbbHome.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbbHome.Name = "wbbHome"
        Me.wbbHome.Size = New System.Drawing.Size(753, 538)
        Me.wbbHome.TabIndex = 3
        '
        'tsbBack
        '
        Me.tsbBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbBack.Image = Global.belralia.ui.My.Resources.Resources.ARW01LT
        Me.tsbBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBack.Name = "tsbBack"
        Me.tsbBack.Size = New System.Drawing.Size(23, 22)
        Me.tsbBack.ToolTipText = "Back"
        '
        'tsbNext
        '
        Me.tsbNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbNext.Image = Global.belralia.ui.My.Resources.Resources.ARW01RT
        Me.tsbNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNext.Name = "tsbNext"
        Me.tsbNext.Size = New System.Drawing.Size(23, 22)
        Me.tsbNext.ToolTipText = "Next"
        '
        'tsbHome
        '
        Me.tsbHome.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbHome.Image = Global.belralia.ui.My.Resources.Resources.Home
        Me.tsbHome.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbHome.Name = "tsbHome"
        Me.tsbHome.Size = New System.Drawing.Size(23, 22)
        Me.tsbHome.Text = "ToolStripButton1"
        Me.tsbHome.ToolTipText = "Home"
        '
        'ucWelcome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.wbbHome)
        Me.Controls.Add(Me.tlbTools)
        Me.Controls.Add(Me.stbStatus)
        Me.Name = "ucWelcome"
        Me.Size = New System.Drawing.Size(753, 585)
        Me.stbStatus.ResumeLayout(False)
        Me.stbStatus.PerformLayout()
        Me.tlbTools.ResumeLayout(False)
        Me.tlbTools.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents stbStatus As System.Windows.Forms.StatusStrip
    Friend WithEvents stblTVChannel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stblRadio As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tlbTools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbHome As System.Windows.Forms.ToolStripButton
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents wbbHome As System.Windows.Forms.WebBrowser

End Class

End Namespace
