' Declares the form frmRSS4 as a Windows Forms window, with a container for its components, a set
' of PinkieControls.ButtonXP button fields, a constructor and a Dispose override. Construction
' only calls InitializeComponent. Disposal releases the component container before handing off to
' the base form.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRSS4
#Region "Components"
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds components that must be disposed along with the form; it may stay Nothing, which is
    ''' why Dispose tests it first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets handler methods attach to these buttons through Handles clauses, and Friend
    ''' lets other code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents ButtonXP41 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP42 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP43 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP44 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP45 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP46 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP47 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP48 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP49 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP50 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP51 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP52 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP53 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP54 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP55 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP56 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP57 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP58 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP59 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP60 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP61 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP62 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP63 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP64 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP66 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP67 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP68 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP69 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP70 As PinkieControls.ButtonXP
    ''' <summary>
    ''' ButtonXP65 is declared after ButtonXP70; declaration order does not affect the buttons.
    ''' </summary>
    Friend WithEvents ButtonXP65 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP71 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP72 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP73 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP74 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP75 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP76 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP77 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP78 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP79 As PinkieControls.ButtonXP
#End Region

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True, meaning an explicit Dispose call
        ' rather than finalization; AndAlso skips the call when no container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs in every case, whatever disposing is and even when components is
        ' Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
