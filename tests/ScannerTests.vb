Imports System.IO
Imports Scanner

''' <summary>frmScanner: the picture file is chosen, then the page is scanned to it.</summary>
Public Class ScannerTests
    ''' <summary>
    ''' Creates and shows the form on the forms thread. A non-null pictureFile is then typed into
    ''' the path box, as a user would type it.
    ''' </summary>
    Private Shared Function OpenScanner(ByVal pictureFile As String) As frmScanner
        Dim form As frmScanner = Nothing
        UI.Run(Sub()
                   form = New frmScanner()
                   form.Show()
                   If pictureFile IsNot Nothing Then form.PathTextbox.Text = pictureFile
               End Sub)
        Return form
    End Function

    <Fact>
    Public Sub PathButtonShowsTheChosenFileInThePathBox()
        Dim target As String = Path.Combine(Path.GetTempPath(), "chosen.png")
        Dim form As frmScanner = OpenScanner(Nothing)
        UI.Run(Sub()
                   ' The save dialog is modal, so PerformClick returns only once the dialog
                   ' closes. This timer runs inside that modal loop. When it finds the dialog by
                   ' its caption, it stops itself, types the target into the file name box and
                   ' presses Save.
                   Dim chooser As New System.Windows.Forms.Timer With {.Interval = 100}
                   AddHandler chooser.Tick, Sub()
                                                For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                    If dialog.Text = "...حفظ صورة" Then
                                                        chooser.Stop()
                                                        ' Controls walks the whole control tree because the
                                                        ' dialog's fields sit inside nested containers. The
                                                        ' visible editable combo box is taken as the file
                                                        ' name field.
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
        ' A page is put on the glass so that the empty path is the only reason nothing gets
        ' scanned.
        NewPage()
        Dim form As frmScanner = OpenScanner(Nothing)
        Assert.Equal({"خفظ بأسم"}, UI.Answering(Sub() form.ScannerButton.PerformClick()))
        UI.Run(Sub()
                   Assert.Null(form.PictureBox.Image)
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ScanWritesThePageToTheTypedFileAndShowsItReleasingTheLastPicture()
        Dim page As String = NewPage()
        ' GetTempFileName creates an empty file, and each scan is expected to overwrite it with
        ' the page's bytes.
        Dim target As String = Path.GetTempFileName()
        Dim form As frmScanner = OpenScanner(target)
        Dim last As Image = Nothing
        For scan As Integer = 1 To 2
            Assert.Empty(UI.Answering(Sub() form.ScannerButton.PerformClick()))
            UI.Run(Sub()
                       Assert.Equal(File.ReadAllBytes(page), File.ReadAllBytes(target))
                       Assert.Equal(New Size(40, 30), form.PictureBox.Image.Size)
                       ' Reading the size of a disposed Image throws ArgumentException. On the
                       ' second scan this shows that the form let go of the first picture when it
                       ' showed the new one.
                       If last IsNot Nothing Then Assert.Throws(Of ArgumentException)(Function() last.Width)
                       last = form.PictureBox.Image
                   End Sub)
        Next
        UI.Run(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub AFailedScanDeletesTheFileAndSaysSo()
        ' With TWAIN_PAGE unset the scan is expected to fail, show one message box and remove the
        ' target file.
        Environment.SetEnvironmentVariable("TWAIN_PAGE", Nothing)
        Dim target As String = Path.GetTempFileName()
        Dim form As frmScanner = OpenScanner(target)
        Assert.Equal({"المسح الضوئي"}, UI.Answering(Sub() form.ScannerButton.PerformClick()))
        Assert.False(File.Exists(target))
        UI.Run(Sub() form.Close())
    End Sub

    ''' <summary>The program is a copy in a folder of its own, where TWAIN32d.DLL is missing.</summary>
    <Fact>
    Public Sub WithoutTheScannerLibraryTheScanSaysItFailed()
        NewPage()
        ' GetTempFileName reserves a unique name. The file it creates is deleted so that a folder
        ' can take the same name.
        Dim folder As String = Path.GetTempFileName()
        File.Delete(folder)
        Directory.CreateDirectory(folder)
        Dim program As String = Path.Combine(folder, "Scanner.exe")
        File.Copy(GetType(frmScanner).Assembly.Location, program)
        Dim form As Form = Nothing
        UI.Run(Sub()
                   ' LoadFile loads the copy as an assembly separate from the referenced Scanner.
                   ' Its frmScanner is therefore a different type, so the form is held as a plain
                   ' Form and its controls are found by name.
                   form = CType(Activator.CreateInstance(Reflection.Assembly.LoadFile(program).GetType("Scanner.frmScanner")), Form)
                   form.Show()
                   form.Controls("PathTextbox").Text = Path.Combine(folder, "page.png")
               End Sub)
        Assert.Equal({"المسح الضوئي"}, UI.Answering(Sub() CType(form.Controls("ScannerButton"), Button).PerformClick()))
        UI.Run(Sub() form.Close())
    End Sub

    ''' <summary>A 40 by 30 picture put on the scanner's glass (TWAIN_PAGE).</summary>
    Private Shared Function NewPage() As String
        ' The page is saved to a fixed temporary path, so each call overwrites the page from the
        ' previous call.
        Dim page As String = Path.Combine(Path.GetTempPath(), "page.png")
        Using picture As New Bitmap(40, 30)
            picture.Save(page, Imaging.ImageFormat.Png)
        End Using
        Environment.SetEnvironmentVariable("TWAIN_PAGE", page)
        Return page
    End Function

    ''' <summary>
    ''' The walk is depth first: each child is yielded before its own descendants, at any depth.
    ''' </summary>
    Private Shared Iterator Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandChild In Controls(child)
                Yield grandChild
            Next
        Next
    End Function
End Class
