Namespace mctl.tv
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTVNav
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucTVNav))
        Me.sptWeb = New System.Windows.Forms.Splitter
        Me.wbbChannel = New AxSHDocVw.AxWebBrowser
        CType(Me.wbbChannel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sptWeb
        '
        Me.sptWeb.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.sptWeb.Location = New System.Drawing.Point(0, 687)
        Me.sptWeb.Name = "sptWeb"
        Me.sptWeb.Size = New System.Drawing.Size(355, 3)
        Me.sptWeb.TabIndex = 3
        Me.sptWeb.TabStop = False
        '
        'wbbChannel
        '
        Me.wbbChannel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbbChannel.Enabled = True
        Me.wbbChannel.Location = New System.Drawing.Point(0, 0)
        Me.wbbChannel.OcxState = CType(resources.GetObject("wbbChannel.OcxState"), System.Windows.Forms.AxHost.State)
        Me.wbbChannel.Size = New System.Drawing.Size(355, 687)
        Me.wbbChannel.TabIndex = 5
        '
        'ucTVNav
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.wbbChannel)
        Me.Controls.Add(Me.sptWeb)
        Me.Name = "ucTVNav"
        Me.Size = New System.Drawing.Size(355, 690)
        CType(Me.wbbChannel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sptWeb As System.Windows.Forms.Splitter
    Friend WithEvents wbbChannel As AxSHDocVw.AxWebBrowser

End Class
End Namespace
