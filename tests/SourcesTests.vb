Imports System.IO
Imports RSS

''' <summary>frmRSS3, the form that adds and runs a new RSS source (CMS14 on the bar).</summary>
Public Class SourcesTests
    ''' <summary>
    ''' The sources file sits beside the running program. Each test deletes it first, so it starts
    ''' with no saved sources.
    ''' </summary>
    Private ReadOnly SourcesFile As String = Path.Combine(Application.StartupPath, "GalmeRexVipDS.xml")

    Private Shared Function OpenSources(ByVal bar As frmRSS1) As frmRSS3
        Return UI.Opened(Of frmRSS3)(Sub() bar.CMS14.PerformClick())
    End Function

    ''' <summary>
    ''' Types the name and address, then presses Add. Returns the captions of any message boxes the
    ''' add shows.
    ''' </summary>
    Private Shared Function Add(ByVal form As frmRSS3, ByVal name As String, ByVal url As String) As List(Of String)
        Return UI.Answering(Sub()
                                form.NameTextBox.Text = name
                                form.URLTextBox.Text = url
                                form.AddButton.PerformClick()
                            End Sub)
    End Function

    <Fact>
    Public Sub AddedSourcesAreSavedListedAgainAndRunOnTheBar()
        File.Delete(SourcesFile)
        Using server As New FeedServer()
            Dim bar As frmRSS1 = BarTests.StartBar(False)
            Dim form As frmRSS3 = OpenSources(bar)
            ' Opening the sources form is expected to hide the bar.
            UI.Run(Sub() Assert.False(bar.Visible))
            Add(form, "One", server.Feed("one.xml", "X"))
            Add(form, "Two", server.Feed("two.xml", "Y", "Z"))
            UI.Run(Sub() form.Close())

            Dim saved As New GalmeRexVipDS
            saved.ReadXml(SourcesFile)
            ' FIELD1 is expected to number the rows from 1 in the order they were added. FIELD2
            ' holds the name and FIELD3 the address.
            Assert.Equal({"1 One " & server.Root & "one.xml", "2 Two " & server.Root & "two.xml"},
                         saved.TRSSDatabase.Cast(Of GalmeRexVipDS.TRSSDatabaseRow).Select(Function(row) row.FIELD1 & " " & row.FIELD2 & " " & row.FIELD3))

            ' Reopening the form checks that the names are listed again from the saved file.
            form = OpenSources(bar)
            UI.Run(Sub()
                       Assert.Equal({"One", "Two"}, form.ListBox1.Items.Cast(Of Object).Select(Function(item) form.ListBox1.GetItemText(item)))
                       form.ListBox1.SelectedIndex = 1
                   End Sub)
            UI.Answering(Sub() form.RunButton.PerformClick())
            UI.Run(Sub()
                       Assert.True(form.IsDisposed)
                       Assert.True(bar.Visible)
                       ' Running the second source is expected to close the form, show the bar
                       ' again and scroll Two's titles newest first: Z, then Y.
                       Assert.Equal("Two : Z *** Y *** ", bar.Label1.Text)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptyAddressIsRefusedAndNothingIsAdded()
        File.Delete(SourcesFile)
        Dim form As frmRSS3 = OpenSources(BarTests.StartBar(False))
        ' An address of a single space counts as empty. One message box is expected, nothing is
        ' listed and no sources file is written.
        Assert.Equal({"مصدر اخبارى جديد"}, Add(form, "None", " "))
        UI.Run(Sub()
                   Assert.Equal(0, form.ListBox1.Items.Count)
                   form.Close()
               End Sub)
        Assert.False(File.Exists(SourcesFile))
    End Sub
End Class
