Namespace mctl.main
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
	Inherits System.Windows.Forms.Form

	'Form reemplaza a Dispose para limpiar la lista de componentes.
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

	'Requerido por el Diseñador de Windows Forms
	Private components As System.ComponentModel.IContainer

	'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
	'Se puede modificar usando el Diseñador de Windows Forms.  
	'No lo modifique con el editor de código.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScaleVideoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullscreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.RegistrationToTubeStreamTvToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuyGoldVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.WebHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TellToYourFriendsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AffiliatesProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.spWidth = New System.Windows.Forms.Splitter()
        Me.pnlContent = New System.Windows.Forms.Panel()
        Me.ucContent = New belralia.ui.mctl.central.ucContentNav()
        Me.splHeight = New System.Windows.Forms.Splitter()
        Me.MenuStrip1.SuspendLayout()
        Me.pnlContent.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ToolStripMenuItem4, Me.ConfigToolStripMenuItem, Me.FavoritesToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1156, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(195, 22)
        Me.ToolStripMenuItem5.Text = "Minimize in system tray"
        Me.ToolStripMenuItem5.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(192, 6)
        Me.ToolStripSeparator1.Visible = False
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        Me.EditToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VideoToolStripMenuItem})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(41, 20)
        Me.ToolStripMenuItem4.Text = "&View"
        '
        'VideoToolStripMenuItem
        '
        Me.VideoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ScaleVideoToolStripMenuItem, Me.FullscreenToolStripMenuItem})
        Me.VideoToolStripMenuItem.Name = "VideoToolStripMenuItem"
        Me.VideoToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.VideoToolStripMenuItem.Text = "&Video"
        '
        'ScaleVideoToolStripMenuItem
        '
        Me.ScaleVideoToolStripMenuItem.Name = "ScaleVideoToolStripMenuItem"
        Me.ScaleVideoToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ScaleVideoToolStripMenuItem.Text = "&Scale video"
        Me.ScaleVideoToolStripMenuItem.Visible = False
        '
        'FullscreenToolStripMenuItem
        '
        Me.FullscreenToolStripMenuItem.Name = "FullscreenToolStripMenuItem"
        Me.FullscreenToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.FullscreenToolStripMenuItem.Text = "&Fullscreen"
        '
        'ConfigToolStripMenuItem
        '
        Me.ConfigToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigurationPanelToolStripMenuItem, Me.ToolStripMenuItem6, Me.RegistrationToTubeStreamTvToolStripMenuItem})
        Me.ConfigToolStripMenuItem.Name = "ConfigToolStripMenuItem"
        Me.ConfigToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.ConfigToolStripMenuItem.Text = "&Config"
        Me.ConfigToolStripMenuItem.Visible = False
        '
        'ConfigurationPanelToolStripMenuItem
        '
        Me.ConfigurationPanelToolStripMenuItem.Name = "ConfigurationPanelToolStripMenuItem"
        Me.ConfigurationPanelToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.ConfigurationPanelToolStripMenuItem.Text = "&Configuration panel"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(230, 6)
        '
        'RegistrationToTubeStreamTvToolStripMenuItem
        '
        Me.RegistrationToTubeStreamTvToolStripMenuItem.Name = "RegistrationToTubeStreamTvToolStripMenuItem"
        Me.RegistrationToTubeStreamTvToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.RegistrationToTubeStreamTvToolStripMenuItem.Text = "Registration to TubeStream.Tv"
        '
        'FavoritesToolStripMenuItem
        '
        Me.FavoritesToolStripMenuItem.Name = "FavoritesToolStripMenuItem"
        Me.FavoritesToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.FavoritesToolStripMenuItem.Text = "Favorites"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BuyGoldVersionToolStripMenuItem, Me.ToolStripMenuItem1, Me.WebHelpToolStripMenuItem, Me.ToolStripMenuItem2, Me.TellToYourFriendsToolStripMenuItem, Me.AffiliatesProgramToolStripMenuItem, Me.ToolStripMenuItem3, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'BuyGoldVersionToolStripMenuItem
        '
        Me.BuyGoldVersionToolStripMenuItem.Name = "BuyGoldVersionToolStripMenuItem"
        Me.BuyGoldVersionToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.BuyGoldVersionToolStripMenuItem.Text = "&Buy Gold version"
        Me.BuyGoldVersionToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(188, 6)
        Me.ToolStripMenuItem1.Visible = False
        '
        'WebHelpToolStripMenuItem
        '
        Me.WebHelpToolStripMenuItem.Name = "WebHelpToolStripMenuItem"
        Me.WebHelpToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.WebHelpToolStripMenuItem.Text = "&Web Help"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(188, 6)
        '
        'TellToYourFriendsToolStripMenuItem
        '
        Me.TellToYourFriendsToolStripMenuItem.Name = "TellToYourFriendsToolStripMenuItem"
        Me.TellToYourFriendsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.TellToYourFriendsToolStripMenuItem.Text = "&Tell to your friends"
        '
        'AffiliatesProgramToolStripMenuItem
        '
        Me.AffiliatesProgramToolStripMenuItem.Name = "AffiliatesProgramToolStripMenuItem"
        Me.AffiliatesProgramToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AffiliatesProgramToolStripMenuItem.Text = "&Affiliates program"
        Me.AffiliatesProgramToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(188, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AboutToolStripMenuItem.Text = "&About TubeStream.Tv"
        '
        'spWidth
        '
        Me.spWidth.Dock = System.Windows.Forms.DockStyle.Right
        Me.spWidth.Location = New System.Drawing.Point(1153, 24)
        Me.spWidth.Name = "spWidth"
        Me.spWidth.Size = New System.Drawing.Size(3, 766)
        Me.spWidth.TabIndex = 5
        Me.spWidth.TabStop = False
        '
        'pnlContent
        '
        Me.pnlContent.Controls.Add(Me.ucContent)
        Me.pnlContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlContent.Location = New System.Drawing.Point(0, 24)
        Me.pnlContent.Name = "pnlContent"
        Me.pnlContent.Size = New System.Drawing.Size(1153, 766)
        Me.pnlContent.TabIndex = 6
        '
        'ucContent
        '
        Me.ucContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucContent.Location = New System.Drawing.Point(0, 0)
        Me.ucContent.Name = "ucContent"
        Me.ucContent.Size = New System.Drawing.Size(1153, 766)
        Me.ucContent.TabIndex = 0
        '
        'splHeight
        '
        Me.splHeight.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.splHeight.Location = New System.Drawing.Point(0, 787)
        Me.splHeight.Name = "splHeight"
        Me.splHeight.Size = New System.Drawing.Size(1153, 3)
        Me.splHeight.TabIndex = 7
        Me.splHeight.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1156, 790)
        Me.Controls.Add(Me.splHeight)
        Me.Controls.Add(Me.pnlContent)
        Me.Controls.Add(Me.spWidth)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "TubeStream.TV"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnlContent.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuyGoldVersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WebHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TellToYourFriendsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AffiliatesProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents spWidth As System.Windows.Forms.Splitter
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScaleVideoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullscreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurationPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlContent As System.Windows.Forms.Panel
    Friend WithEvents splHeight As System.Windows.Forms.Splitter
    Friend WithEvents ucContent As belralia.ui.mctl.central.ucContentNav
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RegistrationToTubeStreamTvToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
End Namespace
