Namespace mctl.radio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRadioNav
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucRadioNav))
        Me.wbbChannel = New AxSHDocVw.AxWebBrowser
        CType(Me.wbbChannel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'wbbChannel
        '
        Me.wbbChannel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbbChannel.Enabled = True
        Me.wbbChannel.Location = New System.Drawing.Point(0, 0)
        Me.wbbChannel.OcxState = CType(resources.GetObject("wbbChannel.OcxState"), System.Windows.Forms.AxHost.State)
        Me.wbbChannel.Size = New System.Drawing.Size(416, 532)
        Me.wbbChannel.TabIndex = 6
        '
        'ucRadioNav
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.wbbChannel)
        Me.Name = "ucRadioNav"
        Me.Size = New System.Drawing.Size(416, 532)
        CType(Me.wbbChannel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents wbbChannel As AxSHDocVw.AxWebBrowser

End Class
End Namespace
