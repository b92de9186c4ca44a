Namespace uc.mp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMedia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMedia))
        Me.mpMedia = New AxWMPLib.AxWindowsMediaPlayer
        CType(Me.mpMedia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mpMedia
        '
        Me.mpMedia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mpMedia.Enabled = True
        Me.mpMedia.Location = New System.Drawing.Point(0, 0)
        Me.mpMedia.Name = "mpMedia"
        Me.mpMedia.OcxState = CType(resources.GetObject("mpMedia.OcxState"), System.Windows.Forms.AxHost.State)
        Me.mpMedia.Size = New System.Drawing.Size(756, 596)
        Me.mpMedia.TabIndex = 0
        '
        'ucMedia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.mpMedia)
        Me.Name = "ucMedia"
        Me.Size = New System.Drawing.Size(756, 596)
        CType(Me.mpMedia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mpMedia As AxWMPLib.AxWindowsMediaPlayer

End Class
End Namespace
