Imports System.IO
Partial Public Class frmRSS3
    ''' <summary>
    ''' The saved sources: the rows of TRSSDatabase (FIELD1 id, FIELD2 name, FIELD3 address), kept
    ''' in one file beside the program.
    ''' </summary>
    Private ReadOnly SourcesFile As String = Path.Combine(Application.StartupPath, "GalmeRexVipDS.xml")
    Private ReadOnly Sources As New GalmeRexVipDS

    Private Sub frmRSS3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If File.Exists(SourcesFile) Then Sources.ReadXml(SourcesFile)
        ListBox1.DisplayMember = "FIELD2"
        ListBox1.DataSource = Sources.TRSSDatabase
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        If URLTextBox.Text.Trim.Length = 0 Then
            MessageBox.Show("من فضلك حدد عنوان المصدر", _
                            "مصدر اخبارى جديد", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information, _
                            MessageBoxDefaultButton.Button1, _
                            MessageBoxOptions.RightAlign)
            URLTextBox.Focus()
            Exit Sub
        End If
        ' The next id follows the largest one saved.
        Dim id As Integer = 1
        For Each row As GalmeRexVipDS.TRSSDatabaseRow In Sources.TRSSDatabase
            id = Math.Max(id, row.FIELD1 + 1)
        Next
        Sources.TRSSDatabase.AddTRSSDatabaseRow(id, NameTextBox.Text, URLTextBox.Text.Trim, Nothing)
        Sources.WriteXml(SourcesFile)
    End Sub

    ''' <summary>
    ''' Runs the selected source on the bar, as a menu item does, and closes this form.
    ''' </summary>
    Private Sub RunButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunButton.Click
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        Dim source As GalmeRexVipDS.TRSSDatabaseRow = Sources.TRSSDatabase(ListBox1.SelectedIndex)
        Close()
        RSSModule.Bar.NewsBar(source.FIELD3, RSSModule.Bar.Label1, source.FIELD2)
    End Sub
End Class
