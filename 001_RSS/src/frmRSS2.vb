' Lists the items of one RSS feed and opens the chosen item's page in the embedded browser. On
' load, the form hands the address in RSSModule.ViewDetails to RSSChannel, and the items it
' returns become the list's data source, so list positions match feedItems positions. The
' full-story button looks up the selected item by that position and sends WebBrowser1 to its link.
' GetXMLDoc and GetChannelItems fetch and parse the same address themselves, returning title and
' link pairs.
Imports System.IO
Imports System.Net
Imports System.Xml
Partial Public Class frmRSS2
    ''' <summary>
    ''' Set by RSSFeedReader and indexed by FullButton through ListBox1.SelectedIndex.
    ''' </summary>
    Private feedItems As ArrayList

    Private Sub frmRSSFeedReader_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        RSSFeedReader(RSSModule.ViewDetails)
    End Sub

    Private Function GetXMLDoc(ByVal node As String) As XmlNodeList
        On Error Resume Next
        ' Pull the RSS feed
        Dim nodes As XmlNodeList = Nothing
        ' The node argument only chooses the XPath. The address always comes from
        ' RSSModule.ViewDetails.
        Dim request As WebRequest = WebRequest.Create(RSSModule.ViewDetails)
        Dim resp As WebResponse = request.GetResponse()
        Dim rssStream As Stream = resp.GetResponseStream()

        Dim rssDoc As New XmlDocument()
        ' With no resolver set, loading does not fetch external DTDs or entities named in the
        ' feed.
        rssDoc.XmlResolver = Nothing
        rssDoc.Load(rssStream)
        ' Closing the response closes its stream too, and frees the connection.
        resp.Close()

        ' Parse the Items in the RSS file
        nodes = rssDoc.SelectNodes(node)

        Return nodes
    End Function

    Public Function GetChannelItems() As System.Collections.ArrayList
        On Error Resume Next
        Dim items As New ArrayList()
        Dim nodes As XmlNodeList = GetXMLDoc("rss/channel/item")

        For Each itemNode As XmlNode In nodes
            Dim item As New RSSItem()

            With item
                .Title = itemNode.SelectSingleNode("title").InnerText
                .Link = itemNode.SelectSingleNode("link").InnerText
            End With

            items.Add(item)
        Next

        Return items
    End Function

    Public Sub RSSFeedReader(ByVal mychannel As String)
        On Error Resume Next
        ' Create Channel
        Dim objRSSChannel As New RSSChannel(mychannel)
        LinkLabel1.Text = ""
        ' Creates link entry 0, which FullButton later fills through Links.Item(0).LinkData.
        LinkLabel1.Links.Add(0, 1, "")

        ' Parse Items
        feedItems = objRSSChannel.GetChannelItems()
        Me.ListBox1.DisplayMember = "Title"
        Me.ListBox1.ValueMember = "Title"
        Me.ListBox1.DataSource = feedItems
    End Sub

    Private Sub FullButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullButton.Click
        On Error Resume Next
        If ListBox1.Items.Count > 0 Then
            MessageBox.Show("من فضلك انتظر قليلاً جارى تحميل تفاصيل الخبر", "تفاصيل الخبر", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            ' This works because feedItems is the DataSource, so the selected index is the same
            ' position in both.
            Dim itm As RSSItem = feedItems(ListBox1.SelectedIndex)
            LinkLabel1.Text = itm.Link
            LinkLabel1.Links.Item(0).LinkData = itm.Link
            ' Clearing first blanks the previous story while the new page loads.
            WebBrowser1.DocumentText = ""
            WebBrowser1.Navigate(LinkLabel1.Text)
        End If
    End Sub
    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
        On Error Resume Next
        WebBrowser1.GoBack()
    End Sub
    Private Sub ForwardButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardButton.Click
        On Error Resume Next
        WebBrowser1.GoForward()
    End Sub
End Class
