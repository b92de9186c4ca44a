Namespace mctl.central.radio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRadio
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
        Me.wbbBottom = New System.Windows.Forms.WebBrowser
        Me.spltBottom = New System.Windows.Forms.Splitter
        Me.UcRadioNav1 = New belralia.ui.mctl.radio.ucRadioNav
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.ucMedia = New belralia.ui.uc.mp.ucMedia
        Me.SuspendLayout()
        '
        'wbbBottom
        '
        Me.wbbBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.wbbBottom.Location = New System.Drawing.Point(0, 337)
        Me.wbbBottom.MinimumSize = New System.Drawing.Size(20, 300)
        Me.wbbBottom.Name = "wbbBottom"
        Me.wbbBottom.Size = New System.Drawing.Size(930, 300)
        Me.wbbBottom.TabIndex = 3
        '
        'spltBottom
        '
        Me.spltBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.spltBottom.Location = New System.Drawing.Point(0, 334)
        Me.spltBottom.Name = "spltBottom"
        Me.spltBottom.Size = New System.Drawing.Size(930, 3)
        Me.spltBottom.TabIndex = 4
        Me.spltBottom.TabStop = False
        '
        'UcRadioNav1
        '
        Me.UcRadioNav1.Dock = System.Windows.Forms.DockStyle.Right
        Me.UcRadioNav1.Location = New System.Drawing.Point(510, 0)
        Me.UcRadioNav1.MaximumSize = New System.Drawing.Size(600, 0)
        Me.UcRadioNav1.Name = "UcRadioNav1"
        Me.UcRadioNav1.Size = New System.Drawing.Size(420, 334)
        Me.UcRadioNav1.TabIndex = 7
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Splitter1.Location = New System.Drawing.Point(507, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 334)
        Me.Splitter1.TabIndex = 9
        Me.Splitter1.TabStop = False
        '
        'ucMedia
        '
        Me.ucMedia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucMedia.Location = New System.Drawing.Point(0, 0)
        Me.ucMedia.Name = "ucMedia"
        Me.ucMedia.Size = New System.Drawing.Size(507, 334)
        Me.ucMedia.TabIndex = 10
        '
        'ucRadio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ucMedia)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.UcRadioNav1)
        Me.Controls.Add(Me.spltBottom)
        Me.Controls.Add(Me.wbbBottom)
        Me.Name = "ucRadio"
        Me.Size = New System.Drawing.Size(930, 637)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents wbbBottom As System.Windows.Forms.WebBrowser
    Friend WithEvents spltBottom As System.Windows.Forms.Splitter
    Friend WithEvents UcRadioNav1 As belralia.ui.mctl.radio.ucRadioNav
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents ucMedia As belralia.ui.uc.mp.ucMedia

End Class
End Namespace
