Namespace mctl.central.web
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uWeb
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uWeb))
        Me.tlbTools = New System.Windows.Forms.ToolStrip()
        Me.tsbBack = New System.Windows.Forms.ToolStripButton()
        Me.tsbNext = New System.Windows.Forms.ToolStripButton()
        Me.tsbHome = New System.Windows.Forms.ToolStripButton()
        Me.tsbUrl = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbBrowser = New System.Windows.Forms.ToolStripButton()
        Me.wbbHome = New AxSHDocVw.AxWebBrowser()
        Me.tlbTools.SuspendLayout()
        CType(Me.wbbHome, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlbTools
        '
        Me.tlbTools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbBack, Me.tsbNext, Me.tsbHome, Me.tsbUrl, Me.ToolStripSeparator1, Me.tsbBrowser})
        Me.tlbTools.Location = New System.Drawing.Point(0, 0)
        Me.tlbTools.Name = "tlbTools"
        Me.tlbTools.Size = New System.Drawing.Size(599, 25)
        Me.tlbTools.TabIndex = 3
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
        'tsbUrl
        '
        Me.tsbUrl.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.tsbUrl.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.AllUrl
        Me.tsbUrl.Name = "tsbUrl"
        Me.tsbUrl.Size = New System.Drawing.Size(300, 25)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbBrowser
        '
        Me.tsbBrowser.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbBrowser.Image = My.Resources.Resources.ENTIRNET
        Me.tsbBrowser.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBrowser.Name = "tsbBrowser"
        Me.tsbBrowser.Size = New System.Drawing.Size(23, 22)
        Me.tsbBrowser.ToolTipText = "Open external browser"
        '
        'wbbHome
        '
        Me.wbbHome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbbHome.Enabled = True
        Me.wbbHome.Location = New System.Drawing.Point(0, 25)
        Me.wbbHome.OcxState = CType(resources.GetObject("wbbHome.OcxState"), System.Windows.Forms.AxHost.State)
        Me.wbbHome.Size = New System.Drawing.Size(599, 449)
        Me.wbbHome.TabIndex = 6
        '
        'uWeb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.wbbHome)
        Me.Controls.Add(Me.tlbTools)
        Me.Name = "uWeb"
        Me.Size = New System.Drawing.Size(599, 474)
        Me.tlbTools.ResumeLayout(False)
        Me.tlbTools.PerformLayout()
        CType(Me.wbbHome, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlbTools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbHome As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbUrl As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbBrowser As System.Windows.Forms.ToolStripButton
    Friend WithEvents wbbHome As AxSHDocVw.AxWebBrowser

End Class
End Namespace
