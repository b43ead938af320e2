Imports System.Net.NetworkInformation

''' <summary>
''' What the forms share: the bar the program starts, the news viewer, the feed last asked for and
''' the connection check.
''' </summary>
Module RSSModule
    ''' <summary>The feed last asked for; NewsBar sets it and the news viewer reads it.</summary>
    Public ViewDetails As String

    ''' <summary>The news bar, the program's main form.</summary>
    Public Bar As New frmRSS1

    Private lastViewer As frmRSS2
    Private viewerFeed As String

    ''' <summary>
    ''' The news viewer of viewer mode. The viewer reads its feed when it loads, so a new one is
    ''' made once another feed is chosen or the last one was closed.
    ''' </summary>
    Public ReadOnly Property Viewer() As frmRSS2
        Get
            If lastViewer Is Nothing OrElse lastViewer.IsDisposed OrElse viewerFeed <> ViewDetails Then
                If lastViewer IsNot Nothing Then lastViewer.Dispose()
                lastViewer = New frmRSS2
                viewerFeed = ViewDetails
            End If
            Return lastViewer
        End Get
    End Property

    ''' <summary>
    ''' True while a network interface other than loopback or a tunnel is up: the check that
    ''' My.Computer.Network.IsAvailable makes on Windows, which under Mono always answers True.
    ''' </summary>
    Public Function InternetStatus() As Boolean
        For Each adapter As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            If adapter.OperationalStatus = OperationalStatus.Up AndAlso _
                adapter.NetworkInterfaceType <> NetworkInterfaceType.Loopback AndAlso _
                adapter.NetworkInterfaceType <> NetworkInterfaceType.Tunnel Then Return True
        Next
        Return False
    End Function
End Module
