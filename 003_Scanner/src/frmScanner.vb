Imports System.Runtime.InteropServices
Imports System.IO

''' <summary>
''' Form for picking a target file, choosing a TWAIN source and scanning straight to that file.
''' </summary>
Public Class frmScanner
    ' This function opens the TWAIN source manager and allows the user to select a scanner. 
    Private Declare Function TWAIN_SelectImageSource Lib "TWAIN32d.DLL" (ByVal hwndApp As Integer) As Integer

    ' This function scans the image(s) directly to file(s). 
    Private Declare Function TWAIN_AcquireToFilename Lib "TWAIN32d.DLL" (ByVal hwndApp As Integer, ByVal bmpFileName As String) As Short

    ' This function checks to see if the TWAIN API is installed on the system. 
    Private Declare Function TWAIN_IsAvailable Lib "TWAIN32d.DLL" () As Integer

    ''' <summary>
    ''' Only 0 from TWAIN_AcquireToFilename counts as success.
    ''' </summary>
    Dim Ret As Long     'Return code from the TWAIN functions.
    Dim PictureFile As String   'String with the name of the picture file.

    Private Sub frmScanner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Make TWAIN32d.DLL available to Windows and Windows programs.
        On Error Resume Next
        StartPosition = FormStartPosition.CenterScreen
        ' Copies only when absent, so an existing DLL is never overwritten; a failed copy is
        ' ignored.
        If Not File.Exists("C:\WINDOWS\system32\TWAIN32d.dll") Then
            File.Copy(Application.StartupPath & "\TWAIN32d.dll", "C:\WINDOWS\system32\TWAIN32d.dll")
        End If
        PictureBox.SizeMode = PictureBoxSizeMode.StretchImage
    End Sub

    Private Sub ScannerButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScannerButton.Click
        ' With On Error Resume Next, any failure here, such as a missing file for Kill, is skipped
        ' and the next line runs.
        On Error Resume Next
        ' The scan writes to the path in the box, typed or set by PathButton_Click.
        If PathTextbox.Text.Length = 0 Then
            MessageBox.Show("من فضلك حدد مسار الصورة", _
                            "خفظ بأسم", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information, _
                            MessageBoxDefaultButton.Button1, _
                            MessageBoxOptions.RightAlign)
            PathTextbox.Focus()
            Exit Sub
        End If
        PictureFile = PathTextbox.Text
        ' This is the code that opens the scanner driver program.
        ' It can be ignored unless you need to change scanners.
        TWAIN_SelectImageSource(Me.Handle.ToInt32)

        ' Releases the picture shown, and the file it keeps open, before the scan writes a file.
        If PictureBox.Image IsNot Nothing Then PictureBox.Image.Dispose()
        PictureBox.Image = Nothing
        ' A call that fails is skipped, so Ret starts as a failure.
        Ret = -1
        ' This is the code that actually scans the image. The resolution is set when you choose the scanner.
        Ret = TWAIN_AcquireToFilename(Me.Handle.ToInt32, PictureFile)

        ' If the file is successfully acquired, display it into the PictureBox.
        If Ret = 0 Then
            PathTextbox.Clear()
            PathTextbox.Text = PictureFile
            ' Image.FromFile keeps the file open while the image is displayed.
            PictureBox.Image = Image.FromFile(PictureFile)
            ' Minimize and restore the form to refresh it.
            Me.WindowState = FormWindowState.Minimized
            Me.WindowState = FormWindowState.Normal
        Else
            ' Removes the partial file left by a failed scan.
            Kill(PictureFile)
            MessageBox.Show("فشلت عملية المسح الضوئي", _
                            "المسح الضوئي", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            MessageBoxDefaultButton.Button1, _
                            MessageBoxOptions.RightAlign)
        End If
    End Sub

    Private Sub PathButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PathButton.Click
        On Error Resume Next
        ' In order to avoid the dialog resizing problems in previous version of VB, you have
        ' to set the properties of the dialog each time you use it.
        SaveDialog.Title = "...حفظ صورة"
        SaveDialog.Filter = "Bitmap file (*.bmp)|*.bmp|TIFF file (*.tif)|*.tif|JPEG file (*.jpg)|*.jpg|PNG file (*.png)|*.png|GIF file (*.gif)|*.gif|All files (*.*)|*.*"

        ' The filterindex property chooses whatever file type you choose. In this case, Bitmap.
        SaveDialog.FilterIndex = 1
        ' Use the ShowDialog method.
        If SaveDialog.ShowDialog() = DialogResult.OK Then
            ' Guards against an empty name even after OK.
            If Len(SaveDialog.FileName) > 0 Then
                PictureFile = SaveDialog.FileName   ' Set up the picture's path.
                PathTextbox.Clear()
                PathTextbox.Text = PictureFile      ' Set up the picture's path.
            End If
        End If
    End Sub

End Class
