Imports System.Xml

''' <summary>The RSS channel at one address.</summary>
Public Class RSSChannel
    Private ReadOnly url As String

    Public Sub New(ByVal url As String)
        Me.url = url
    End Sub

    ''' <summary>
    ''' The RSSItem of each rss/channel/item, in feed order. A feed that cannot be read gives an
    ''' empty list, and an item without a title or link leaves that field unset.
    ''' </summary>
    Public Function GetChannelItems() As ArrayList
        On Error Resume Next
        Dim items As New ArrayList()
        Dim rssDoc As New XmlDocument()
        rssDoc.Load(url)
        For Each node As XmlNode In rssDoc.SelectNodes("rss/channel/item")
            Dim item As New RSSItem()
            item.Title = node.SelectSingleNode("title").InnerText
            item.Link = node.SelectSingleNode("link").InnerText
            items.Add(item)
        Next
        Return items
    End Function
End Class
