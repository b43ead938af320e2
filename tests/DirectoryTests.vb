Imports RSS

''' <summary>The sites directory frmRSS4 (CMS111 on the bar) and the programs it starts.</summary>
Public Class DirectoryTests
    ''' <summary>
    ''' Starts the bar in bar mode, opens the directory from its CMS111 menu item and returns the
    ''' newest frmRSS4.
    ''' </summary>
    Private Shared Function OpenDirectory() As frmRSS4
        Dim bar As frmRSS1 = BarTests.StartBar(False)
        Return UI.Opened(Of frmRSS4)(Sub() bar.CMS111.PerformClick())
    End Function

    <Fact>
    Public Sub ASiteButtonOpensItsAddressInIexplore()
        Dim form As frmRSS4 = OpenDirectory()
        ' Launched captures what the started process writes to standard output. The test compares
        ' that output with the expected command and address, and expects the directory to stay
        ' open.
        Assert.Equal("iexplore http://www.moheet.com/", Host.Launched(Sub() UI.Run(Sub() form.ButtonXP41.PerformClick())))
        UI.Run(Sub()
                   Assert.True(form.Visible)
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AStreamButtonOnlineOpensTheStreamInRealPlayerAndHidesTheDirectory()
        Dim form As frmRSS4 = OpenDirectory()
        Assert.Equal("realplay.exe http://www.alsltanh.com/qran_live.htm", Host.Launched(Sub() UI.Answering(Sub() form.ButtonXP31.PerformClick())))
        UI.Run(Sub()
                   Assert.False(form.Visible)
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AStreamButtonWithNoPlayerSaysSoAndKeepsTheDirectory()
        Dim form As frmRSS4 = OpenDirectory()
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        ' With PATH cut down to the system folders the player cannot be found. A message box is
        ' then expected and the directory should stay visible. The Finally block restores PATH for
        ' later tests.
        Environment.SetEnvironmentVariable("PATH", "/usr/bin:/bin")
        Try
            Assert.Equal({"RealPlayer"}, UI.Answering(Sub() form.ButtonXP31.PerformClick()))
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
        UI.Run(Sub()
                   Assert.True(form.Visible)
                   form.Close()
               End Sub)
    End Sub
End Class
