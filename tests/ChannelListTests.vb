Imports System.Text

''' <summary>The TV and radio channel lists and the Web tab, on the browser control's stand-in.</summary>
Public Class ChannelListTests
    <Fact>
    Public Sub MediaLinkOnTvChannelPagePlaysDecodedAddress()
        Using main = OpenMain()
            main.ucContent.tbsContent.SelectedTab = main.ucContent.tbsTV
            Dim channel = main.ucContent.ucTV.UcTVNav1.wbbChannel
            Dim page As String = channel.LocationURL
            channel.Navigate("media://" & Convert.ToBase64String(Encoding.ASCII.GetBytes("mms://stream.example/tv1")) & "/")
            Assert.Equal("mms://stream.example/tv1", main.ucContent.ucTV.ucMedia.mpMedia.URL)
            Assert.True(main.ucContent.ucTV.ucMedia.mpMedia.Playing)
            ' In the stub, LocationURL stays at the page only when BeforeNavigate2 is cancelled,
            ' so this shows that the channel list cancelled the media link.
            Assert.Equal(page, channel.LocationURL)
        End Using
    End Sub

    <Fact>
    Public Sub FramesOfTvAndRadioChannelPagesLoadThereAndOnlyTheirMediaLinksPlay()
        Using main = OpenMain()
            ' Each tuple pairs a channel list browser with the player it feeds, so the TV and
            ' Radio lists get the same checks.
            For Each list In {(main.ucContent.ucTV.UcTVNav1.wbbChannel, main.ucContent.ucTV.ucMedia.mpMedia),
                              (main.ucContent.ucRadio.UcRadioNav1.wbbChannel, main.ucContent.ucRadio.ucMedia.mpMedia)}
                Dim page As String = list.Item1.LocationURL
                ' With a TargetFrameName the stub treats this as a frame: pDisp is "ad", not the
                ' control, and LocationURL does not move. A plain http frame must not reach the
                ' player, which still has no URL.
                list.Item1.Navigate2("http://ads.example/frame.html", , "ad")
                Assert.Null(list.Item2.URL)
                ' A media link is still played when it comes from a frame of the page.
                list.Item1.Navigate2("media://" & Convert.ToBase64String(Encoding.ASCII.GetBytes("mms://stream.example/one")) & "/", , "list")
                Assert.Equal("mms://stream.example/one", list.Item2.URL)
                Assert.Equal(page, list.Item1.LocationURL)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AdClickOnRadioChannelPageOpensInWebTab()
        Using main = OpenMain()
            main.ucContent.tbsContent.SelectedTab = main.ucContent.tbsRadio
            Dim channel = main.ucContent.ucRadio.UcRadioNav1.wbbChannel
            Dim headers As Object = Nothing
            AddHandler main.ucContent.ucWeb.wbbHome.BeforeNavigate2, Sub(s, e) headers = e.headers
            ' AdClick is expected to be cancelled in the channel list and opened in the Web tab's
            ' browser instead.
            channel.Navigate(AdClick)
            Assert.Same(main.ucContent.tbsWeb, main.ucContent.tbsContent.SelectedTab)
            Assert.Equal(AdClick, main.ucContent.ucWeb.wbbHome.LocationURL)
            Assert.Equal("Referer: http://sdata01.portal.example/channel/radio/channel.jsp" & vbCrLf, headers)
            Assert.Equal("http://sdata01.portal.example/channel/radio/channel.jsp", channel.LocationURL)
        End Using
    End Sub

    <Fact>
    Public Sub WebTabAddressBoxBackAndNext()
        Using main = OpenMain()
            Dim web = main.ucContent.ucWeb
            For Each address In {"http://first.example/", "http://second.example/"}
                web.tsbUrl.TextBox.Text = address
                ' OnKeyDown is protected, so Raise calls it through reflection. Enter in the
                ' address box navigates the Web browser to the text.
                Raise(web.tsbUrl, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.Equal(address, web.wbbHome.LocationURL)
            Next
            ' Back returns to the first address, and the address box follows the browser.
            web.tsbBack.PerformClick()
            Assert.Equal("http://first.example/", web.wbbHome.LocationURL)
            Assert.Equal("http://first.example/", web.tsbUrl.Text)
            web.tsbNext.PerformClick()
            ' This second press comes at the last page, where the stub's GoForward throws. The
            ' test passes only if the button's handler does not call it there or handles the
            ' exception.
            web.tsbNext.PerformClick()
            Assert.Equal("http://second.example/", web.tsbUrl.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TvChannelListKeepsItsHostAndPlaysTheRest()
        Using main = OpenMain()
            main.ucContent.tbsContent.SelectedTab = main.ucContent.tbsTV
            Dim nav = main.ucContent.ucTV.UcTVNav1
            Dim player = main.ucContent.ucTV.ucMedia.mpMedia
            ' A page on the sdata01.channelhost.example host stays in the list: LocationURL moves
            ' and nothing is played.
            nav.wbbChannel.Navigate("http://sdata01.channelhost.example/channel/tv/news.jsp")
            Assert.Equal("http://sdata01.channelhost.example/channel/tv/news.jsp", nav.wbbChannel.LocationURL)
            Assert.Null(player.URL)
            ' An address on another host goes to the player, and the list keeps its page.
            nav.wbbChannel.Navigate("http://stream.example/live.asx")
            Assert.Equal("http://stream.example/live.asx", player.URL)
            Assert.Equal("http://sdata01.channelhost.example/channel/tv/news.jsp", nav.wbbChannel.LocationURL)
            ' Input that is not Base64 gives an empty string from both lists instead of an
            ' exception.
            Assert.Equal("", nav.Base64Decode("not base64!"))
            Assert.Equal("", main.ucContent.ucRadio.UcRadioNav1.Base64Decode("not base64!"))
        End Using
    End Sub

    <Fact>
    Public Sub AdClickOnTvAndRadioBottomPanelsOpensInWebTab()
        Using main = OpenMain()
            Dim content = main.ucContent
            For Each panel In {(content.ucTV.wbbBottom, "http://www.videoportal.example/app/v1/tab/tv/bottom"),
                               (content.ucRadio.wbbBottom, "http://www.mediaportal.example/app/v1/tab/radio/bottom.jsp")}
                ' Home is selected again on each pass, so the check after the plain link shows
                ' that the link changed nothing.
                content.tbsContent.SelectedTab = content.tbsHome
                ' The same ordinary news link is used for both panels. It must not be cancelled,
                ' and it must leave the selected tab alone.
                Assert.False(ClickLink(panel.Item1, panel.Item2, "http://www.videoportal.example/news"))
                Assert.Same(content.tbsHome, content.tbsContent.SelectedTab)
                Assert.True(ClickLink(panel.Item1, panel.Item2, AdClick))
                Assert.Same(content.tbsWeb, content.tbsContent.SelectedTab)
                Assert.Equal(AdClick, content.ucWeb.wbbHome.LocationURL)
            Next
        End Using
    End Sub
End Class
