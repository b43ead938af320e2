''' <summary>One item of an RSS channel.</summary>
Public Class RSSItem
    Public Property Title As String
    Public Property Link As String
End Class
