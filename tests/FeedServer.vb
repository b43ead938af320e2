Imports System.Net
Imports System.Text

''' <summary>Serves RSS feeds from 127.0.0.1 and counts the requests it gets.</summary>
Public Class FeedServer
    Implements IDisposable

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly feeds As New Dictionary(Of String, String)
    Public ReadOnly Root As String
    Public Requests As Integer

    Public Sub New()
        ' A TcpListener bound to port 0 is given a free port by the system. The listener is
        ' stopped at once so that HttpListener can take that port under Root.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Root = "http://127.0.0.1:" & CType(probe.LocalEndpoint, IPEndPoint).Port & "/"
        probe.Stop()
        listener.Prefixes.Add(Root)
        listener.Start()
        listener.BeginGetContext(AddressOf Answer, Nothing)
    End Sub

    ''' <summary>Serves an RSS channel with the given titles at path; item n links to Root/n.</summary>
    Public Function Feed(ByVal path As String, ParamArray titles As String()) As String
        ' Select's index overload numbers items from 0, so titles A and B link to Root & "item0"
        ' and Root & "item1".
        Dim items = titles.Select(Function(t, n) "<item><title>" & t & "</title><link>" & Root & "item" & n & "</link></item>")
        ' Titles are inserted without escaping. Calling Feed again for the same path replaces the
        ' body served there.
        feeds(path) = "<?xml version=""1.0"" encoding=""utf-8""?><rss version=""2.0""><channel><title>t</title>" & String.Concat(items) & "</channel></rss>"
        Return Root & path
    End Function

    Private Sub Answer(ByVal result As IAsyncResult)
        Dim context As HttpListenerContext
        Try
            context = listener.EndGetContext(result)
            ' The next accept is started before this request is answered, so the server keeps
            ' serving later requests. Once Dispose has closed the listener, EndGetContext throws
            ' and the chain of accepts ends here.
            listener.BeginGetContext(AddressOf Answer, Nothing)
        Catch ex As Exception
            Return
        End Try
        ' Answer runs on a listener callback thread, hence the interlocked increment. Requests
        ' that get a 404 are counted too.
        Threading.Interlocked.Increment(Requests)
        Dim body As String = Nothing
        ' The request path without its leading slash is the feed key, so /news.xml finds
        ' "news.xml". An unknown path gets 404 with a plain "not found" body.
        context.Response.StatusCode = If(feeds.TryGetValue(context.Request.Url.AbsolutePath.TrimStart("/"c), body), 200, 404)
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(If(body, "not found"))
        context.Response.ContentType = "text/xml"
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub
End Class
