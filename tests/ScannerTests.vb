Imports System.IO
Imports Scanner

''' <summary>frmScanner: the picture file is chosen, then the page is scanned to it.</summary>
Public Class ScannerTests
    Private Shared Function OpenScanner(ByVal pictureFile As String) As frmScanner
        Dim form As frmScanner = Nothing
        UI.Run(Sub()
                   form = New frmScanner()
                   form.Show()
                   If pictureFile IsNot Nothing Then
                       form.GetType().GetField("PictureFile", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(form, pictureFile)
                       form.PathTextbox.Text = pictureFile
                   End If
               End Sub)
        Return form
    End Function

    <Fact>
    Public Sub PathButtonShowsTheChosenFileInThePathBox()
        Dim target As String = Path.Combine(Path.GetTempPath(), "chosen.png")
        Dim form As frmScanner = OpenScanner(Nothing)
        UI.Run(Sub()
                   Dim chooser As New System.Windows.Forms.Timer With {.Interval = 100}
                   AddHandler chooser.Tick, Sub()
                                                For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                    If dialog.Text = "...حفظ صورة" Then
                                                        chooser.Stop()
                                                        Controls(dialog).OfType(Of ComboBox).First(Function(box) box.Visible AndAlso box.DropDownStyle = ComboBoxStyle.DropDown).Text = target
                                                        Controls(dialog).OfType(Of Button).First(Function(button) button.Visible AndAlso button.Text.Replace("&", "") = "Save").PerformClick()
                                                    End If
                                                Next
                                            End Sub
                   chooser.Start()
                   form.PathButton.PerformClick()
                   chooser.Dispose()
                   Assert.Equal(target, form.PathTextbox.Text)
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub WithNoPathScanAsksForOneAndScansNothing()
        NewPage()
        Dim form As frmScanner = OpenScanner(Nothing)
        Assert.Equal({"خفظ بأسم"}, UI.Answering(Sub() form.ScannerButton.PerformClick()))
        UI.Run(Sub()
                   Assert.Null(form.PictureBox.Image)
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ScanWritesThePageToTheFileAndShowsIt()
        Dim page As String = NewPage()
        Dim target As String = Path.GetTempFileName()
        Dim form As frmScanner = OpenScanner(target)
        Assert.Empty(UI.Answering(Sub() form.ScannerButton.PerformClick()))
        UI.Run(Sub()
                   Assert.Equal(File.ReadAllBytes(page), File.ReadAllBytes(target))
                   Assert.Equal(New Size(40, 30), form.PictureBox.Image.Size)
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AFailedScanDeletesTheFileAndSaysSo()
        Environment.SetEnvironmentVariable("TWAIN_PAGE", Nothing)
        Dim target As String = Path.GetTempFileName()
        Dim form As frmScanner = OpenScanner(target)
        Assert.Equal({"المسح الضوئي"}, UI.Answering(Sub() form.ScannerButton.PerformClick()))
        Assert.False(File.Exists(target))
        UI.Run(Sub() form.Close())
    End Sub

    ''' <summary>A 40 by 30 picture put on the scanner's glass (TWAIN_PAGE).</summary>
    Private Shared Function NewPage() As String
        Dim page As String = Path.Combine(Path.GetTempPath(), "page.png")
        Using picture As New Bitmap(40, 30)
            picture.Save(page, Imaging.ImageFormat.Png)
        End Using
        Environment.SetEnvironmentVariable("TWAIN_PAGE", page)
        Return page
    End Function

    Private Shared Iterator Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandChild In Controls(child)
                Yield grandChild
            Next
        Next
    End Function
End Class
