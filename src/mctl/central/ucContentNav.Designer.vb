Namespace mctl.central
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucContentNav
    Inherits System.Windows.Forms.UserControl

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucContentNav))
    Me.tbsContent = New System.Windows.Forms.TabControl
    Me.tbsHome = New System.Windows.Forms.TabPage
    Me.ucWelcome = New belralia.ui.mctl.central.ucWelcome
    Me.tbsTV = New System.Windows.Forms.TabPage
    Me.ucTV = New belralia.ui.mctl.tv.ucTV
    Me.tbsVideoSearch = New System.Windows.Forms.TabPage
    Me.tbsRadio = New System.Windows.Forms.TabPage
    Me.ucRadio = New belralia.ui.mctl.central.radio.ucRadio
    Me.tbsBook = New System.Windows.Forms.TabPage
    Me.tbsMusicSearch = New System.Windows.Forms.TabPage
    Me.tbsMedialib = New System.Windows.Forms.TabPage
    Me.tbsSponsoredcontent = New System.Windows.Forms.TabPage
    Me.tbsBuy = New System.Windows.Forms.TabPage
    Me.ucBuy = New belralia.ui.mctl.central.buy.ucBuy
    Me.tbsBlog = New System.Windows.Forms.TabPage
    Me.ucBlog = New belralia.ui.mctl.central.blog.ucBlog
    Me.tbsWeb = New System.Windows.Forms.TabPage
    Me.ucWeb = New belralia.ui.mctl.central.web.uWeb
    Me.tbsHelp = New System.Windows.Forms.TabPage
    Me.ucHelp = New belralia.ui.mctl.central.ucHelp
    Me.imgList = New System.Windows.Forms.ImageList(Me.components)
    Me.tbsContent.SuspendLayout()
    Me.tbsHome.SuspendLayout()
    Me.tbsTV.SuspendLayout()
    Me.tbsRadio.SuspendLayout()
    Me.tbsBuy.SuspendLayout()
    Me.tbsBlog.SuspendLayout()
    Me.tbsWeb.SuspendLayout()
    Me.tbsHelp.SuspendLayout()
    Me.SuspendLayout()
    '
    'tbsContent
    '
    Me.tbsContent.Controls.Add(Me.tbsHome)
    Me.tbsContent.Controls.Add(Me.tbsTV)
    Me.tbsContent.Controls.Add(Me.tbsVideoSearch)
    Me.tbsContent.Controls.Add(Me.tbsRadio)
    Me.tbsContent.Controls.Add(Me.tbsBook)
    Me.tbsContent.Controls.Add(Me.tbsMusicSearch)
    Me.tbsContent.Controls.Add(Me.tbsMedialib)
    Me.tbsContent.Controls.Add(Me.tbsSponsoredcontent)
    Me.tbsContent.Controls.Add(Me.tbsBuy)
    Me.tbsContent.Controls.Add(Me.tbsBlog)
    Me.tbsContent.Controls.Add(Me.tbsWeb)
    Me.tbsContent.Controls.Add(Me.tbsHelp)
    Me.tbsContent.Dock = System.Windows.Forms.DockStyle.Fill
    Me.tbsContent.HotTrack = True
    Me.tbsContent.ImageList = Me.imgList
    Me.tbsContent.Location = New System.Drawing.Point(0, 0)
    Me.tbsContent.Name = "tbsContent"
    Me.tbsContent.SelectedIndex = 0
    Me.tbsContent.Size = New System.Drawing.Size(654, 483)
    Me.tbsContent.TabIndex = 0
    '
    'tbsHome
    '
    Me.tbsHome.Controls.Add(Me.ucWelcome)
    Me.tbsHome.ImageIndex = 4
    Me.tbsHome.Location = New System.Drawing.Point(4, 23)
    Me.tbsHome.Name = "tbsHome"
    Me.tbsHome.Padding = New System.Windows.Forms.Padding(3)
    Me.tbsHome.Size = New System.Drawing.Size(646, 456)
    Me.tbsHome.TabIndex = 0
    Me.tbsHome.Tag = "home"
    Me.tbsHome.Text = "Home"
    Me.tbsHome.UseVisualStyleBackColor = True
    '
    'ucWelcome
    '
    Me.ucWelcome.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ucWelcome.Location = New System.Drawing.Point(3, 3)
    Me.ucWelcome.Name = "ucWelcome"
    Me.ucWelcome.Size = New System.Drawing.Size(640, 450)
    Me.ucWelcome.TabIndex = 0
    '
    'tbsTV
    '
    Me.tbsTV.Controls.Add(Me.ucTV)
    Me.tbsTV.ImageIndex = 0
    Me.tbsTV.Location = New System.Drawing.Point(4, 23)
    Me.tbsTV.Name = "tbsTV"
    Me.tbsTV.Padding = New System.Windows.Forms.Padding(3)
    Me.tbsTV.Size = New System.Drawing.Size(646, 456)
    Me.tbsTV.TabIndex = 1
    Me.tbsTV.Tag = "tv"
    Me.tbsTV.Text = "TV and Videostream"
    Me.tbsTV.UseVisualStyleBackColor = True
    '
    'ucTV
    '
    Me.ucTV.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ucTV.Location = New System.Drawing.Point(3, 3)
    Me.ucTV.Name = "ucTV"
    Me.ucTV.Size = New System.Drawing.Size(640, 450)
    Me.ucTV.TabIndex = 0
    '
    'tbsVideoSearch
    '
    Me.tbsVideoSearch.ImageIndex = 7
    Me.tbsVideoSearch.Location = New System.Drawing.Point(4, 23)
    Me.tbsVideoSearch.Name = "tbsVideoSearch"
    Me.tbsVideoSearch.Size = New System.Drawing.Size(646, 456)
    Me.tbsVideoSearch.TabIndex = 5
    Me.tbsVideoSearch.Tag = "videosearch"
    Me.tbsVideoSearch.Text = "Video Search"
    Me.tbsVideoSearch.UseVisualStyleBackColor = True
    '
    'tbsRadio
    '
    Me.tbsRadio.Controls.Add(Me.ucRadio)
    Me.tbsRadio.ImageIndex = 6
    Me.tbsRadio.Location = New System.Drawing.Point(4, 23)
    Me.tbsRadio.Name = "tbsRadio"
    Me.tbsRadio.Size = New System.Drawing.Size(646, 456)
    Me.tbsRadio.TabIndex = 2
    Me.tbsRadio.Tag = "radio"
    Me.tbsRadio.Text = "Radio"
    Me.tbsRadio.UseVisualStyleBackColor = True
    '
    'ucRadio
    '
    Me.ucRadio.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ucRadio.Location = New System.Drawing.Point(0, 0)
    Me.ucRadio.Name = "ucRadio"
    Me.ucRadio.Size = New System.Drawing.Size(646, 456)
    Me.ucRadio.TabIndex = 0
    '
    'tbsBook
    '
    Me.tbsBook.ImageIndex = 1
    Me.tbsBook.Location = New System.Drawing.Point(4, 23)
    Me.tbsBook.Name = "tbsBook"
    Me.tbsBook.Size = New System.Drawing.Size(646, 456)
    Me.tbsBook.TabIndex = 3
    Me.tbsBook.Tag = "book"
    Me.tbsBook.Text = "Books"
    Me.tbsBook.UseVisualStyleBackColor = True
    '
    'tbsMusicSearch
    '
    Me.tbsMusicSearch.Location = New System.Drawing.Point(4, 23)
    Me.tbsMusicSearch.Name = "tbsMusicSearch"
    Me.tbsMusicSearch.Size = New System.Drawing.Size(646, 456)
    Me.tbsMusicSearch.TabIndex = 4
    Me.tbsMusicSearch.Tag = "musicsearch"
    Me.tbsMusicSearch.Text = "MP3 Search"
    Me.tbsMusicSearch.UseVisualStyleBackColor = True
    '
    'tbsMedialib
    '
    Me.tbsMedialib.Location = New System.Drawing.Point(4, 23)
    Me.tbsMedialib.Name = "tbsMedialib"
    Me.tbsMedialib.Size = New System.Drawing.Size(646, 456)
    Me.tbsMedialib.TabIndex = 6
    Me.tbsMedialib.Tag = "medialib"
    Me.tbsMedialib.Text = "Media Library"
    Me.tbsMedialib.UseVisualStyleBackColor = True
    '
    'tbsSponsoredcontent
    '
    Me.tbsSponsoredcontent.Location = New System.Drawing.Point(4, 23)
    Me.tbsSponsoredcontent.Name = "tbsSponsoredcontent"
    Me.tbsSponsoredcontent.Size = New System.Drawing.Size(646, 456)
    Me.tbsSponsoredcontent.TabIndex = 7
    Me.tbsSponsoredcontent.Tag = "sponsoredcontent"
    Me.tbsSponsoredcontent.Text = "Sponsored content"
    Me.tbsSponsoredcontent.UseVisualStyleBackColor = True
    '
    'tbsBuy
    '
    Me.tbsBuy.Controls.Add(Me.ucBuy)
    Me.tbsBuy.ImageIndex = 2
    Me.tbsBuy.Location = New System.Drawing.Point(4, 23)
    Me.tbsBuy.Name = "tbsBuy"
    Me.tbsBuy.Size = New System.Drawing.Size(646, 456)
    Me.tbsBuy.TabIndex = 8
    Me.tbsBuy.Tag = "buy"
    Me.tbsBuy.Text = "Shop"
    Me.tbsBuy.UseVisualStyleBackColor = True
    '
    'ucBuy
    '
    Me.ucBuy.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ucBuy.Location = New System.Drawing.Point(0, 0)
    Me.ucBuy.Name = "ucBuy"
    Me.ucBuy.Size = New System.Drawing.Size(646, 456)
    Me.ucBuy.TabIndex = 0
    '
    'tbsBlog
    '
    Me.tbsBlog.Controls.Add(Me.ucBlog)
    Me.tbsBlog.ImageIndex = 8
    Me.tbsBlog.Location = New System.Drawing.Point(4, 23)
    Me.tbsBlog.Name = "tbsBlog"
    Me.tbsBlog.Size = New System.Drawing.Size(646, 456)
    Me.tbsBlog.TabIndex = 10
    Me.tbsBlog.Text = "Blog"
    Me.tbsBlog.UseVisualStyleBackColor = True
    '
    'ucBlog
    '
    Me.ucBlog.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ucBlog.Location = New System.Drawing.Point(0, 0)
    Me.ucBlog.Name = "ucBlog"
    Me.ucBlog.Size = New System.Drawing.Size(646, 456)
    Me.ucBlog.TabIndex = 0
    '
    'tbsWeb
    '
    Me.tbsWeb.Controls.Add(Me.ucWeb)
    Me.tbsWeb.ImageIndex = 9
    Me.tbsWeb.Location = New System.Drawing.Point(4, 23)
    Me.tbsWeb.Name = "tbsWeb"
    Me.tbsWeb.Size = New System.Drawing.Size(646, 456)
    Me.tbsWeb.TabIndex = 11
    Me.tbsWeb.Text = "Web"
    Me.tbsWeb.UseVisualStyleBackColor = True
    '
    'ucWeb
    '
    Me.ucWeb.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ucWeb.Location = New System.Drawing.Point(0, 0)
    Me.ucWeb.Name = "ucWeb"
    Me.ucWeb.Size = New System.Drawing.Size(646, 456)
    Me.ucWeb.TabIndex = 0
    '
    'tbsHelp
    '
    Me.tbsHelp.Controls.Add(Me.ucHelp)
    Me.tbsHelp.ImageIndex = 3
    Me.tbsHelp.Location = New System.Drawing.Point(4, 23)
    Me.tbsHelp.Name = "tbsHelp"
    Me.tbsHelp.Size = New System.Drawing.Size(646, 456)
    Me.tbsHelp.TabIndex = 9
    Me.tbsHelp.Tag = "help"
    Me.tbsHelp.Text = "Help"
    Me.tbsHelp.UseVisualStyleBackColor = True
    '
    'ucHelp
    '
    Me.ucHelp.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ucHelp.Location = New System.Drawing.Point(0, 0)
    Me.ucHelp.Name = "ucHelp"
    Me.ucHelp.Size = New System.Drawing.Size(646, 456)
    Me.ucHelp.TabIndex = 0
    '
    'imgList
    '
    Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
    Me.imgList.TransparentColor = System.Drawing.Color.Transparent
    Me.imgList.Images.SetKeyName(0, "TV.ico")
    Me.imgList.Images.SetKeyName(1, "Books.ico")
    Me.imgList.Images.SetKeyName(2, "Buy.ico")
    Me.imgList.Images.SetKeyName(3, "Help.ico")
    Me.imgList.Images.SetKeyName(4, "Home.ico")
    Me.imgList.Images.SetKeyName(5, "logoTubeStream.ico")
    Me.imgList.Images.SetKeyName(6, "radio.ico")
    Me.imgList.Images.SetKeyName(7, "Video.ico")
    Me.imgList.Images.SetKeyName(8, "Blog.ico")
    Me.imgList.Images.SetKeyName(9, "ENTIRNET.ICO")
    '
    'ucContentNav
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.tbsContent)
    Me.Name = "ucContentNav"
    Me.Size = New System.Drawing.Size(654, 483)
    Me.tbsContent.ResumeLayout(False)
    Me.tbsHome.ResumeLayout(False)
    Me.tbsTV.ResumeLayout(False)
    Me.tbsRadio.ResumeLayout(False)
    Me.tbsBuy.ResumeLayout(False)
    Me.tbsBlog.ResumeLayout(False)
    Me.tbsWeb.ResumeLayout(False)
    Me.tbsHelp.ResumeLayout(False)
    Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbsContent As System.Windows.Forms.TabControl
    Friend WithEvents tbsHome As System.Windows.Forms.TabPage
    Friend WithEvents tbsTV As System.Windows.Forms.TabPage
    Friend WithEvents tbsVideoSearch As System.Windows.Forms.TabPage
    Friend WithEvents tbsRadio As System.Windows.Forms.TabPage
    Friend WithEvents tbsBook As System.Windows.Forms.TabPage
    Friend WithEvents tbsMusicSearch As System.Windows.Forms.TabPage
    Friend WithEvents tbsMedialib As System.Windows.Forms.TabPage
    Friend WithEvents tbsSponsoredcontent As System.Windows.Forms.TabPage
    Friend WithEvents tbsBuy As System.Windows.Forms.TabPage
    Friend WithEvents tbsHelp As System.Windows.Forms.TabPage
    Friend WithEvents ucWelcome As belralia.ui.mctl.central.ucWelcome
    Friend WithEvents ucTV As belralia.ui.mctl.tv.ucTV
    Friend WithEvents ucHelp As belralia.ui.mctl.central.ucHelp
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents ucRadio As belralia.ui.mctl.central.radio.ucRadio
    Friend WithEvents ucBuy As belralia.ui.mctl.central.buy.ucBuy
    Friend WithEvents tbsBlog As System.Windows.Forms.TabPage
    Friend WithEvents ucBlog As belralia.ui.mctl.central.blog.ucBlog
    Friend WithEvents tbsWeb As System.Windows.Forms.TabPage
    Friend WithEvents ucWeb As belralia.ui.mctl.central.web.uWeb

End Class
End Namespace
