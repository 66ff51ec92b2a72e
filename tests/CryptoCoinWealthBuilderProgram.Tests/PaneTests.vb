Imports System.Reflection
Imports Crypto_Coin_Wealth_Builder_Program

''' <summary>
''' Most checks here go through AssertSends, which first sends each checked pane to a placeholder
''' address, so a pane can pass only if the click itself moved it.
''' </summary>
Public Class PaneTests

    <Fact>
    Public Sub PanesOpenOnTheirStartPages()
        Using form As Form1 = OpenForm1()
            ' Assert.Equal compares the sequences element by element in the order that Panes
            ' gives, WebBrowser1 to WebBrowser6, so two swapped start pages fail.
            Assert.Equal({"https://www.cryptocompare.com/", "https://www.worldcoinindex.com/", "https://www.bitmex.com/app/trade/XBTUSD",
                          "https://en.bitcoin.it/wiki/Main_Page", "https://vendor.example/TaskCMS/?page_id=4172", "http://clocktab.com/"},
                         Panes(form).Select(Function(pane) pane.Url.AbsoluteUri))
        End Using
    End Sub

    <Fact>
    Public Sub AddressBarSendsPane3ToTheTypedAddressAndFollowsIt()
        Using form As Form1 = OpenForm1()
            ' The typed text has no scheme; the expected result is an http address with a trailing
            ' slash.
            form.TextBox1.Text = "example.org"
            form.goButton.PerformClick()
            Assert.Equal("http://example.org/", form.WebBrowser3.Url.AbsoluteUri)
            ' After navigating, the address bar holds the pane's resulting address rather than the
            ' text as typed.
            Assert.Equal("http://example.org/", form.TextBox1.Text)
            form.TextBox1.Text = "https://example.net/a"
            ' OnKeyDown is protected on Control, so reflection calls it to raise KeyDown as an
            ' Enter press would, and Enter must act as the go button does.
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.TextBox1, {New KeyEventArgs(Keys.Enter)})
            ' An address that already has a scheme and a path is used as typed.
            Assert.Equal("https://example.net/a", form.WebBrowser3.Url.AbsoluteUri)
            Assert.Equal("https://example.net/a", form.TextBox1.Text)
            ' Back returns pane 3 to the previous page in its history, and the address bar follows
            ' it as well.
            form.backButton.PerformClick()
            Assert.Equal("http://example.org/", form.WebBrowser3.Url.AbsoluteUri)
            Assert.Equal("http://example.org/", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddressBarLeavesPane3WhereItWasForEmptyBlankAndRejectedAddresses()
        Using form As Form1 = OpenForm1()
            ' The three inputs are empty text, the blank page, and an address with a space in it.
            For Each typed As String In {"", "about:blank", "exa mple.org"}
                form.TextBox1.Text = typed
                form.goButton.PerformClick()
                ' Pane 3 must still be on its start page, the third one in
                ' PanesOpenOnTheirStartPages; this is checked after each input, so an input that
                ' moved the pane and a later one that moved it back cannot both pass.
                Assert.Equal("https://www.bitmex.com/app/trade/XBTUSD", form.WebBrowser3.Url.AbsoluteUri)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AboutSendsFourPanes()
        Using form As Form1 = OpenForm1()
            ' Panes 1 to 4 are checked; panes 5 and 6 are not.
            AssertSends(form, form.ABOUTMIDASToolStripMenuItem,
                        "https://www.youtube.com/playlist?list=PL00000000000000000000000000000001",
                        "https://www.youtube.com/playlist?list=PL00000000000000000000000000000002",
                        "https://interestnexus.com/groups/?crypto-bitcoin-wealth-building-with-no-risk/",
                        "https://www.youtube.com/playlist?list=PL00000000000000000000000000000003")
        End Using
    End Sub

    <Fact>
    Public Sub HowToMineItemsBlankPanes1And2AndSendPane4ToClassiphorium()
        Using form As Form1 = OpenForm1()
            ' Pane 3 is left unchecked for these items, since DocumentAndFirefoxTests checks the
            ' document each one sends there.
            For Each item As ToolStripMenuItem In {form.DebtReliefToolStripMenuItem, form.HostingToolStripMenuItem, form.BizStartUpToolStripMenuItem,
                                                   form.HouseBuyingToolStripMenuItem, form.DiabetesProgramToolStripMenuItem, form.BehavioralProgramToolStripMenuItem}
                AssertSends(form, item, "about:blank", "about:blank", Nothing, "https://classiphorium.com/")
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClassifiedMiningItemsSendPane1ToTheSiteAndPane2ToItsVideo()
        ' Several items share this video, so it is held once as a constant.
        Const Video As String = "https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0"
        Using form As Form1 = OpenForm1()
            ' This is the only item in the list with panes 3 and 4 checked; the rest check panes 1
            ' and 2 only.
            AssertSends(form, form.ClassiphoriumcomToolStripMenuItem, "http://classiphorium.com/", "https://www.youtube.com/embed/rGdoQubhbVY?&autoplay=1&rel=0",
                        "https://cryptocoincharts.info/", "https://www.tradingview.com/chart/?symbol=btcusd")
            ' The expected address has no trailing slash, but AssertSends compares both sides as
            ' Uri.AbsoluteUri, which adds the slash to an address with an empty path.
            AssertSends(form, form.CraigslistorgToolStripMenuItem, "http://craigslist.org", Video)
            AssertSends(form, form.ClassifiedadscomToolStripMenuItem, "http://classifiedads.com", "https://www.youtube.com/embed/y4ncO9uHsas?&autoplay=1&rel=0")
            AssertSends(form, form.GlobalfreeclassifiedadscomToolStripMenuItem, "https://www.global-free-classified-ads.com", "https://www.youtube.com/embed/HCPqoxX4FLY?&autoplay=1&rel=0")
            AssertSends(form, form.ClazorgToolStripMenuItem, "http://claz.org", "https://www.youtube.com/embed/8RAwBmSp_eY?&autoplay=1&rel=0")
            AssertSends(form, form.MuamatcomToolStripMenuItem, "http://muamat.com", Video)
            AssertSends(form, form.AmericanlistedcomToolStripMenuItem, "http://americanlisted.com", "https://www.youtube.com/embed/56vQq6UcpIQ?&autoplay=1&rel=0")
            AssertSends(form, form.UsfreeadscomToolStripMenuItem, "http://usfreeads.com", "https://www.youtube.com/embed/ZsD-PxVcD-g?&autoplay=1&rel=0")
            AssertSends(form, form.PennysaverusacomToolStripMenuItem, "http://pennysaverusa.com", "https://www.youtube.com/embed/rYL-MLCSoA8?&autoplay=1&rel=0")
            AssertSends(form, form.EpagecomToolStripMenuItem, "http://epage.com", Video)
            AssertSends(form, form.FreeadstimeorgToolStripMenuItem, "http://freeadstime.org", "https://www.youtube.com/embed/O7mVEyWt1b8?&autoplay=1&rel=0")
            AssertSends(form, form.AdhoardscomToolStripMenuItem, "http://adhoards.com", "https://www.youtube.com/results?search_query=posting+software+2017")
            AssertSends(form, form.FreeclassifiedscomToolStripMenuItem, "http://freeclassifieds.com", "https://www.youtube.com/watch?v=IJ7p67YTzAw&list=PLKbozFYlEHdA3lHxMAb047zdxOv_7AKcL")
            AssertSends(form, form.BuysellcommunitycomToolStripMenuItem, "http://buysellcommunity.com", "https://www.youtube.com/embed/wZsPciAejmU?&autoplay=1&rel=0")
            AssertSends(form, form.FreeadscitycomToolStripMenuItem, "http://freeadscity.com", "http://topbestlisted.com/2014/high-effective-and-successful-classified-marketing-strategies/")
            AssertSends(form, form.TreasureclassifiedscomToolStripMenuItem, "http://treasureclassifieds.com", Video)
            AssertSends(form, form.Ipost360comToolStripMenuItem, "http://ipost360.com", Video)
            AssertSends(form, form.GoodideocomToolStripMenuItem, "http://goodideo.com", Video)
            AssertSends(form, form.SwapacecomToolStripMenuItem, "http://swapace.com", Video)
            AssertSends(form, form.GenclassifiedscomToolStripMenuItem, "http://genclassifieds.com", Video)
            AssertSends(form, form.FilibicomToolStripMenuItem, "http://filibi.com", Video)
            ' The address is not the one the item's name suggests; the test holds the item to what
            ' the form does.
            AssertSends(form, form.UsedcaToolStripMenuItem, "http://www.usedvictoria.com/", "https://www.youtube.com/embed/bY4QHGz_iqY?&autoplay=1&rel=0")
        End Using
    End Sub

    <Fact>
    Public Sub BizOppForumItemsSendPane1ToTheForumAndPane2ToTheVideo()
        Using form As Form1 = OpenForm1()
            ' Each forum item is paired with its address; every one sends pane 2 to the same
            ' video.
            Dim forums As New Dictionary(Of ToolStripMenuItem, String) From {
                {form.DigitalpointcomToolStripMenuItem, "http://digitalpoint.com"},
                {form.WarriorforumcomToolStripMenuItem, "http://warriorforum.com"},
                {form.BlackhatworldcomToolStripMenuItem, "http://blackhatworld.com"},
                {form.AffiliatefixcomToolStripMenuItem, "http://affiliatefix.com"},
                {form.WebmastersuncomToolStripMenuItem, "http://webmastersun.com"},
                {form.WebhostingtalkcomToolStripMenuItem, "http://webhostingtalk.com"},
                {form.UKbusinessforumscoukToolStripMenuItem, "http://ukbusinessforums.co.uk"},
                {form.FastlaneforumcomToolStripMenuItem, "http://fastlaneforum.com"},
                {form.SeomasteringcomToolStripMenuItem, "http://seomastering.com"},
                {form.V7ncomToolStripMenuItem, "http://www.v7n.com/forums/"},
                {form.WebmasterworldcomToolStripMenuItem, "http://webmasterworld.com"},
                {form.SeoclerkscomToolStripMenuItem, "https://www.seoclerks.com/faq"},
                {form.WickedfirecomToolStripMenuItem, "http://wickedfire.com"},
                {form.MoneymakerdiscussioncomToolStripMenuItem, "http://www.moneymakerdiscussion.com/forum/index.php"},
                {form.ForumsseochatcomToolStripMenuItem, "http://forums.seochat.com/"},
                {form.ForumssearchenginewatchcomToolStripMenuItem, "http://forums.searchenginewatch.com"},
                {form.EwebdiscussioncomToolStripMenuItem, "http://ewebdiscussion.com"},
                {form.ThebotnetToolStripMenuItem, "http://thebot.net"},
                {form.FatgeckocomToolStripMenuItem, "http://fatgecko.com/"},
                {form.WebhostingmarketcomToolStripMenuItem, "http://webhosting-market.com/"},
                {form.MoneymakergroupcomToolStripMenuItem, "http://www.moneymakergroup.com/forums.html"}}
            For Each forum In forums
                ' AssertSends moves pane 2 to the placeholder before each click, so the repeated
                ' video address must be loaded again by every item and cannot be left over from
                ' the item before.
                AssertSends(form, forum.Key, forum.Value, "https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DeepMiningLocalItemsSendTheirPanes()
        Using form As Form1 = OpenForm1()
            ' All four panes are checked.
            AssertSends(form, form.LocalBizEmailSearchToolStripMenuItem,
                        "https://www.google.com/search?safe=off&site=&source=hp&q=[LOCATION]+[BUSINESSTYPE]+contact+us",
                        "https://www.youtube.com/embed/Co4ygPwxogc?&autoplay=1&rel=0",
                        "https://www.google.com/search?safe=off&site=&source=hp&q=[owner-or-title]+[location]+email@gmail.com",
                        "https://tools.verifyemailaddress.io/Apps/Email_Extractor")
            AssertSends(form, form.WorkshopStrategyToolStripMenuItem,
                        "https://www.google.com/search?safe=off&site=&source=hp&q=site%3A+craigslist.org+financial+workshop&oq=site%3A+craigslist.org+financial+workshop",
                        "https://www.youtube.com/embed/?&autoplay=1&rel=0",
                        "https://www.google.com/search?safe=off&site=&source=hp&q=site%3A+craigslist.org+financial+class&oq=site%3A+craigslist.org+financial+class",
                        "https://meetup.com")
            ' The leading Nothing entries leave panes 1 to 3 unchecked, so only pane 4 is held to
            ' this address.
            AssertSends(form, form.GMAILToolStripMenuItem, Nothing, Nothing, Nothing, "https://www.google.com/contacts/u/0/?cplus=0#contacts")
            AssertSends(form, form.YAHOOToolStripMenuItem, Nothing, Nothing, Nothing, "https://login.yahoo.com/?.src=ym&.intl=us&.lang=en-US&.done=https%3a//mail.yahoo.com")
            AssertSends(form, form.OUTLOOKToolStripMenuItem, Nothing, Nothing, Nothing,
                        "https://login.live.com/login.srf?wa=wsignin1.0&rpsnv=13&ct=1502421252&rver=6.7.6640.0&wp=MBI_SSL&wreply=https%3a%2f%2foutlook.live.com%2fowa%2f%3fnlp%3d1%26RpsCsrfState%3d22712d5e-02c3-6cd6-88a9-8ec200ed291e&id=292841&CBCXT=out&fl=wld&cobrandid=90015")
        End Using
    End Sub

    <Fact>
    Public Sub WideMiningItemsSendTheirPanes()
        Using form As Form1 = OpenForm1()
            AssertSends(form, form.BloggerToolStripMenuItem,
                        "https://accounts.google.com/ServiceLogin?continue=https%3A%2F%2Fwww.blogger.com%2Fhome%23create&service=blogger&ltmpl=blogger&hl=en&elo=1",
                        "https://www.youtube.com/embed/XCYMzcddnzA?&autoplay=1&rel=0")
            ' With one address given, only pane 1 is checked.
            AssertSends(form, form.INSTAGRAMToolStripMenuItem, "http://instagram.com")
            ' Only pane 3 is checked.
            AssertSends(form, form.TwitterFallToolStripMenuItem, Nothing, Nothing, "http://twitterfall.com")
        End Using
    End Sub

    <Fact>
    Public Sub CrItemsSendTheirPanes()
        Using form As Form1 = OpenForm1()
            ' Only pane 2 is checked in this and the next two calls.
            AssertSends(form, form.CryptopiaToolStripMenuItem, Nothing, "https://www.cryptopia.co.nz/")
            AssertSends(form, form.CoinExchangeToolStripMenuItem, Nothing, "https://www.coinexchange.io/")
            AssertSends(form, form.CryptoHubToolStripMenuItem, Nothing, "https://cryptohub.online/")
            AssertSends(form, form.CryptoSlateToolStripMenuItem, Nothing, Nothing, "https://cryptoslate.com/")
        End Using
    End Sub

    <Fact>
    Public Sub MiniMiningLearnTradingSendsPane2()
        Using form As Form1 = OpenForm1()
            ' Only pane 2 is checked.
            AssertSends(form, form.LearnTradingToolStripMenuItem, Nothing, "https://coins2learn.com/")
        End Using
    End Sub

    <Fact>
    Public Sub UtilitiesItemsSendTheirPanes()
        Using form As Form1 = OpenForm1()
            AssertSends(form, form.Calculator3ToolStripMenuItem, Nothing, Nothing, Nothing,
                        "https://www.google.com/search?num=100&newwindow=1&source=hp&ei=NcekWqqRN4KjzwKt0Z_wCg&q=calculator&oq=calculator&gs_l=psy-ab.3..0l10.2996.6582.0.6863.13.10.0.1.1.0.91.687.9.10.0....0...1c.1.64.psy-ab..2.10.700.0..0i131k1.55.6WjCiUlmxU4")
            AssertSends(form, form.Calculator1com3ToolStripMenuItem, Nothing, Nothing, Nothing, "http://calculator-1.com/")
            AssertSends(form, form.HangoutsGoogleToolStripMenuItem, Nothing, Nothing, "https://hangouts.google.com/")
            ' Six entries, so only pane 6 is checked; its start page already matches this address
            ' once both sides go through AbsoluteUri, so the placeholder navigation in AssertSends
            ' is what makes the test depend on the click.
            AssertSends(form, form.CurrentTime6ToolStripMenuItem, Nothing, Nothing, Nothing, Nothing, Nothing, "http://clocktab.com")
        End Using
    End Sub

    <Fact>
    Public Sub FullScopesSendsPane3ToEtherscan()
        Using form As Form1 = OpenForm1()
            ' Only pane 3 is checked.
            AssertSends(form, form.FULLSCOPESToolStripMenuItem, Nothing, Nothing, "https://etherscan.io/")
        End Using
    End Sub
End Class
