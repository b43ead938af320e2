Partial Public Class frmRSS4
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles ties this method to ButtonXP8.Click, which requires ButtonXP8 to be a WithEvents
    ''' field of this class. The ButtonXP numbers carry no order; each handler stands alone and
    ''' shares no state with the others.
    ''' </summary>
    Private Sub ButtonXP8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP8.Click

        ' Any error from Process.Start, such as iexplore not being found, is swallowed here. The
        ' click then has no effect and the user sees no message. Every handler in this form relies
        ' on the same pattern, so a failed launch is never reported anywhere.
        On Error Resume Next
        ' The URL goes unquoted into the argument string. That works only because it holds no
        ' spaces; a URL with a space would reach the browser as two arguments. Naming iexplore
        ' opens Internet Explorer rather than the user's default browser. No connection check is
        ' made for browser links; offline, the browser shows its own error page instead.
        System.Diagnostics.Process.Start("iexplore", "http://www.bramjnet.com/vb3/forumdisplay.php?s=&daysprune=-1&f=8")
    End Sub

    Private Sub ButtonXP7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP7.Click

        ' Because On Error Resume Next comes before the only statement, it covers just the
        ' Process.Start call, and nothing after it could run in a half-finished state: on failure
        ' the Sub simply reaches End Sub.
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.arabswell.com/vb/forumdisplay.php?s=&daysprune=-1&f=8")
    End Sub



    ''' <summary>
    ''' Each browser handler builds nothing at run time. Program name and address are both literals,
    ''' so the handler reads no form state and needs no control to hold a value, and changing a
    ''' target means editing the string in place.
    ''' </summary>
    Private Sub ButtonXP6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP6.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://news-all.com/index.php")
    End Sub

    Private Sub ButtonXP5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP5.Click

        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.forumw.org/")
    End Sub

    Private Sub ButtonXP14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP14.Click

        On Error Resume Next
        ' Process.Start with shell execution hands the argument string straight to the started
        ' program, without a command interpreter, so the & separators in this query are not read
        ' as command separators and need no escaping.
        System.Diagnostics.Process.Start("iexplore", "http://www.mcafee.com/apps/downloads/security_updates/dat.asp?region=us&segment=enterprise")
    End Sub


    Private Sub ButtonXP13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP13.Click

        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.microsoft.com/downloads/Search.aspx?displaylang=en")
    End Sub

    Private Sub ButtonXP12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP12.Click

        On Error Resume Next
        ' No path follows the host, so the browser asks for the site root. Any redirect the server
        ' answers with is followed by the browser, not by this code, which has finished as soon as
        ' the process is launched.
        System.Diagnostics.Process.Start("iexplore", "http://islamicmedia.wordpress.com")
    End Sub

    Private Sub ButtonXP11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP11.Click

        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.tunisia-sat.com/vb/forumdisplay.php?f=58")
    End Sub

    Private Sub ButtonXP10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP10.Click

        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.nvidia.com/content/drivers/drivers.asp")
    End Sub

    Private Sub ButtonXP19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP19.Click

        On Error Resume Next
        ' The https scheme is handled entirely by the browser. The query values are fixed
        ' literals, so every click opens the same page with the same parameters and nothing from
        ' the user or the form is added.
        System.Diagnostics.Process.Start("iexplore", "https://login.live.com/login.srf?id=2&svc=mail&cbid=24325&msppjph=1&tw=900&fs=1&_lang=EN&lc=1033")
    End Sub

    Private Sub ButtonXP17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP17.Click

        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://upload.9q9q.net/index.html")
    End Sub

    Private Sub ButtonXP23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP23.Click

        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.up14.net/")
    End Sub

    Private Sub ButtonXP22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP22.Click

        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://translate.google.com/translate_t")
    End Sub

    Private Sub ButtonXP20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP20.Click

        On Error Resume Next
        ' The :1 after the host is an explicit port in the address, so the browser connects on
        ' port 1 instead of the scheme's default. Removing it would change which service is
        ' reached.
        System.Diagnostics.Process.Start("iexplore", "http://hewar.khayma.com:1/forumdisplay.php?s=c41da3d3b98ccb50ecc7cd08bcfbb4a4&f=12")
    End Sub

    Private Sub ButtonXP29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP29.Click

        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.linkdsl.com/LinkDSL_Code/Pages/Default.aspx?AspxAutoDetectCookieSupport=1")
    End Sub

    Private Sub ButtonXP27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP27.Click

        On Error Resume Next
        ' Every name=value pair here, and the part after #, reaches the browser in one argument
        ' exactly as typed. Process.Start neither checks nor encodes the URL, so a malformed edit
        ' would only show up in the browser.
        System.Diagnostics.Process.Start("iexplore", "http://www.realtek.com.tw/downloads/downloadsView.aspx?Langid=1&PNid=23&PFid=23&Level=4&Conn=3&DownTypeID=3&GetDown=false#AC")
    End Sub

    Private Sub ButtonXP26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP26.Click

        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://forum.amrkhaled.net/forumdisplay.php?s=&daysprune=-1&f=109")
    End Sub

    Private Sub ButtonXP25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP25.Click

        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.kutub.info/library/")
    End Sub

    Private Sub ButtonXP34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP34.Click

        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://ati.amd.com/support/driver.html")
    End Sub

    Private Sub ButtonXP32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP32.Click

        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.vip32.org/index.php")
    End Sub

    Private Sub ButtonXP39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP39.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.fileflyer.com/")
    End Sub

    Private Sub ButtonXP38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP38.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.islamonline.net/Arabic/index.shtml")
    End Sub

    Private Sub ButtonXP37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP37.Click

        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.islamway.com/?iw_s=Quran")
    End Sub

    Private Sub ButtonXP36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP36.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.islamweb.net/ver2/archive/index2.php?vPart=161&thelang=A")
    End Sub

    Private Sub ButtonXP35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP35.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.qquran.com/qu.php?goto=tas")
    End Sub

    Private Sub ButtonXP30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP30.Click


        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.abdelkafy.com/html/modules.php?name=Downloads")
    End Sub

    Private Sub ButtonXP44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP44.Click
        On Error Resume Next

        System.Diagnostics.Process.Start("iexplore", "http://www.vb4arab.com/vb/forumdisplay.php?f=8")
    End Sub


    Private Sub ButtonXP49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP49.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.absba.org/forumdisplay.php?s=&daysprune=&f=2")
    End Sub


    Private Sub ButtonXP54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP54.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.forsonna.info/forumdisplay.php?s=5a5946777749295aa1ca73bba7eb9984&daysprune=-1&f=43")
    End Sub


    Private Sub ButtonXP59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP59.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://dvd4arab.com/forumdisplay.php?f=12")
    End Sub


    Private Sub ButtonXP64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP64.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://university.arabsbook.com/forum10/")
    End Sub

    ''' <summary>
    ''' Unlike the browser links, this target is a file expected in the executable's folder, so the
    ''' button needs no network and has no InternetStatus check.
    ''' </summary>
    Private Sub ButtonXP43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP43.Click
        On Error Resume Next
        ' Opening goes through the shell association for .mht files rather than a named program.
        ' If the file or a handler for it is not found, the error is swallowed and nothing
        ' appears.
        System.Diagnostics.Process.Start("VBLibrary.mht", Application.StartupPath & "\VBLibrary.mht")
    End Sub

    Private Sub ButtonXP58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP58.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.qwled.com/vb/forumdisplay.php?f=20")
    End Sub


    Private Sub ButtonXP63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP63.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.arabteam2000-forum.com/index.php?showforum=62")
    End Sub

    Private Sub ButtonXP42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP42.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://ara.today.reuters.com/News/Default.aspx")
    End Sub

    Private Sub ButtonXP47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP47.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.arabmoheet.net/forum/default.asp?codepage=2&forum_no=33")
    End Sub

    Private Sub ButtonXP52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP52.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.bramj.net/vb/forumdisplay.php?f=6")
    End Sub

    Private Sub ButtonXP57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP57.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.algomhuria.net.eg/algomhuria/today/fpage/")
    End Sub

    Private Sub ButtonXP62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP62.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.ahram.org.eg/")
    End Sub

    Private Sub ButtonXP41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP41.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.moheet.com/")
    End Sub

    Private Sub ButtonXP46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP46.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.almanar.com.lb/NewsSite/News.aspx")
    End Sub

    Private Sub ButtonXP51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP51.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.alalam.ir/")
    End Sub

    Private Sub ButtonXP56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP56.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.masrawy.com/new/default.aspx")
    End Sub

    Private Sub ButtonXP60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP60.Click
        On Error Resume Next
        ' The part after # stays in the browser and is not sent to the server, so the view it
        ' selects is applied by the page's own script.
        System.Diagnostics.Process.Start("iexplore", "http://wikimapia.org/#y=38822591&x=-9843750&z=2&l=0&m=a&v=2")
    End Sub

    Private Sub ButtonXP55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP55.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://billing.telecomegypt.com.eg/TEService/Arabic/Customer_Bill_Inquiry.aspx?Status=Error")
    End Sub

    Private Sub ButtonXP40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP40.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.gooh.net/algarne/")
    End Sub

    Private Sub ButtonXP45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP45.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.ar-tr.com/vb/forumdisplay-f_2.html")
    End Sub


    ''' <summary>
    ''' This handler opens a local text file with Notepad and has no InternetStatus check, so it
    ''' works the same whether or not a connection exists.
    ''' </summary>
    Private Sub ButtonXP61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP61.Click
        On Error Resume Next
        ' Register.txt is located from Application.StartupPath, so it follows the executable's
        ' folder whatever working directory the program was started from.
        Dim YourRegister As String = Application.StartupPath & "\Register.txt"
        ' Notepad is started by name. Start succeeds even when Register.txt is absent, and Notepad
        ' itself then deals with the missing file.
        System.Diagnostics.Process.Start("Notepad.exe", YourRegister)

    End Sub


    Private Sub ButtonXP48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP48.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://vb.lll1.com/")
    End Sub


    ''' <summary>
    ''' This is the first of the stream handlers. Those that follow in this file repeat its body and
    ''' differ only in the address given to the player, apart from ButtonXP66 at the end, which
    ''' opens the browser.
    ''' </summary>
    Private Sub ButtonXP31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP31.Click

        ' The Err.Number test further down depends on this statement. Without it, a failed
        ' Process.Start would throw out of the handler, so neither the Hide nor the error message
        ' would ever run.
        On Error Resume Next
        ' The stream is launched only when InternetStatus() returns True. Otherwise the click does
        ' nothing and the form stays visible.
        If InternetStatus() = True Then
            ' The player is started by name, as iexplore is, so it is found wherever it was
            ' installed. The stream address becomes the player's whole command line, so the
            ' player, not a browser, must understand its scheme and any playlist format behind it.
            System.Diagnostics.Process.Start("realplay.exe", "http://www.alsltanh.com/qran_live.htm")
            ' Under On Error Resume Next, a Process.Start that fails falls through to this line
            ' with Err set: the form then stays and says so. Hide keeps the form instance alive so
            ' it can be shown again, which Close would not.
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub


    Private Sub ButtonXP24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP24.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.customs.gov.eg/dynamic/index.html")
    End Sub

    Private Sub ButtonXP18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP18.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.softwarepatch.com/windows/index.html")
    End Sub

    Private Sub ButtonXP79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP79.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://allyoucanupload.webshots.com/")
    End Sub

    Private Sub ButtonXP78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP78.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("iexplore", "http://www.islam2all.com/vb/forumdisplay.php?s=d5f9d6e03e5389a84ac214aede313124&daysprune=-1&f=51")
    End Sub

    ''' <summary>
    ''' Same pattern as ButtonXP31_Click: launched only when online, form hidden once the player
    ''' started, and a message instead when it could not start.
    ''' </summary>
    Private Sub ButtonXP71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP71.Click
        On Error Resume Next
        If InternetStatus() = True Then
            ' The id in the query is a fixed literal. The player requests this address as written,
            ' and nothing in the handler checks the response or what the server returns for it.
            System.Diagnostics.Process.Start("realplay.exe", "http://live1.interoutemediaservices.com/?id=466e564a-1dd1-4296-8f7b-80beaa31eb33")
            ' RtlReading lays the Arabic text out right to left. With MessageBoxButtons.OK there
            ' is only one button, so Button1 as the default is that OK button.
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)

        End If
    End Sub

    Private Sub ButtonXP67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP67.Click
        On Error Resume Next
        If InternetStatus() = True Then
            ' An address ending in .asx points at a playlist. The player fetches it and follows
            ' the entries inside, so the stream behind it can change on the server without any
            ' change here.
            System.Diagnostics.Process.Start("realplay.exe", "http://www.manartv.com.lb/NewsSite/live.asx")
            ' Process.Start returns once the player process is launched, not once playback begins.
            ' Err.Number is therefore 0, and the form hides, even if the player later fails to
            ' open the stream.
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)

        End If
    End Sub

    Private Sub ButtonXP76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP76.Click
        On Error Resume Next
        If InternetStatus() = True Then
            ' The .wvx address is handed over like the .asx ones. Reading the playlist is left to
            ' the player, and this code never looks at the file's contents.
            System.Diagnostics.Process.Start("realplay.exe", "http://easylink.playstream.com/winlive/Tv-ch2b.wvx")
            ' The message text and all five MessageBox arguments are repeated word for word in
            ' each stream handler. A change to the wording or options has to be made in every
            ' copy, or the buttons will report failure differently.
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)

        End If
    End Sub

    Private Sub ButtonXP15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP15.Click
        On Error Resume Next
        If InternetStatus() = True Then
            System.Diagnostics.Process.Start("realplay.exe", "http://live.irib.ir/alalam.asx")
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub ButtonXP69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP69.Click
        On Error Resume Next
        If InternetStatus() = True Then
            ' This handler and ButtonXP33 use the same host with different paths. They share no
            ' state, so each can be edited or removed without touching the other.
            System.Diagnostics.Process.Start("realplay.exe", "http://live.sis.gov.eg/ch1")
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If

    End Sub

    Private Sub ButtonXP73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP73.Click
        On Error Resume Next
        If InternetStatus() = True Then
            System.Diagnostics.Process.Start("realplay.exe", "http://www.bbc.co.uk/arabic/meta/tx/nb/arabic_live_au_nb.asx")
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub ButtonXP70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP70.Click
        On Error Resume Next
        If InternetStatus() = True Then
            System.Diagnostics.Process.Start("realplay.exe", "http://www.tv-radio.com/station/rmc_moyen_orient/rmc_moyen_orient-20k.asx")
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub ButtonXP74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP74.Click
        On Error Resume Next
        If InternetStatus() = True Then
            ' The playlist address carries its choices in the query string rather than the path.
            ' The player receives the whole string, query included, as its only argument.
            System.Diagnostics.Process.Start("realplay.exe", "http://www.alaqsavoice.ps/cgi-bin/plist.asx?user=alaqsa&ext=file.asx")
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub ButtonXP53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP53.Click
        On Error Resume Next
        If InternetStatus() = True Then
            ' The :8000 is an explicit port with no path after it. The player connects to the
            ' host's root on that port, and the trailing slash is part of the address passed.
            System.Diagnostics.Process.Start("realplay.exe", "http://openquran.de:8000/")
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub ButtonXP65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP65.Click
        On Error Resume Next
        If InternetStatus() = True Then
            System.Diagnostics.Process.Start("realplay.exe", "http://easylink.playstream.com/winlive/Quran_Karimb.wvx")
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub ButtonXP75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP75.Click
        On Error Resume Next
        If InternetStatus() = True Then
            System.Diagnostics.Process.Start("realplay.exe", "http://www.egyptradiotv.com/vbrick/vbs1http.asx")
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub ButtonXP33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP33.Click
        On Error Resume Next
        If InternetStatus() = True Then
            ' Same host as ButtonXP69 but a different path. The two buttons start separate player
            ' processes, and nothing here stops both from playing at once.
            System.Diagnostics.Process.Start("realplay.exe", "http://live.sis.gov.eg/live")
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub ButtonXP21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP21.Click
        On Error Resume Next
        If InternetStatus() = True Then
            ' This points at a numeric host and port with an m3u playlist and query parameters.
            ' The whole string must stay one argument, so it must not gain spaces.
            System.Diagnostics.Process.Start("realplay.exe", "http://213.42.235.12:85/broadwave.m3u?src=1&kbps=56")
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub ButtonXP28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP28.Click
        On Error Resume Next
        If InternetStatus() = True Then
            ' The mms scheme is opened by the player, which is why stream links go to realplay.exe
            ' instead of iexplore. Changing one of these to the browser would leave the scheme
            ' unhandled.
            System.Diagnostics.Process.Start("realplay.exe", "mms://www.barakastreaming.com:8088/QuranRadio")
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub ButtonXP50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP50.Click
        On Error Resume Next
        If InternetStatus() = True Then
            ' The address names a web page rather than a media file. The handler sends it to the
            ' player anyway, unchanged, and hides the form once the launch itself succeeds.
            System.Diagnostics.Process.Start("realplay.exe", "http://www.alnas.tv/live.php")
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub ButtonXP68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP68.Click
        On Error Resume Next
        If InternetStatus() = True Then
            ' rtsp is likewise a streaming scheme passed straight through to the player.
            System.Diagnostics.Process.Start("realplay.exe", "rtsp://us.nbn.nilehelpdesk.com/broadcast/iqraa/iqraa.smil")
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub ButtonXP72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP72.Click
        On Error Resume Next
        If InternetStatus() = True Then
            ' pnm is passed to the player unchanged, the same way as the other stream schemes.
            System.Diagnostics.Process.Start("realplay.exe", "pnm://194.170.242.137/encoder/quran")
            ' The numeric host has no explicit port, so the player uses the default port for the
            ' pnm scheme. The host is written as digits, so no name lookup takes place before the
            ' connection.
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub ButtonXP77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP77.Click
        On Error Resume Next
        If InternetStatus() = True Then
            ' Like the other stream buttons, this one gives the user no feedback when
            ' InternetStatus() returns False. The message appears only when launching the player
            ' fails while the check has passed.
            System.Diagnostics.Process.Start("realplay.exe", "http://www.zitounafm.net/zitounalive.php")
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub ButtonXP16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP16.Click
        On Error Resume Next

        If InternetStatus() = True Then
            ' The address is handed to the player exactly as written, with the same player and
            ' the same hide-after-start behaviour as the other stream buttons.
            System.Diagnostics.Process.Start("realplay.exe", "http://www.channelarab.tv/alresalah-channel.html")
            If Err.Number = 0 Then Me.Hide() Else MessageBox.Show("تعذر تشغيل RealPlayer", "RealPlayer", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub ButtonXP66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP66.Click
        ' With no If block, the only thing after On Error Resume Next is the launch, and a failure
        ' leaves the form as it was without any message.
        On Error Resume Next
        ' Unlike the stream buttons before it, this handler opens the browser and skips the
        ' InternetStatus check, so it runs offline too and never hides the form.
        System.Diagnostics.Process.Start("iexplore", "http://www.3lweb.com/edu/index.php")
    End Sub

End Class
