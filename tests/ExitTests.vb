Imports RSS

''' <summary>R7: the bar's exit command, or closing the bar, ends the program.</summary>
Public Class ExitTests
    ''' <summary>
    ''' The program of this test, run in a process of its own since ending ends the process: starts
    ''' RSS as RSS.exe does, scrolls the feed args(0) on the bar and opens the news viewer from the
    ''' headlines. Then, as a user's click would come while the timer ticks, it ends the program from
    ''' inside the tick's DoEvents by the exit command, or by closing the bar when args(1) is False.
    ''' </summary>
    Public Shared Sub Main(ByVal args As String())
        Dim bar As frmRSS1 = RSSModule.Bar
        Dim answerer As New Timer With {.Interval = 50, .Enabled = True}
        AddHandler answerer.Tick, Sub() UI.CloseMessageBoxes()
        Dim starter As New Timer With {.Interval = 100}
        AddHandler starter.Tick, Sub()
                                     starter.Stop()
                                     bar.NewsBar(args(0), bar.Label1, "Name")
                                     UI.CallHidden(bar.Label1, "OnClick", EventArgs.Empty)
                                     Dim forms = Threading.SynchronizationContext.Current
                                     Dim clicked As Boolean
                                     Dim click As Threading.SendOrPostCallback = Sub(state)
                                                                                     If clicked OrElse Not New StackTrace().ToString().Contains("DoEvents") Then Return
                                                                                     clicked = True
                                                                                     If CBool(args(1)) Then bar.CMS12.PerformClick() Else bar.Close()
                                                                                 End Sub
                                     Dim user As New Threading.Thread(Sub()
                                                                          While Not clicked
                                                                              forms.Post(click, Nothing)
                                                                              Threading.Thread.Sleep(50)
                                                                          End While
                                                                      End Sub)
                                     user.IsBackground = True
                                     user.Start()
                                 End Sub
        starter.Start()
        GetType(frmRSS1).Assembly.EntryPoint.Invoke(Nothing, {args})
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub TheExitCommandOrClosingTheBarEndsTheProgram(ByVal byMenu As Boolean)
        Using server As New FeedServer()
            Dim start As New ProcessStartInfo(Process.GetCurrentProcess().MainModule.FileName, String.Join(" ", GetType(ExitTests).Assembly.Location, server.Feed("news.xml", "A", "B"), byMenu)) With {.UseShellExecute = False}
            Using program As Process = Process.Start(start)
                Dim ended As Boolean = program.WaitForExit(20000)
                If Not ended Then program.Kill()
                Assert.True(ended, "the program did not end")
                Assert.Equal(0, program.ExitCode)
            End Using
        End Using
    End Sub
End Class
