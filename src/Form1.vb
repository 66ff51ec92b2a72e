Imports System.IO
Imports System.Net


''' <summary>
''' Main window that hosts several embedded browser panes (WebBrowser1 to WebBrowser4 and
''' WebBrowser6) and fills them with preset pages, local PDFs and video embeds when menu items are
''' clicked. On load it asks the update server for a version string and offers a download if that
''' string differs from the running version. Only WebBrowser3 is wired to the address bar: Enter in
''' TextBox1 or the go button passes the text through Navigate, WebBrowser3's Navigated event writes
''' the final URL back into TextBox1, and CanGoBackChanged keeps the back button in step with its
''' history. The form keeps no fields of its own, so the only shared state is the controls
''' themselves, and any later menu click overwrites whatever a pane was showing.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The update check runs synchronously inside Load, so the window is not shown until the
        ' server answers or the request fails. Only WebException is swallowed, so being offline or
        ' an unreachable server lets the form open silently, but any other exception thrown by the
        ' check still escapes Load.
        Try
            Me.CheckForUpdates()
        Catch ex As WebException
        End Try
    End Sub

    Sub CheckForUpdates()
        ' The version file's URL is built by plain concatenation, so the UpdateServer setting must
        ' already end with a separator (for example a trailing slash). Otherwise the file name is
        ' glued onto the last path segment.
        Dim request As HttpWebRequest = DirectCast(WebRequest.Create(My.Settings.UpdateServer & "Update.txt?dl=1"), HttpWebRequest)
        ' GetResponse blocks the UI thread. It throws WebException both for network failures and
        ' for non-success HTTP status codes, and Form1_Load catches exactly that type.
        Dim response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
        Dim reader As New StreamReader(response.GetResponseStream())
        Dim latestVersion As String = reader.ReadToEnd().Trim()
        reader.Close()
        response.Close()
        Dim currentVersion As String = Application.ProductVersion
        If latestVersion = currentVersion Then
            MsgBox("CONGRATUALTIONS!.......SERVER UPDATE CHECK: Latest Version Running - ENJOY! :D", vbOKOnly + vbSystemModal, "Blockchain Message")
        Else
            MsgBox("UPDATE >>>AVAILABLE!<<< Download Will Begin After You Close This Box. NOTE: ALL PCs Now Block .exe files by default. You must remember to Run Anyway or Open File if blocked by your Firewall and anti-virus software.  This is a SAFE file! :=D", vbOKOnly + vbSystemModal, "Blockchain Message")
            ' Process.Start is given a URL rather than an executable, so the shell hands it to the
            ' system's default handler for web addresses, which then performs the download. The
            ' call returns immediately and nothing here waits for or checks the downloaded file.
            Process.Start(My.Settings.UpdateServer & "CryptoCoinWealthBuilder.exe?dl=1")
        End If
    End Sub

    ''' <summary>
    ''' Normalises free-form address-bar text and loads it into WebBrowser3 only; the other panes
    ''' are driven solely by the menu handlers.
    ''' </summary>
    Private Sub Navigate(ByVal address As String)
        ' Empty input is ignored, so pressing Enter on a blank address bar does nothing.
        If String.IsNullOrEmpty(address) Then Return
        If address.Equals("about:blank") Then Return
        If Not address.StartsWith("http://") And _
               Not address.StartsWith("https://") Then
            address = "http://" + address
        End If
        Try
            ' Building a Uri first means malformed text fails here, before it reaches the browser
            ' control.
            WebBrowser3.Navigate(New Uri(address))
        Catch e As System.UriFormatException
            Return
        End Try

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' Only the Enter key submits the text; every other key falls through to normal text
        ' editing.
        If e.KeyCode = Keys.Enter Then
            Navigate(TextBox1.Text)
        End If
    End Sub

    ''' <summary>
    ''' The go button shares the Enter-key path, so both inputs get the same normalisation and error
    ''' handling.
    ''' </summary>
    Private Sub goButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles goButton.Click
        Navigate(TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Runs after every completed navigation in WebBrowser3, including link clicks, redirects and
    ''' menu-driven loads. The address bar therefore shows the final URL rather than the text that
    ''' was typed.
    ''' </summary>
    Private Sub WebBrowser3_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser3.Navigated
        TextBox1.Text = WebBrowser3.Url.ToString()
    End Sub

    Private Sub backButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backButton.Click
        ' Steps back through WebBrowser3's own history. The button is enabled only while CanGoBack
        ' is True, which is kept current by the handler below.
        WebBrowser3.GoBack()
    End Sub

    Private Sub WebBrowser3_CanGoBackChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser3.CanGoBackChanged
        ' Re-evaluated whenever the history state changes, so the back button is disabled at the
        ' start of a session and after history runs out.
        backButton.Enabled = WebBrowser3.CanGoBack
    End Sub

    Private Sub INSTRUCTIONSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles INSTRUCTIONSToolStripMenuItem.Click
        ' The PDF path is resolved relative to the executable's folder, so a Resources directory
        ' must be deployed next to the program. Rendering is left to whatever PDF handling the
        ' embedded browser has.
        WebBrowser4.Navigate(Application.StartupPath & "\Resources\INSTRUCTIONS-TM.pdf")
    End Sub

    ''' <summary>
    ''' Loads all four main panes at once, replacing whatever each one was showing.
    ''' </summary>
    Private Sub ABOUTMIDASToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ABOUTMIDASToolStripMenuItem.Click
        WebBrowser1.Navigate("https://www.youtube.com/playlist?list=PL00000000000000000000000000000001")
        WebBrowser2.Navigate("https://www.youtube.com/playlist?list=PL00000000000000000000000000000002")
        WebBrowser3.Navigate("https://interestnexus.com/groups/?crypto-bitcoin-wealth-building-with-no-risk/")
        WebBrowser4.Navigate("https://www.youtube.com/playlist?list=PL00000000000000000000000000000003")
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs)
        WebBrowser3.Navigate("https://cryptocoincharts.info/")
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs)
        WebBrowser1.Navigate("https://www.bullionvault.com/silver-price-chart.do")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)
        WebBrowser4.Navigate("https://www.tradingview.com/chart/?symbol=btcusd")
    End Sub

    ''' <summary>
    ''' Sets up a four-pane layout: a site in pane 1, an autoplaying video embed in pane 2, and
    ''' pages in panes 3 and 4. The same pages for panes 3 and 4 also appear in the two unattached
    ''' Click handlers above, which would otherwise be the only route to them.
    ''' </summary>
    Private Sub ClassiphoriumcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClassiphoriumcomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://classiphorium.com/")
        WebBrowser2.Navigate("https://www.youtube.com/embed/rGdoQubhbVY?&autoplay=1&rel=0")
        WebBrowser3.Navigate("https://cryptocoincharts.info/")
        WebBrowser4.Navigate("https://www.tradingview.com/chart/?symbol=btcusd")
    End Sub

    ''' <summary>
    ''' The classified-site and forum items from here down follow one pattern: the site goes into
    ''' WebBrowser1 and a companion video goes into WebBrowser2, while WebBrowser3 and WebBrowser4
    ''' keep their current content. The embed URLs carry autoplay=1, so each click starts playback
    ''' in pane 2 straight away.
    ''' </summary>
    Private Sub CraigslistorgToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CraigslistorgToolStripMenuItem.Click
        WebBrowser1.Navigate("http://craigslist.org")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub ClassifiedadscomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClassifiedadscomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://classifiedads.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/y4ncO9uHsas?&autoplay=1&rel=0")
    End Sub

    Private Sub GlobalfreeclassifiedadscomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GlobalfreeclassifiedadscomToolStripMenuItem.Click
        WebBrowser1.Navigate("https://www.global-free-classified-ads.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/HCPqoxX4FLY?&autoplay=1&rel=0")
    End Sub

    Private Sub ClazorgToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClazorgToolStripMenuItem.Click
        WebBrowser1.Navigate("http://claz.org")
        WebBrowser2.Navigate("https://www.youtube.com/embed/8RAwBmSp_eY?&autoplay=1&rel=0")
    End Sub

    Private Sub MuamatcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MuamatcomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://muamat.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub AmericanlistedcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AmericanlistedcomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://americanlisted.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/56vQq6UcpIQ?&autoplay=1&rel=0")
    End Sub

    Private Sub UsfreeadscomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UsfreeadscomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://usfreeads.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/ZsD-PxVcD-g?&autoplay=1&rel=0")
    End Sub

    Private Sub PennysaverusacomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PennysaverusacomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://pennysaverusa.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/rYL-MLCSoA8?&autoplay=1&rel=0")
    End Sub

    Private Sub EpagecomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EpagecomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://epage.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub FreeadstimeorgToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FreeadstimeorgToolStripMenuItem.Click
        WebBrowser1.Navigate("http://freeadstime.org")
        WebBrowser2.Navigate("https://www.youtube.com/embed/O7mVEyWt1b8?&autoplay=1&rel=0")
    End Sub

    Private Sub AdhoardscomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdhoardscomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://adhoards.com")
        ' Unlike its neighbours, pane 2 receives a search-results page here instead of an embed,
        ' so nothing plays automatically.
        WebBrowser2.Navigate("https://www.youtube.com/results?search_query=posting+software+2017")
    End Sub

    Private Sub FreeclassifiedscomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FreeclassifiedscomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://freeclassifieds.com")
        ' Pane 2 gets a full watch page with a playlist rather than an embed URL, so the whole
        ' page layout loads in the pane.
        WebBrowser2.Navigate("https://www.youtube.com/watch?v=IJ7p67YTzAw&list=PLKbozFYlEHdA3lHxMAb047zdxOv_7AKcL")
    End Sub

    Private Sub BuysellcommunitycomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BuysellcommunitycomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://buysellcommunity.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/wZsPciAejmU?&autoplay=1&rel=0")
    End Sub

    Private Sub FreeadscitycomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FreeadscitycomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://freeadscity.com")
        ' Pane 2 shows an article page instead of a video for this item.
        WebBrowser2.Navigate("http://topbestlisted.com/2014/high-effective-and-successful-classified-marketing-strategies/")
    End Sub

    Private Sub TreasureclassifiedscomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TreasureclassifiedscomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://treasureclassifieds.com")
        ' Many of the following items reuse one video id, so changing that shared video means
        ' editing every handler that contains it; no constant is shared between them.
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub Ipost360comToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Ipost360comToolStripMenuItem.Click
        WebBrowser1.Navigate("http://ipost360.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub GoodideocomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GoodideocomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://goodideo.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub SwapacecomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SwapacecomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://swapace.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub GenclassifiedscomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GenclassifiedscomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://genclassifieds.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub FilibicomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FilibicomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://filibi.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub DigitalpointcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DigitalpointcomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://digitalpoint.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub WarriorforumcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WarriorforumcomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://warriorforum.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub BlackhatworldcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlackhatworldcomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://blackhatworld.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub AffiliatefixcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AffiliatefixcomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://affiliatefix.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub WebmastersuncomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebmastersuncomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://webmastersun.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub WebhostingtalkcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebhostingtalkcomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://webhostingtalk.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub UKbusinessforumscoukToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UKbusinessforumscoukToolStripMenuItem.Click
        WebBrowser1.Navigate("http://ukbusinessforums.co.uk")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub FastlaneforumcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FastlaneforumcomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://fastlaneforum.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub SeomasteringcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SeomasteringcomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://seomastering.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub V7ncomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles V7ncomToolStripMenuItem.Click
        ' Some entries point at a forum subpath rather than the bare domain. Each address is
        ' written out literally, so a scheme or path change has to be made per handler.
        WebBrowser1.Navigate("http://www.v7n.com/forums/")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub WebmasterworldcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebmasterworldcomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://webmasterworld.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub SeoclerkscomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SeoclerkscomToolStripMenuItem.Click
        WebBrowser1.Navigate("https://www.seoclerks.com/faq")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub WickedfirecomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WickedfirecomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://wickedfire.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub MoneymakerdiscussioncomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MoneymakerdiscussioncomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.moneymakerdiscussion.com/forum/index.php")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub ForumsseochatcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ForumsseochatcomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://forums.seochat.com/")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub ForumssearchenginewatchcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ForumssearchenginewatchcomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://forums.searchenginewatch.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub EwebdiscussioncomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EwebdiscussioncomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://ewebdiscussion.com")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub ThebotnetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ThebotnetToolStripMenuItem.Click
        WebBrowser1.Navigate("http://thebot.net")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub FatgeckocomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FatgeckocomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://fatgecko.com/")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub WebhostingmarketcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebhostingmarketcomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://webhosting-market.com/")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub MoneymakergroupcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MoneymakergroupcomToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.moneymakergroup.com/forums.html")
        WebBrowser2.Navigate("https://www.youtube.com/embed/3obOM0U1EiQ?&autoplay=1&rel=0")
    End Sub

    Private Sub LocalBizEmailSearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LocalBizEmailSearchToolStripMenuItem.Click
        ' The bracketed tokens in these search queries are sent literally and are never
        ' substituted by this code. The user is expected to edit the query in the pane, or in the
        ' search page's own box, after it loads.
        WebBrowser1.Navigate("https://www.google.com/search?safe=off&site=&source=hp&q=[LOCATION]+[BUSINESSTYPE]+contact+us")
        WebBrowser2.Navigate("https://www.youtube.com/embed/Co4ygPwxogc?&autoplay=1&rel=0")
        ' Pane 3 gets a second search template, alongside the first one in pane 1, so the two
        ' searches can be compared side by side.
        WebBrowser3.Navigate("https://www.google.com/search?safe=off&site=&source=hp&q=[owner-or-title]+[location]+email@gmail.com")
        WebBrowser4.Navigate("https://tools.verifyemailaddress.io/Apps/Email_Extractor")
    End Sub
    
    Private Sub WorkshopStrategyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WorkshopStrategyToolStripMenuItem.Click
        ' The site filter is already URL-encoded (%3A), so it survives Navigate unchanged; both q
        ' and oq carry the same text.
        WebBrowser1.Navigate("https://www.google.com/search?safe=off&site=&source=hp&q=site%3A+craigslist.org+financial+workshop&oq=site%3A+craigslist.org+financial+workshop")
        ' This embed URL has no video id before the query string, so the result depends entirely
        ' on how the video host handles an empty id.
        WebBrowser2.Navigate("https://www.youtube.com/embed/?&autoplay=1&rel=0")
        WebBrowser3.Navigate("https://www.google.com/search?safe=off&site=&source=hp&q=site%3A+craigslist.org+financial+class&oq=site%3A+craigslist.org+financial+class")
        WebBrowser4.Navigate("https://meetup.com")
    End Sub

    Private Sub GMAILToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GMAILToolStripMenuItem.Click
        ' The mail and contacts items below load only WebBrowser4 and leave the other panes
        ' untouched, so a login page can sit beside content that is already open.
        WebBrowser4.Navigate("https://www.google.com/contacts/u/0/?cplus=0#contacts")
    End Sub

    Private Sub YAHOOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YAHOOToolStripMenuItem.Click
        WebBrowser4.Navigate("https://login.yahoo.com/?.src=ym&.intl=us&.lang=en-US&.done=https%3a//mail.yahoo.com")
    End Sub

    Private Sub OUTLOOKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OUTLOOKToolStripMenuItem.Click
        ' The login URL embeds fixed query values copied from one session. The pane loads them
        ' exactly as written, with nothing generated per run.
        WebBrowser4.Navigate("https://login.live.com/login.srf?wa=wsignin1.0&rpsnv=13&ct=1502421252&rver=6.7.6640.0&wp=MBI_SSL&wreply=https%3a%2f%2foutlook.live.com%2fowa%2f%3fnlp%3d1%26RpsCsrfState%3d22712d5e-02c3-6cd6-88a9-8ec200ed291e&id=292841&CBCXT=out&fl=wld&cobrandid=90015")
    End Sub

    Private Sub BloggerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BloggerToolStripMenuItem.Click
        ' The continue parameter is percent-encoded so that, after sign-in, the service can return
        ' to the target page.
        WebBrowser1.Navigate("https://accounts.google.com/ServiceLogin?continue=https%3A%2F%2Fwww.blogger.com%2Fhome%23create&service=blogger&ltmpl=blogger&hl=en&elo=1")
        WebBrowser2.Navigate("https://www.youtube.com/embed/XCYMzcddnzA?&autoplay=1&rel=0")
    End Sub
    Private Sub UsedcaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UsedcaToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.usedvictoria.com/")
        WebBrowser2.Navigate("https://www.youtube.com/embed/bY4QHGz_iqY?&autoplay=1&rel=0")
    End Sub

    Private Sub AdCopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdCopyToolStripMenuItem.Click
        ' The text file is opened with the application associated with .txt, outside the form, and
        ' Process.Start throws if the file is missing. The forward slash in the format string sits
        ' after StartupPath's backslashes, a mix that Windows path handling accepts.
        Process.Start(String.Format("{0}/Assets/Text/MasterAdCopyText.txt", Application.StartupPath))
        WebBrowser4.Navigate("http://ezarticlelink.com/articlespinner/free.php") 'Article Spinner
        ' Pane 3 receives a fixed vendor address in this handler, alongside the tool page loaded
        ' into pane 4.
        WebBrowser3.Navigate("http://vendor.example/TaskCMS")
    End Sub

    ''' <summary>
    ''' The exchange and learning items all target WebBrowser2, so choosing one replaces any video
    ''' that a classified or forum item started there.
    ''' </summary>
    Private Sub CryptopiaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CryptopiaToolStripMenuItem.Click
        WebBrowser2.Navigate("https://www.cryptopia.co.nz/")
    End Sub

    Private Sub CoinExchangeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CoinExchangeToolStripMenuItem.Click
        WebBrowser2.Navigate("https://www.coinexchange.io/")
    End Sub

    Private Sub CryptoHubToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CryptoHubToolStripMenuItem.Click
        WebBrowser2.Navigate("https://cryptohub.online/")
    End Sub
   
    Private Sub BitslerwinToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BitslerwinToolStripMenuItem.Click
        ' Process.Start with a bare program name relies on the system finding that executable, for
        ' example through the registered application paths. If it cannot be found, Process.Start
        ' throws and nothing here catches the exception, unlike the update check.
        Process.Start("Firefox", "http://bitsler.win/")
    End Sub
    
    Private Sub LearnTradingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LearnTradingToolStripMenuItem.Click
        WebBrowser2.Navigate("https://coins2learn.com/")
    End Sub

    Private Sub Calculator3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Calculator3ToolStripMenuItem.Click
        ' The calculator search URL carries fixed session and tracking parameters copied verbatim;
        ' only q and oq determine the result shown.
        WebBrowser4.Navigate("https://www.google.com/search?num=100&newwindow=1&source=hp&ei=NcekWqqRN4KjzwKt0Z_wCg&q=calculator&oq=calculator&gs_l=psy-ab.3..0l10.2996.6582.0.6863.13.10.0.1.1.0.91.687.9.10.0....0...1c.1.64.psy-ab..2.10.700.0..0i131k1.55.6WjCiUlmxU4")
    End Sub

    Private Sub Calculator1com3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Calculator1com3ToolStripMenuItem.Click
        WebBrowser4.Navigate("http://calculator-1.com/")
    End Sub

    Private Sub MusicNotation2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MusicNotation2ToolStripMenuItem.Click
        ' Opens in the external browser named by the first argument, like the other Process.Start
        ' items, rather than in an embedded pane.
        Process.Start("Firefox", "https://flat.io/score/000000000000000000000001#_=_")
    End Sub

    Private Sub FULLSCOPESToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FULLSCOPESToolStripMenuItem.Click
        ' Explorer, chat and news items below load a single pane (mostly WebBrowser3) and leave
        ' the rest of the layout as it was.
        WebBrowser3.Navigate("https://etherscan.io/")
    End Sub

    Private Sub HangoutsGoogleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HangoutsGoogleToolStripMenuItem.Click
        WebBrowser3.Navigate("https://hangouts.google.com/")
    End Sub

    ''' <summary>
    ''' The document items from here down share one layout: panes 1 and 2 are given an empty
    ''' address, pane 3 shows a PDF from the Resources folder beside the executable, and pane 4
    ''' always loads the same page. Only the PDF file name changes between these handlers.
    ''' </summary>
    Private Sub DebtReliefToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DebtReliefToolStripMenuItem.Click
        WebBrowser1.Navigate("")
        WebBrowser2.Navigate("")
        WebBrowser3.Navigate(Application.StartupPath & "\Resources\DRAP2.pdf")
        WebBrowser4.Navigate("https://classiphorium.com/")
    End Sub

    Private Sub HostingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HostingToolStripMenuItem.Click
        WebBrowser1.Navigate("")
        WebBrowser2.Navigate("")
        ' This item loads the same instructions PDF as INSTRUCTIONSToolStripMenuItem, but into
        ' pane 3 instead of pane 4.
        WebBrowser3.Navigate(Application.StartupPath & "\Resources\INSTRUCTIONS-TM.pdf")
        WebBrowser4.Navigate("https://classiphorium.com/")
    End Sub

    Private Sub BizStartUpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BizStartUpToolStripMenuItem.Click
        WebBrowser1.Navigate("")
        WebBrowser2.Navigate("")
        WebBrowser3.Navigate(Application.StartupPath & "\Resources\IYB.pdf")
        WebBrowser4.Navigate("https://classiphorium.com/")
    End Sub

    Private Sub HouseBuyingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HouseBuyingToolStripMenuItem.Click
        WebBrowser1.Navigate("")
        WebBrowser2.Navigate("")
        ' File names with spaces are passed as-is within a local path; only the PDF name differs
        ' from the sibling handlers.
        WebBrowser3.Navigate(Application.StartupPath & "\Resources\CUNA HBOA.pdf")
        WebBrowser4.Navigate("https://classiphorium.com/")
    End Sub

    Private Sub DiabetesProgramToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiabetesProgramToolStripMenuItem.Click
        WebBrowser1.Navigate("")
        WebBrowser2.Navigate("")
        WebBrowser3.Navigate(Application.StartupPath & "\Resources\DHBP.pdf")
        WebBrowser4.Navigate("https://classiphorium.com/")
    End Sub

    Private Sub BehavioralProgramToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BehavioralProgramToolStripMenuItem.Click
        WebBrowser1.Navigate("")
        WebBrowser2.Navigate("")
        WebBrowser3.Navigate(Application.StartupPath & "\Resources\ADHD Program.pdf")
        WebBrowser4.Navigate("https://classiphorium.com/")
    End Sub

    Private Sub CurrentTime6ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentTime6ToolStripMenuItem.Click
        ' This is the only handler that drives WebBrowser6, so that pane is separate from the
        ' four-pane layouts used elsewhere.
        WebBrowser6.Navigate("http://clocktab.com")
    End Sub

    Private Sub TelegramChatroomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TelegramChatroomToolStripMenuItem.Click
        ' The invite link opens in the external browser, not in an embedded pane, so the chat runs
        ' in its own window.
        Process.Start("Firefox", "https://t.me/joinchat/INVITE_PLACEHOLDER")
    End Sub

    Private Sub CryptoSlateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CryptoSlateToolStripMenuItem.Click
        WebBrowser3.Navigate("https://cryptoslate.com/")
    End Sub

    Private Sub INSTAGRAMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles INSTAGRAMToolStripMenuItem.Click
        ' Loads pane 1 only; the video pane and the other panes keep their current pages.
        WebBrowser1.Navigate("http://instagram.com")
    End Sub

    Private Sub TwitterFallToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TwitterFallToolStripMenuItem.Click
        ' Reuses WebBrowser3, the pane tied to the address bar, so the URL it ends up on appears
        ' in TextBox1 through the Navigated handler.
        WebBrowser3.Navigate("http://twitterfall.com")
    End Sub
End Class
