Namespace mctl.ctrbar
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMainNav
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
        Me.tbsNav = New System.Windows.Forms.TabControl
        Me.tbsTV = New System.Windows.Forms.TabPage
        Me.tbsRadio = New System.Windows.Forms.TabPage
        Me.tbsMP3Search = New System.Windows.Forms.TabPage
        Me.tbsVideoSearch = New System.Windows.Forms.TabPage
        Me.tbsBooks = New System.Windows.Forms.TabPage
        Me.tbsWhatNew = New System.Windows.Forms.TabPage
        Me.tabTV = New belralia.ui.mctl.tv.ucTVNav
        Me.tbsNav.SuspendLayout()
        Me.tbsTV.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbsNav
        '
        Me.tbsNav.Controls.Add(Me.tbsTV)
        Me.tbsNav.Controls.Add(Me.tbsRadio)
        Me.tbsNav.Controls.Add(Me.tbsMP3Search)
        Me.tbsNav.Controls.Add(Me.tbsVideoSearch)
        Me.tbsNav.Controls.Add(Me.tbsBooks)
        Me.tbsNav.Controls.Add(Me.tbsWhatNew)
        Me.tbsNav.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbsNav.HotTrack = True
        Me.tbsNav.Location = New System.Drawing.Point(0, 0)
        Me.tbsNav.Name = "tbsNav"
        Me.tbsNav.SelectedIndex = 0
        Me.tbsNav.Size = New System.Drawing.Size(982, 569)
        Me.tbsNav.TabIndex = 0
        '
        'tbsTV
        '
        Me.tbsTV.Controls.Add(Me.tabTV)
        Me.tbsTV.Location = New System.Drawing.Point(4, 22)
        Me.tbsTV.Name = "tbsTV"
        Me.tbsTV.Padding = New System.Windows.Forms.Padding(3)
        Me.tbsTV.Size = New System.Drawing.Size(974, 543)
        Me.tbsTV.TabIndex = 0
        Me.tbsTV.Text = "TV && Video stream"
        Me.tbsTV.UseVisualStyleBackColor = True
        '
        'tbsRadio
        '
        Me.tbsRadio.Location = New System.Drawing.Point(4, 22)
        Me.tbsRadio.Name = "tbsRadio"
        Me.tbsRadio.Padding = New System.Windows.Forms.Padding(3)
        Me.tbsRadio.Size = New System.Drawing.Size(339, 543)
        Me.tbsRadio.TabIndex = 1
        Me.tbsRadio.Text = "Radio"
        Me.tbsRadio.UseVisualStyleBackColor = True
        '
        'tbsMP3Search
        '
        Me.tbsMP3Search.Location = New System.Drawing.Point(4, 22)
        Me.tbsMP3Search.Name = "tbsMP3Search"
        Me.tbsMP3Search.Size = New System.Drawing.Size(339, 543)
        Me.tbsMP3Search.TabIndex = 2
        Me.tbsMP3Search.Text = "MP3search"
        Me.tbsMP3Search.UseVisualStyleBackColor = True
        '
        'tbsVideoSearch
        '
        Me.tbsVideoSearch.Location = New System.Drawing.Point(4, 22)
        Me.tbsVideoSearch.Name = "tbsVideoSearch"
        Me.tbsVideoSearch.Size = New System.Drawing.Size(339, 543)
        Me.tbsVideoSearch.TabIndex = 3
        Me.tbsVideoSearch.Text = "Video Search"
        Me.tbsVideoSearch.UseVisualStyleBackColor = True
        '
        'tbsBooks
        '
        Me.tbsBooks.Location = New System.Drawing.Point(4, 22)
        Me.tbsBooks.Name = "tbsBooks"
        Me.tbsBooks.Size = New System.Drawing.Size(339, 543)
        Me.tbsBooks.TabIndex = 5
        Me.tbsBooks.Text = "Free Books"
        Me.tbsBooks.UseVisualStyleBackColor = True
        '
        'tbsWhatNew
        '
        Me.tbsWhatNew.Location = New System.Drawing.Point(4, 22)
        Me.tbsWhatNew.Name = "tbsWhatNew"
        Me.tbsWhatNew.Size = New System.Drawing.Size(339, 543)
        Me.tbsWhatNew.TabIndex = 4
        Me.tbsWhatNew.Text = "Whats new"
        Me.tbsWhatNew.UseVisualStyleBackColor = True
        '
        'tabTV
        '
        Me.tabTV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabTV.Location = New System.Drawing.Point(3, 3)
        Me.tabTV.Name = "tabTV"
        Me.tabTV.Size = New System.Drawing.Size(968, 537)
        Me.tabTV.TabIndex = 0
        '
        'ucMainNav
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbsNav)
        Me.Name = "ucMainNav"
        Me.Size = New System.Drawing.Size(982, 569)
        Me.tbsNav.ResumeLayout(False)
        Me.tbsTV.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbsNav As System.Windows.Forms.TabControl
    Friend WithEvents tbsTV As System.Windows.Forms.TabPage
    Friend WithEvents tbsRadio As System.Windows.Forms.TabPage
    Friend WithEvents tbsMP3Search As System.Windows.Forms.TabPage
    Friend WithEvents tbsVideoSearch As System.Windows.Forms.TabPage
    Friend WithEvents tbsWhatNew As System.Windows.Forms.TabPage
    Friend WithEvents tbsBooks As System.Windows.Forms.TabPage
    Friend WithEvents tabTV As belralia.ui.mctl.tv.ucTVNav

End Class
End Namespace
