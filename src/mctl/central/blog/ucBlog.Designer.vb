Namespace mctl.central.blog
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBlog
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
        Me.wbbWeb = New System.Windows.Forms.WebBrowser
        Me.tlbTools = New System.Windows.Forms.ToolStrip
        Me.tsbBack = New System.Windows.Forms.ToolStripButton
        Me.tsbNext = New System.Windows.Forms.ToolStripButton
        Me.tsbHome = New System.Windows.Forms.ToolStripButton
        Me.tlbTools.SuspendLayout()
        Me.SuspendLayout()
        '
        'wbbWeb
        '
        Me.wbbWeb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbbWeb.Location = New System.Drawing.Point(0, 0)
        Me.wbbWeb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbbWeb.Name = "wbbWeb"
        Me.wbbWeb.Size = New System.Drawing.Size(707, 571)
        Me.wbbWeb.TabIndex = 0
        '
        'tlbTools
        '
        Me.tlbTools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbBack, Me.tsbNext, Me.tsbHome})
        Me.tlbTools.Location = New System.Drawing.Point(0, 0)
        Me.tlbTools.Name = "tlbTools"
        Me.tlbTools.Size = New System.Drawing.Size(707, 25)
        Me.tlbTools.TabIndex = 4
        Me.tlbTools.Text = "ToolStrip1"
        '
        'tsbBack
        '
        Me.tsbBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbBack.Image = My.Resources.Resources.ARW01LT
        Me.tsbBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBack.Name = "tsbBack"
        Me.tsbBack.Size = New System.Drawing.Size(23, 22)
        Me.tsbBack.ToolTipText = "Back"
        '
        'tsbNext
        '
        Me.tsbNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbNext.Image = My.Resources.Resources.ARW01RT
        Me.tsbNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNext.Name = "tsbNext"
        Me.tsbNext.Size = New System.Drawing.Size(23, 22)
        Me.tsbNext.ToolTipText = "Next"
        '
        'tsbHome
        '
        Me.tsbHome.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbHome.Image = My.Resources.Resources.Home
        Me.tsbHome.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbHome.Name = "tsbHome"
        Me.tsbHome.Size = New System.Drawing.Size(23, 22)
        Me.tsbHome.Text = "ToolStripButton1"
        Me.tsbHome.ToolTipText = "Home"
        '
        'ucBlog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlbTools)
        Me.Controls.Add(Me.wbbWeb)
        Me.Name = "ucBlog"
        Me.Size = New System.Drawing.Size(707, 571)
        Me.tlbTools.ResumeLayout(False)
        Me.tlbTools.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents wbbWeb As System.Windows.Forms.WebBrowser
    Friend WithEvents tlbTools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbHome As System.Windows.Forms.ToolStripButton

End Class
End Namespace
