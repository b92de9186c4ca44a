''' <summary>The Help and Config menus and the Home tab's links.</summary>
Public Class HomeTests
    ''' <summary>
    ''' ClickLink treats the home browser as being at this address, and the expected Referer is
    ''' built from it.
    ''' </summary>
    Const WelcomePage As String = "http://www.portal.example/app/v1/tab/welcome/"

    <Fact>
    Public Sub HelpAndConfigMenusSelectTheirTabs()
        Using main = OpenMain()
            Dim content = main.ucContent
            main.WebHelpToolStripMenuItem.PerformClick()
            Assert.Same(content.tbsHelp, content.tbsContent.SelectedTab)
            main.TellToYourFriendsToolStripMenuItem.PerformClick()
            Assert.Same(content.tbsHome, content.tbsContent.SelectedTab)
            ' Help is selected first because the tab is already Home after the previous click, so
            ' a switch to Home would not show otherwise.
            content.tbsContent.SelectedTab = content.tbsHelp
            main.RegistrationToTubeStreamTvToolStripMenuItem.PerformClick()
            Assert.Same(content.tbsHome, content.tbsContent.SelectedTab)
        End Using
    End Sub

    <Fact>
    Public Sub HomePageLinksSelectTabsOrOpenInWebTab()
        Using main = OpenMain()
            Dim content = main.ucContent
            Dim home = content.ucWelcome.wbbHome
            For Each link In {("nav://tv/", content.tbsTV), ("nav://radio/", content.tbsRadio), ("nav://help/", content.tbsHelp),
                              ("nav://shop/", content.tbsBuy), ("nav://web/", content.tbsWeb), ("nav://blog/", content.tbsBlog)}
                Assert.True(ClickLink(home, WelcomePage, link.Item1))
                Assert.Same(link.Item2, content.tbsContent.SelectedTab)
            Next
            content.tbsContent.SelectedTab = content.tbsHome
            ' A link under WelcomePage loads in place: it is not cancelled, and Home stays
            ' selected.
            Assert.False(ClickLink(home, WelcomePage, WelcomePage & "news.jsp"))
            Assert.Same(content.tbsHome, content.tbsContent.SelectedTab)
            ' A link to another site is cancelled and reopened in the Web tab.
            Assert.True(ClickLink(home, WelcomePage, "http://news.example/today"))
            Assert.Same(content.tbsWeb, content.tbsContent.SelectedTab)
            Assert.Equal("http://news.example/today", content.ucWeb.wbbHome.LocationURL)
        End Using
    End Sub

    <Fact>
    Public Sub AdClickOnHomePageOpensInWebTabWithWelcomePageAsReferer()
        Using main = OpenMain()
            Dim headers As Object = Nothing
            AddHandler main.ucContent.ucWeb.wbbHome.BeforeNavigate2, Sub(s, e) headers = e.headers
            Assert.True(ClickLink(main.ucContent.ucWelcome.wbbHome, WelcomePage, AdClick))
            Assert.Same(main.ucContent.tbsWeb, main.ucContent.tbsContent.SelectedTab)
            Assert.Equal(AdClick, main.ucContent.ucWeb.wbbHome.LocationURL)
            ' The Referer comes from the address that ClickLink wrote into the browser, with CRLF
            ' appended.
            Assert.Equal("Referer: " & WelcomePage & vbCrLf, headers)
        End Using
    End Sub
End Class
