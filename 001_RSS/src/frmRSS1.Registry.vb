Imports Microsoft.Win32
Partial Public Class frmRSS1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs as a field initializer, before InitializeComponent, and creates the key under the
    ''' current user if it does not exist yet.
    ''' </summary>
    Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("software\RSS2010\NewsBar")

    Dim Startup As String = "Software\Microsoft\Windows\CurrentVersion\Run"

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is always disposed, even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
