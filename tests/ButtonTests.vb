''' <summary>BriroRa.Button, the XP-look button (also RSS's PinkieControls.ButtonXP).</summary>
Public Class ButtonTests
    ''' <summary>The button as a form holds it, with its mouse and key input reachable.</summary>
    Private Class InputButton
        Inherits BriroRa.Button

        ''' <summary>
        ''' Send calls the protected input handlers directly, so the tests drive the button's states
        ''' with no real mouse or keyboard. A "down" can be sent with the right button, while "up"
        ''' is always a left release.
        ''' </summary>
        Public Sub Send(ByVal input As String, Optional ByVal left As Boolean = True)
            Select Case input
                Case "enter" : OnMouseEnter(EventArgs.Empty)
                Case "leave" : OnMouseLeave(EventArgs.Empty)
                Case "down" : OnMouseDown(New MouseEventArgs(If(left, MouseButtons.Left, MouseButtons.Right), 1, 5, 5, 0))
                Case "up" : OnMouseUp(New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                Case "space down" : OnKeyDown(New KeyEventArgs(Keys.Space))
                Case "space up" : OnKeyUp(New KeyEventArgs(Keys.Space))
                Case "double click" : OnDoubleClick(EventArgs.Empty)
            End Select
        End Sub

        ''' <summary>The draw state: 1 normal, 2 hot, 3 pressed, 4 disabled, 5 focused.</summary>
        Public ReadOnly Property State As Integer
            Get
                ' The field is read from the BriroRa.Button type itself because reflection on the
                ' subclass type does not return a private field declared in its base class.
                Return CInt(GetType(BriroRa.Button).GetField("m_ButtonDrawState", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Me))
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The form is shown so that the button gets a handle and can take focus. Disposing the form at
    ''' the end also disposes the button it holds.
    ''' </summary>
    Private Shared Sub OnAForm(ByVal test As Action(Of InputButton))
        UI.Run(Sub()
                   Using form As New Form()
                       Dim button As New InputButton With {.Text = "&OK"}
                       form.Controls.Add(button)
                       form.Show()
                       test(button)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub AClickAndADoubleClickEachRaiseClickOnce()
        OnAForm(Sub(button)
                    Dim clicks As Integer = 0
                    AddHandler button.Click, Sub() clicks += 1
                    button.PerformClick()
                    Assert.Equal(1, clicks)
                    ' A double click is expected to add exactly one more click, giving 2 in all.
                    button.Send("double click")
                    Assert.Equal(2, clicks)
                End Sub)
    End Sub

    <Fact>
    Public Sub TheMouseDrawsItHotPressedAndBackToNormal()
        OnAForm(Sub(button)
                    button.Send("enter")
                    Assert.Equal(2, button.State)
                    ' A right-button press is expected to leave the button hot. Only a left press
                    ' draws it pressed.
                    button.Send("down", left:=False)
                    Assert.Equal(2, button.State)
                    button.Send("down")
                    Assert.Equal(3, button.State)
                    ' After a left release the button keeps focus, so the expected state is 5
                    ' rather than hot.
                    button.Send("up")
                    Assert.Equal(5, button.State)
                    button.Send("leave")
                    Assert.Equal(1, button.State)
                    ' Before this step, leaving the button gave the normal state 1. Once the
                    ' button is the form's default, leaving it is expected to return it to the
                    ' focused look 5.
                    button.NotifyDefault(True)
                    button.Send("enter")
                    button.Send("leave")
                    Assert.Equal(5, button.State)
                End Sub)
    End Sub

    <Fact>
    Public Sub SpaceHeldKeepsItPressedWhateverTheMouseDoes()
        OnAForm(Sub(button)
                    ' While space is held, the pressed state 3 is expected to survive mouse enter
                    ' and leave. Releasing space leaves the button focused.
                    button.Send("space down")
                    Assert.Equal(3, button.State)
                    button.Send("enter")
                    button.Send("leave")
                    Assert.Equal(3, button.State)
                    button.Send("space up")
                    Assert.Equal(5, button.State)
                End Sub)
    End Sub

    <Fact>
    Public Sub DisabledItIsDrawnDisabledAndIgnoresInput()
        OnAForm(Sub(button)
                    ' Disabling the button is expected to set state 4 at once, and re-enabling it
                    ' to set normal 1, with no input in between.
                    button.Enabled = False
                    Assert.Equal(4, button.State)
                    button.Send("enter")
                    button.Send("down")
                    button.Send("space down")
                    Assert.Equal(4, button.State)
                    button.Enabled = True
                    Assert.Equal(1, button.State)
                End Sub)
    End Sub
End Class
