Imports RSS

''' <summary>The news bar frmRSS1 (RSSModule.Bar) and its news viewer frmRSS2.</summary>
Public Class BarTests
    ''' <summary>
    ''' Caption of the one message box that the tests expect NewsBar to show when it reads a feed
    ''' that loads. Answering returns the captions, so the tests compare them against this value.
    ''' </summary>
    Private Const PleaseWait As String = "اخر الاخبار"

    ''' <summary>The bar as the program starts it, with the given mode checked in its menu.</summary>
    Friend Shared Function StartBar(ByVal viewerMode As Boolean) As frmRSS1
        ' The bar is a form, so it is read and shown on the forms thread through UI.Run. The
        ' Created check skips Show when an earlier call has already created the bar.
        Dim bar As frmRSS1 = Nothing
        UI.Run(Sub()
                   bar = RSSModule.Bar
                   If Not bar.Created Then bar.Show()
                   ' CMS113 checked means viewer mode and CMS112 checked means bar mode. A menu
                   ' item is clicked only when the current check state differs from viewerMode,
                   ' and clicking one item checks it and unchecks the other, as the viewer test
                   ' asserts.
                   If bar.CMS113.Checked <> viewerMode Then If viewerMode Then bar.CMS113.PerformClick() Else bar.CMS112.PerformClick()
               End Sub)
        Return bar
    End Function

    <Fact>
    Public Sub AFeedScrollsItsTitlesNewestFirstOnTheBar()
        Using server As New FeedServer()
            Dim url As String = server.Feed("news.xml", "A", "B", "C")
            Dim bar As frmRSS1 = StartBar(False)
            ' Titles are expected newest first after the name and a colon: feed items A, B, C
            ' appear on the label as C, B, A, each followed by the separator. ViewDetails is
            ' expected to keep the address of the feed just read.
            Assert.Equal({PleaseWait}, UI.Answering(Sub() bar.NewsBar(url, bar.Label1, "Name")))
            UI.Run(Sub()
                       Assert.Equal("Name : C *** B *** A *** ", bar.Label1.Text)
                       Assert.Equal(url, RSSModule.ViewDetails)
                       Assert.True(bar.Visible)
                       Assert.True(bar.Timer.Enabled)
                   End Sub)

            ' The server answers 404 for a path it does not serve, and then only the name prefix
            ' is expected on the label. The captions from this call are not checked.
            UI.Answering(Sub() bar.NewsBar(server.Root & "missing.xml", bar.Label1, "Name"))
            UI.Run(Sub() Assert.Equal("Name : ", bar.Label1.Text))
        End Using
    End Sub

    <Fact>
    Public Sub EachTickMovesTheTitlesTwoPixelsAndWrapsNearTheRightEdge()
        Using server As New FeedServer()
            Dim bar As frmRSS1 = StartBar(False)
            UI.Answering(Sub() bar.NewsBar(server.Feed("news.xml", "A"), bar.Label1, "Name"))
            UI.Run(Sub()
                       ' The timer is stopped so that only the two manual ticks move the label.
                       ' OnTick is protected, hence CallHidden. From Left 100, one tick is
                       ' expected to give 102.
                       bar.Timer.Stop()
                       bar.Label1.Left = 100
                       UI.CallHidden(bar.Timer, "OnTick", EventArgs.Empty)
                       Assert.Equal(102, bar.Label1.Left)
                       ' Starting 21 pixels short of the panel's right edge, one tick is expected
                       ' to wrap the label to minus its own width, just off the panel's left side.
                       bar.Label1.Left = bar.Panel1.Width - 21
                       UI.CallHidden(bar.Timer, "OnTick", EventArgs.Empty)
                       Assert.Equal(-bar.Label1.Width, bar.Label1.Left)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub OfflineTheBarSaysSoAndFetchesNothing()
        Using server As New FeedServer()
            Dim bar As frmRSS1 = StartBar(False)
            Dim before As String = Nothing
            UI.Run(Sub() before = RSSModule.ViewDetails)
            ' Offline runs NewsBar in a network namespace with no interface up, so the loopback
            ' feed server cannot be reached. The test expects one message box, zero requests, an
            ' empty label and ViewDetails unchanged.
            Dim captions = UI.Answering(Sub() Host.Offline(Sub() bar.NewsBar(server.Feed("news.xml", "A"), bar.Label1, "Name")))
            Assert.Equal({"الانترنت"}, captions)
            Assert.Equal(0, server.Requests)
            UI.Run(Sub()
                       Assert.Equal("", bar.Label1.Text)
                       Assert.Equal(before, RSSModule.ViewDetails)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ViewerModeHidesTheBarAndListsTheChosenFeedInTheViewer()
        Using server As New FeedServer()
            Dim bar As frmRSS1 = StartBar(True)
            UI.Run(Sub()
                       Assert.True(bar.CMS113.Checked)
                       Assert.False(bar.CMS112.Checked)
                   End Sub)
            ' Two different feeds are read in turn, to check that the viewer lists only the feed
            ' just chosen and does not append it to the earlier one.
            For Each feed In {"one.xml", "two.xml"}
                UI.Answering(Sub() bar.NewsBar(server.Feed(feed, feed & " A", feed & " B"), bar.Label1, "Name"))
                UI.Run(Sub()
                           Assert.False(bar.Visible)
                           Assert.True(RSSModule.Viewer.Visible)
                           Assert.Equal({feed & " A", feed & " B"}, Titles(RSSModule.Viewer))
                       End Sub)
            Next
            UI.Run(Sub()
                       bar.CMS112.PerformClick()
                       Assert.True(bar.CMS112.Checked)
                       Assert.False(bar.CMS113.Checked)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub AClickOnTheBarOpensTheViewerAndFullButtonShowsTheItemLink()
        Using server As New FeedServer()
            Dim bar As frmRSS1 = StartBar(False)
            UI.Answering(Sub() bar.NewsBar(server.Feed("news.xml", "A", "B"), bar.Label1, "Name"))
            ' OnClick on the label is protected, so it is called by reflection. Opened returns the
            ' newest frmRSS2.
            Dim viewer As frmRSS2 = UI.Opened(Of frmRSS2)(Sub() UI.CallHidden(bar.Label1, "OnClick", EventArgs.Empty))
            UI.Run(Sub()
                       Assert.False(bar.Visible)
                       Assert.Equal({"A", "B"}, Titles(viewer))
                       ' Index 1 is the second item. FeedServer numbers item links from 0, so this
                       ' item's link ends in item1.
                       viewer.ListBox1.SelectedIndex = 1
                   End Sub)
            Assert.Equal({"تفاصيل الخبر"}, UI.Answering(Sub() viewer.FullButton.PerformClick()))
            UI.Run(Sub()
                       Assert.Equal(server.Root & "item1", viewer.LinkLabel1.Text)
                       viewer.Close()
                   End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' GetItemText gives the text the list box shows for each item, whatever type of object the
    ''' item is.
    ''' </summary>
    Private Shared Function Titles(ByVal viewer As frmRSS2) As String()
        Return viewer.ListBox1.Items.Cast(Of Object).Select(Function(item) viewer.ListBox1.GetItemText(item)).ToArray()
    End Function
End Class
