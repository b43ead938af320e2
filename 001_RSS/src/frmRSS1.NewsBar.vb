' Loads an RSS feed picked from a context menu and shows its item titles either in a full-width
' bar near the bottom of the screen or in the companion Viewer form. Every menu handler calls
' NewsBar with a feed address, Label1 and a display name. NewsBar checks connectivity, fetches the
' feed synchronously through the MSXML DOM, joins the titles into the label's text, and then lets
' the CMS112 check state decide which form is visible. The Load handler sets the bar's geometry
' and the default display mode before any feed is chosen. Closing the bar or choosing exit ends
' the whole process.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Partial Public Class frmRSS1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works late-bound under Option Strict Off: RSSShow only needs a Text property, and every
    ''' handler in this form passes Label1.
    ''' </summary>
    Public Sub NewsBar(ByVal URL As String, ByVal RSSShow As Object, ByVal Name As String)

        ' Covers the whole body, so a failing step is skipped and the next one runs. An item whose
        ' title cannot be read leaves headlines as it was, and that item is simply missing from
        ' the text.
        On Error Resume Next
        ' i is the zero-based index into the item node list; items and titles hold late-bound
        ' MSXML node lists.
        Dim i As Long, items As Object
        Dim feedDoc As Object, titles As Object, headlines As String = ""
        ' Hides the bar's tray icon while this form takes over the display.
        Bar.RSSNotifyIcon.Visible = False
        ' Clears the old text and stops the timer first, so nothing from the previous feed moves
        ' while the new one loads.
        Label1.Text = ""
        Timer.Enabled = False
        ' Places the bar 70 pixels above the bottom of the screen bounds and stretches it across
        ' the full width. On a 1920 by 1080 primary screen this gives Top 1010, Width 1920 and
        ' Left 0; the Load handler applies the same geometry.
        Top = My.Computer.Screen.Bounds.Height - 70
        Width = My.Computer.Screen.Bounds.Width
        Left = My.Computer.Screen.Bounds.X
        If InternetStatus() = True Then
            ' The box is modal, so the feed download does not start until this notice is
            ' dismissed.
            MessageBox.Show("من فضلك انتظر قليلاً جارى تحميل البيانات" & vbCrLf & vbCrLf & vbCrLf & "لعرض تفاصيل الاخبار انقر على الشريط اثناء العرض", "اخر الاخبار", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            ' Creates the DOM by ProgID through COM, so this step needs that component registered
            ' on the machine.
            feedDoc = CreateObject("MSXML2.DOMDocument")
            ' With async off, Load returns only after the document is downloaded and parsed, so
            ' the item query sees the whole feed; the UI thread is blocked meanwhile. With
            ' resolveExternals off, external DTDs and entities referenced by the feed are not
            ' fetched.
            feedDoc.async = False
            feedDoc.resolveExternals = False
            feedDoc.Load(URL)
            ' If the feed failed to load or is not RSS, this list comes back empty or Nothing.
            ' Either way headlines stays empty and only the name prefix is shown.
            items = feedDoc.getElementsByTagName("item")
            If Not items Is Nothing Then
                ' Each title goes in front of what was built so far, so the text runs in reverse
                ' document order and ends with a separator. Items titled A, B and C give "C *** B
                ' *** A *** ". An item with no title element raises an error at titles(0) and,
                ' under Resume Next, is left out.
                For i = 0 To items.length - 1
                    titles = items(i).getElementsByTagName("title")
                    headlines = titles(0).Text & " *** " & headlines
                    titles = items.nextNode
                Next
            End If
            ' The display name always comes first: a name N with the titles above yields "N : C
            ' *** B *** A *** ".
            RSSShow.Text = Name & " : " & headlines
            ' Keeps the address of the feed last loaded in ViewDetails; it is set even when the
            ' feed gave no items.
            ViewDetails = URL
            ' With CMS112 checked the scrolling bar is used: this form is shown in Normal state,
            ' Viewer is hidden, flag is raised and the timer started. Otherwise this form hides
            ' and Viewer is shown, and the timer stays stopped from the start of this method.
            If CMS112.Checked = True Then
                Show()
                Viewer.Hide()
                flag = True
                Me.WindowState = FormWindowState.Normal
                Timer.Start()
                ' Sets Left to minus the label's width, so its right edge sits at the form's left
                ' edge and it starts fully out of view.
                Label1.Left = -Label1.Width
            Else
                Me.Hide()
                Viewer.Show()
            End If
        Else
            ' Without a connection only the earlier steps have taken effect: the tray icon stays
            ' hidden, the label is blank and the timer stopped.
            MessageBox.Show("الانترنت لاتعمل ", "الانترنت", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2, _
                MessageBoxOptions.RtlReading)
        End If

    End Sub

    ''' <summary>
    ''' Exit command. The timer is stopped and the tray icon disposed before exiting, so the icon
    ''' does not linger in the notification area after the process ends. End then ends the process:
    ''' when the click comes inside the timer's DoEvents, Mono's DoEvents takes the quit message that
    ''' Application.Exit posts, and the main loop would wait for ever.
    ''' </summary>
    Private Sub CMS12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMS12.Click
        ' Resume Next lets the exit go on even if stopping the timer or disposing the icon fails.
        On Error Resume Next
        Timer.Stop()
        RSSNotifyIcon.Dispose()
        Application.Exit()
        End
    End Sub

    ''' <summary>
    ''' Closing this bar ends the whole application, including the companion window. Application.Exit
    ''' closes the bar again, and under Mono that would call it again without end. End ends the
    ''' process, as in the exit command.
    ''' </summary>
    Private Sub frmEgyRSS1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        ' A single-line If applies to both statements after Then, so End runs only when the close
        ' did not come from Application.Exit. A close raised by Application.Exit falls through and
        ' the form closes normally.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit() : End
    End Sub

    ''' <summary>
    ''' Runs when the form first loads, before any feed is chosen. The timer is kept off, the bar
    ''' gets the same bottom-edge geometry NewsBar uses, and the empty label is parked off the left
    ''' edge.
    ''' </summary>
    Private Sub frmEgyRSS1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Timer.Enabled = False
        Top = My.Computer.Screen.Bounds.Height - 70
        Width = My.Computer.Screen.Bounds.Width
        Left = My.Computer.Screen.Bounds.X
        Label1.Text = ""
        Label1.Left = -Label1.Width
        ' Makes the scrolling bar the default display mode, with CMS113 unchecked. The form starts
        ' minimized until a feed loaded in bar mode sets it back to Normal.
        CMS112.Checked = True
        CMS113.Checked = False
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Each menu handler below differs only in the feed address and the display name passed to
    ''' NewsBar, and all send the titles to Label1. Adding a feed means adding one more handler of
    ''' this shape for its own menu item.
    ''' </summary>
    Private Sub CMS52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS52.Click
        On Error Resume Next
        NewsBar("http://www.almoslim.net/rss/questions.xml", Label1, "المسلم")
    End Sub

    Private Sub CMS54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS54.Click
        On Error Resume Next
        ' Many handlers use the same feed host and differ only in the catid value in the query
        ' string (here 28) and in their display name.
        NewsBar("http://www.news-all.com/rss.php?catid=28", Label1, "أخبار دينية")
    End Sub

    Private Sub CMS51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS51.Click
        On Error Resume Next
        NewsBar("http://www.islamtoday.net/rssfeeds/IslamtodayFeed_questions.xml", Label1, "الاسلام اليوم")
    End Sub

    Private Sub CMS53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS53.Click
        On Error Resume Next
        NewsBar("http://www.jeeran.com/blogs/feeds/100001/blogauthor1/0/rss/2/#", Label1, "عبير الاسلام")
    End Sub

    Private Sub CMS55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS55.Click
        On Error Resume Next
        NewsBar("http://www.scholar-site.example/Rss.ashx#", Label1, "الزين")
    End Sub

    Private Sub CMS56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS56.Click
        On Error Resume Next
        NewsBar("http://www.jeeran.com/blogs/feeds/100002/blogauthor2/0/rss/2/#", Label1, "العاطون")
    End Sub

    Private Sub CMS57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS57.Click
        On Error Resume Next
        NewsBar("http://www.6r63h.com/vb/external.php?type=rss2&forumids=4#", Label1, "طرب")
    End Sub

    ''' <summary>
    ''' This handler has no On Error Resume Next of its own; NewsBar's own handler still keeps
    ''' errors inside it from surfacing.
    ''' </summary>
    Private Sub CMS1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1001.Click
        NewsBar("http://www.aljazeera.net/Portal/RSS/RSS-Portal.xml#", Label1, "الجزيرة")
    End Sub

    Private Sub CMS1002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1002.Click
        On Error Resume Next
        NewsBar("http://www.alarabiya.net/rss/rss_top08.xml#", Label1, "العربية")
    End Sub

    Private Sub CMS1003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1003.Click
        On Error Resume Next
        NewsBar("http://www.nilenews.tv/News/RSS/InternationalRSS.xml ", Label1, "النيل")
    End Sub

    Private Sub CMS1004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1004.Click
        On Error Resume Next
        NewsBar("http://newsrss.bbc.co.uk/rss/arabic/news/rss.xml#", Label1, "بى بى سى")
    End Sub

    Private Sub CMS1005_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1005.Click
        On Error Resume Next
        NewsBar("http://arabic.cnn.com/rss/cnnarabic_topnews.rss#", Label1, "سى ان ان")
    End Sub

    Private Sub CMS1009_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1009.Click
        On Error Resume Next
        ' Uses the same display name as CMS51_Click with a different feed, so the bar's prefix
        ' alone does not tell the two apart.
        NewsBar("http://www.islamtoday.net/rssfeeds/IslamtodayFeed_news.xml", Label1, "الاسلام اليوم")
    End Sub

    Private Sub CMS1010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1010.Click
        On Error Resume Next
        NewsBar("http://www.islammemo.cc/rss.aspx#", Label1, "المفكرة الاسلامية")
    End Sub

    Private Sub CMS1011_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1011.Click
        On Error Resume Next
        NewsBar("http://www.w-n-n.net/external.php?forumids=3", Label1, "الاخبار العالمية")
    End Sub

    Private Sub CMS1012_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1012.Click
        On Error Resume Next
        NewsBar("http://www.alintiqad.com/bar/rss.php", Label1, "الانتقاد")
    End Sub

    Private Sub CMS1017_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1017.Click
        On Error Resume Next
        NewsBar("http://www.afp.com/arabic/rss/stories.xml#", Label1, "وكالة الانباء الفرنسية")
    End Sub

    Private Sub CMS1015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1015.Click
        On Error Resume Next
        ' CMS1015 and CMS1016 point at catid 2 and catid 1 on the same host, so swapping the
        ' values swaps which category each menu item shows.
        NewsBar("http://www.news-all.com/rss.php?catid=2", Label1, "أخبار سياسية عالمية")
    End Sub

    Private Sub CMS1016_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1016.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=1", Label1, "أخبار سياسية عربية")
    End Sub

    Private Sub CMS1007_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1007.Click
        On Error Resume Next
        NewsBar("http://www.wa3ad.org/rss.php#", Label1, "المنار")
    End Sub

    Private Sub CMS1018_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1018.Click
        On Error Resume Next
        NewsBar("http://www.masrawy.com/news/rss/main.aspx", Label1, "مصراوى")
    End Sub

    Private Sub CMS131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS131.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=14", Label1, "أخبار الممثلين")
    End Sub

    Private Sub CMS132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS132.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=11", Label1, "أخبار سينمائية")
    End Sub

    Private Sub CMS133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS133.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=13", Label1, "أخبار المسلسلات")
    End Sub

    Private Sub CMS134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS134.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=12", Label1, "أخبار غنائية")
    End Sub

    Private Sub CMS135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS135.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=25", Label1, "أخبار كتاب العرب")
    End Sub

    Private Sub CMS136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS136.Click
        On Error Resume Next
        ' The trailing space in this name lands just before the " : " separator in the bar text.
        NewsBar("http://www.news-all.com/rss.php?catid=26", Label1, "أخبار الشعر والشعراء ")
    End Sub

    Private Sub CMS137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS137.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=10", Label1, "أخبار الإعلام و الإعلان")
    End Sub

    Private Sub CMS138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS138.Click
        On Error Resume Next
        NewsBar("http://www.arabmag.blogspot.com/rss.xml#", Label1, "المجلة العربية")
    End Sub

    Private Sub CMS8002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS8002.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=30", Label1, "تقارير و مقالات")
    End Sub

    Private Sub CMS8003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS8003.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=29", Label1, "أخبار طريفة")
    End Sub

    Private Sub CMS8005_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS8005.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=15", Label1, "أخبار الموضة")
    End Sub

    Private Sub CMS8006_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS8006.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=17", Label1, "أخبار الألعاب")
    End Sub

    Private Sub CMS8007_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS8007.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=22", Label1, "أخبار المرأة")
    End Sub

    Private Sub CMS8010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS8010.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=7", Label1, "أخبار السياحة و السفر")
    End Sub

    Private Sub CMS8011_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS8011.Click
        On Error Resume Next
        NewsBar("http://www.jeeran.com/blogs/feeds/100003/blogauthor3/0/rss/2.0/#", Label1, "استشارات قانونية")
    End Sub

    Private Sub CMS3001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS3001.Click
        On Error Resume Next
        ' Shares its display name with CMS1002_Click and CMS4001_Click, although the feed differs.
        NewsBar("http://www.alaswaq.net/files/rss/index.xml#", Label1, "العربية")
    End Sub

    Private Sub CMS3002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS3002.Click
        On Error Resume Next
        NewsBar("http://www.nilenews.tv/News/RSS/EconomicRSS.xml", Label1, "النيل")
    End Sub

    Private Sub CMS3003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS3003.Click
        On Error Resume Next
        NewsBar("http://arabic.cnn.com/rss/cnnarabic_business.rss", Label1, "سى ان ان")
    End Sub

    Private Sub CMS3004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS3004.Click
        On Error Resume Next
        NewsBar("http://www.nbe.com.eg/PBfeed.xml#", Label1, "البنك الاهلى المصرى")
    End Sub

    Private Sub CMS3006_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS3006.Click
        On Error Resume Next
        NewsBar("http://rss.arabfinance.com/AfLastnews.rss?id=3&lang=1#", Label1, "النشرة الاقتصادية")
    End Sub

    Private Sub CMS3009_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS3009.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=6", Label1, "أخبار البترول")
    End Sub

    Private Sub CMS3010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS3010.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=4", Label1, "أخبار الشركات")
    End Sub

    Private Sub CMS3011_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS3011.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=8", Label1, "أخبار العقارات و الإنشاءات")
    End Sub

    Private Sub CMS3012_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS3012.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=9", Label1, "أخبار التمويل الشخصي")
    End Sub

    Private Sub CMS3013_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS3013.Click
        On Error Resume Next
        NewsBar("http://feeds.gulfbase.com/gulfbase/ar/economyandbusinessnews", Label1, "أخبار الإقتصاد الخليجى ")
    End Sub

    Private Sub CMS3014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS3014.Click
        On Error Resume Next
        ' A leading space in the display name makes the bar text begin with a space.
        NewsBar("http://feeds.gulfbase.com/gulfbase/ar/marketnews", Label1, " أخبار أسواق المال الخليجية")
    End Sub

    Private Sub CMS3015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS3015.Click
        On Error Resume Next
        NewsBar("http://feeds.gulfbase.com/gulfbase/ar/companynews", Label1, " أخبار الشركات  الخليجية")
    End Sub

    Private Sub CMS3008_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS3008.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=5", Label1, "أخبار مالية")
    End Sub

    Private Sub CMS3016_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS3016.Click
        On Error Resume Next
        NewsBar("http://newsrss.bbc.co.uk/rss/arabic/business/rss.xml", Label1, "بى بى سى")
    End Sub

    Private Sub CMS4001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS4001.Click
        On Error Resume Next
        NewsBar("http://www.alarabiya.net/rss/SportsPage.xml#", Label1, "العربية")
    End Sub

    Private Sub CMS4002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS4002.Click
        On Error Resume Next
        NewsBar("http://www.nilenews.tv/News/RSS/SportRSS.xml", Label1, "النيل")
    End Sub

    Private Sub CMS4003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS4003.Click
        On Error Resume Next
        NewsBar("http://arabic.cnn.com/rss/cnnarabic_sport.rss", Label1, "سى ان ان")
    End Sub

    Private Sub CMS4005_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS4005.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=27", Label1, "أخبار الرياضة")
    End Sub

    Private Sub CMS4006_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS4006.Click
        On Error Resume Next
        NewsBar("http://www.aljarida.com/aljarida/RSS.aspx?id=39", Label1, " الجريدة الكويتية")
    End Sub

    Private Sub CMS4004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS4004.Click
        On Error Resume Next
        ' The address is passed to the DOM loader exactly as written, long query string included.
        NewsBar("http://boardreader.com/fp/mntd_alriad_l_al_bd_17166/www_sport4ever_net_qna_alriad_l_al_bd_121812.html?rss=lt&format=RSS2.0#", Label1, "منتدى الرياضة")
    End Sub

    Private Sub CMS4007_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS4007.Click
        On Error Resume Next
        ' Like every handler here, this one only names the feed; loading, parsing and the choice
        ' of display mode all stay in NewsBar.
        NewsBar("http://www.annahar.com/rss/rsssports.xml", Label1, "النهار اللبنانية")
    End Sub

End Class
