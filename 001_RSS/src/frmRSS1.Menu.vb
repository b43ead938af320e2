' Handles the form's context-menu items and its scrolling headline label. Most items call NewsBar
' with a feed address, Label1 and an Arabic caption, so every feed goes through the one label, and
' the timer slides that label across Panel1 while flag is True. Clicking the label hides this form
' and opens frmRSS2, which reads its feed address from RSSModule.ViewDetails. Other items open
' frmRSS3 or frmRSS4, toggle a pair of check items, or start an outside process. Every handler
' begins with On Error Resume Next, so any failure is skipped without a message.
Imports System.Xml
Partial Public Class frmRSS1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All feed items follow this pattern: only the address and the caption change, and each passes
    ''' the same Label1, so every feed is shown through the single scrolling label.
    ''' </summary>
    Private Sub CMS4008_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS4008.Click
        ' With Resume Next, an error raised by the NewsBar call, such as from an unreachable feed,
        ' returns quietly to the menu instead of reaching the user.
        On Error Resume Next
        NewsBar("http://www.alwatan.com.sa/news/RSS/RssSport.asp#", Label1, "الوطن السعودية")
    End Sub

    Private Sub CMS4009_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS4009.Click
        On Error Resume Next
        NewsBar("http://www.alriyadh.com/section.sport.xml", Label1, "الرياض السعودية")
    End Sub

    Private Sub CMS4010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS4010.Click
        On Error Resume Next
        NewsBar("http://www.al-jazirah.com.sa/rss/sp.xml#", Label1, "الجزيرة السعودية")
    End Sub

    Private Sub CMS4011_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS4011.Click
        On Error Resume Next
        NewsBar("http://forums.sudaneseonline.org/cs/blogs/news2/rss.aspx#", Label1, "الاحداث السودانية")
    End Sub

    Private Sub CMS4012_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS4012.Click
        On Error Resume Next
        NewsBar("http://newsrss.bbc.co.uk/rss/arabic/sport/rss.xml", Label1, "بى بى سى")
    End Sub

    Private Sub CMS41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS41.Click
        On Error Resume Next
        NewsBar("http://www.nilenews.tv/News/RSS/ScienceRSS.xml", Label1, "النيل")
    End Sub

    Private Sub CMS42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS42.Click
        On Error Resume Next
        NewsBar("http://arabic.cnn.com/rss/cnnarabic_scitech.rss", Label1, "سى ان ان")
    End Sub

    Private Sub CMS43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS43.Click
        On Error Resume Next
        ' This item and several below use the same feed host and differ only in the catid value of
        ' the query string.
        NewsBar("http://www.news-all.com/rss.php?catid=16", Label1, "أخبار الانترنت")
    End Sub

    Private Sub CMS45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS45.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=19", Label1, "أخبار السيارات")
    End Sub

    Private Sub CMS46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS46.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=20", Label1, "أخبار المعارض و المهرجانات العالمية")
    End Sub

    Private Sub CMS47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS47.Click
        On Error Resume Next
        NewsBar("http://www.sehha.com/rss/rss.xml", Label1, "الصحة")
    End Sub

    Private Sub CMS48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS48.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=21", Label1, "أخبار الرعاية و الصحة")
    End Sub

    Private Sub CMS49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS49.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=23", Label1, "أخبار البيئة")
    End Sub

    Private Sub CMS50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS50.Click
        On Error Resume Next
        NewsBar("http://scitech-ar.blogspot.com/feeds/posts/default?alt=rss", Label1, "العالم اليوم")
    End Sub

    Private Sub CMS44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS44.Click
        On Error Resume Next
        NewsBar("http://www.news-all.com/rss.php?catid=18", Label1, "أخبار العلوم و التكنولوجيا")
    End Sub

    Private Sub CMS501_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS501.Click
        On Error Resume Next
        NewsBar("http://www.aitnews.com/feed.xml#", Label1, "البوابة العربية")
    End Sub

    Private Sub CMS502_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS502.Click
        On Error Resume Next
        NewsBar("http://www.khosoba.com/khosoba-ar.xml#", Label1, "خصوبة دوت كوم")
    End Sub

    Private Sub CMS503_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS503.Click
        On Error Resume Next
        NewsBar("http://newsrss.bbc.co.uk/rss/arabic/sci_tech/rss.xml", Label1, "بى بى سى")
    End Sub

    Private Sub CMS504_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS504.Click
        On Error Resume Next
        NewsBar("http://www.fareeda.info/rss/IWO/rss_arabic_health.xml#", Label1, "استشارات طبية")
    End Sub

    Private Sub CMS505_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS505.Click
        On Error Resume Next
        NewsBar("http://www.jeeran.com/blogs/feeds/100000/sampleblog/10000/rss/2/#", Label1, "الثقافة الجنسية")
    End Sub

    ''' <summary>
    ''' Runs on each Timer tick and moves the headline label along the panel.
    ''' </summary>
    Private Sub timMessage_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        On Error Resume Next
        ' Lets queued window messages run on every tick, so menu clicks and label clicks are still
        ' handled while the label keeps moving.
        System.Windows.Forms.Application.DoEvents()
        ' flag is shared form state. While it is False, ticks still run but the label stays where
        ' it is.
        If flag = True Then
            Label1.Left += 2
            ' The label wraps once its left edge is within 20 pixels of the panel's right side.
            ' For example, with a panel 400 wide and a label 150 wide, reaching X = 380 moves it
            ' to -150, so it re-enters fully hidden from the left.
            If Label1.Location.X >= Panel1.Width - 20 Then Label1.Left = -Label1.Width
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        On Error Resume Next
        ' Only hides this form and leaves the timer running. The new frmRSS2 loads whatever
        ' address RSSModule.ViewDetails holds at that moment.
        Me.Hide()
        Dim x As New frmRSS2
        x.Show()
    End Sub

    Private Sub CMS111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS111.Click
        On Error Resume Next
        Dim x As New frmRSS4
        x.Show()
    End Sub

    Private Sub CMS112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS112.Click
        On Error Resume Next
        CMS112.CheckState = Not CMS112.CheckState
        ' After this line the two items are always opposite, so exactly one of them shows a check.
        CMS113.Checked = Not CMS112.Checked
    End Sub
    Private Sub CMS113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS113.Click
        On Error Resume Next
        CMS113.CheckState = Not CMS113.CheckState
        CMS112.Checked = Not CMS113.Checked
    End Sub

    Private Sub CMS14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS14.Click
        On Error Resume Next
        Me.Hide()
        ' Unlike the label click, this path stops the timer, so the label does not keep moving
        ' while the form is hidden.
        Timer.Stop()
        Dim x As New frmRSS3
        x.Show()
    End Sub

    Private Sub frmRSSNewsReader_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        On Error Resume Next
        ' Paint is used as the hook for minimizing: a minimized form is hidden instead of staying
        ' minimized.
        If WindowState = FormWindowState.Minimized Then Me.Hide()
    End Sub
    Private Sub CMS1019_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1019.Click
        On Error Resume Next
        ' Starts the process named in the first argument and passes the address as its command
        ' line, instead of opening the system default browser.
        Process.Start("iexplore", "http://www.moheet.com/direct_moheet.aspx")
    End Sub

    Private Sub CMS58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS58.Click
        On Error Resume Next
        NewsBar("http://forum.amrkhaled.net/external.php", Label1, "عمرو خالد")
    End Sub

    Private Sub CMS1020_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS1020.Click
        On Error Resume Next
        ' The address carries several query parameters joined by &, and it is passed unchanged as
        ' a single string.
        NewsBar("http://news.google.com.eg/nwshp?oe=UTF-8&hl=ar&tab=wn&q=&output=rss", Label1, "جوجل")
    End Sub
End Class
