Namespace login
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegister
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.wbbRegister = New System.Windows.Forms.WebBrowser
        Me.SuspendLayout()
        '
        'wbbRegister
        '
        Me.wbbRegister.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbbRegister.Location = New System.Drawing.Point(0, 0)
        Me.wbbRegister.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbbRegister.Name = "wbbRegister"
        Me.wbbRegister.Size = New System.Drawing.Size(553, 313)
        Me.wbbRegister.TabIndex = 0
        '
        'frmRegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 313)
        Me.Controls.Add(Me.wbbRegister)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmRegister"
        Me.Text = "Register - TubeStream.Tv"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents wbbRegister As System.Windows.Forms.WebBrowser
End Class
End Namespace
