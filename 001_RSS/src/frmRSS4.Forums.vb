' Gives each of six forum buttons on the form a click handler that opens a fixed forum listing
' page in a new iexplore process. The handlers share no state and need no call order, and each
' passes its page address to iexplore as a command-line argument.
#Region " Option Statements "

Option Explicit On 
Option Strict On

#End Region

#Region " Imports "

Imports System.Xml.XPath

#End Region

Partial Public Class frmRSS4
    Inherits System.Windows.Forms.Form

#Region " Buttons Feeds Links "
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' On Error Resume Next swallows any failure of Process.Start, such as iexplore not being
        ' found, so a failed click shows the user nothing.
        On Error Resume Next

        System.Diagnostics.Process.Start("iexplore", "http://www.hiarab.net/forumdisplay.php?s=fd1372352fe87d37b9e9e411af15b6e8&f=63")
    End Sub

    Private Sub ButtonXP1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP1.Click
        On Error Resume Next

        System.Diagnostics.Process.Start("iexplore", "http://montada.com/forumdisplay.php?s=1cb0d729eec8b6dc0eaa0d020d50aa6f&f=463")
    End Sub

    Private Sub ButtonXP2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP2.Click
        On Error Resume Next

        System.Diagnostics.Process.Start("iexplore", "http://www.alhandasa.net/forum/forumdisplay.php?s=&daysprune=-1&f=42")
    End Sub

    Private Sub ButtonXP3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP3.Click
        On Error Resume Next

        System.Diagnostics.Process.Start("iexplore", "http://forum.scriptat.com/forumdisplay.php?s=bfd1e927ed0185760b6713f5392e0a5f&f=11")
    End Sub

    Private Sub ButtonXP4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP4.Click
        On Error Resume Next

        System.Diagnostics.Process.Start("iexplore", "http://edu.arabsgate.com/forumdisplay.php?s=e4cfeda9f4a31d8fb8cba40bfb781ca5&daysprune=-1&f=8")
    End Sub

    Private Sub ButtonXP9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXP9.Click
        On Error Resume Next

        ' Unlike the other handlers, this address carries only the f parameter and no s parameter.
        System.Diagnostics.Process.Start("iexplore", "http://www.damasgate.com/vb/forumdisplay.php?f=10")
    End Sub


#End Region


End Class
