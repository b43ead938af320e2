' Paints a Windows Forms button with the system visual style when FlatStyle is Standard and visual
' styles are allowed, and otherwise leaves painting to the base button. OnPaint first rebuilds the
' parent's background in an off-screen bitmap: the back color, a tiled background image, and any
' Image property found by reflection. It copies the part that lies behind the button, then draws
' the themed face, focus rectangle, text and image itself. Keyboard, mouse, focus and enabled
' overrides all feed one draw-state field through a setter that repaints only on change. A
' space-key flag stops mouse movement from undoing the pressed look, and parent resizes also
' repaint.
Imports System.Runtime.InteropServices

Imports System.ComponentModel
Imports System.Drawing.Text


Public Class Button

  Inherits Windows.Forms.Button

  Public Sub New()
    InitializeComponent()
  End Sub

#Region " Button XP "

  ''' <summary>
  ''' Mirrors the comctl32 DLLVERSIONINFO layout; cbSize must hold the structure's size before
  ''' DllGetVersion is called, so the caller builds it through the constructor.
  ''' </summary>
  Private Structure DLLVERSIONINFO
    Public cbSize As Int32
    Public dwMajorVersion As Int32
    Public dwMinorVersion As Int32
    Public dwBuildNumber As Int32
    Public dwPlatformID As Int32

    ''' <summary>
    ''' The Owner argument is never read; calling this constructor is simply how cbSize gets filled
    ''' in.
    ''' </summary>
    Sub New(ByVal Owner As Object)
      cbSize = Marshal.SizeOf(GetType(DLLVERSIONINFO))
    End Sub
  End Structure

  ''' <summary>
  ''' The values are passed unchanged as the state ID to DrawThemeBackground for part 1 of the
  ''' BUTTON theme class, so they must stay 1 to 5.
  ''' </summary>
  Private Enum e_ButtonState
    Normal = &H1
    Hot = &H2
    Pressed = &H3
    Disabled = &H4
    Focused = &H5
  End Enum

  <Runtime.InteropServices.DllImport("Comctl32.dll")> _
  Private Shared Function DllGetVersion(ByRef pdvi As DLLVERSIONINFO) As Integer

  End Function

  <Runtime.InteropServices.DllImport("UxTheme.dll")> _
  Private Shared Function IsAppThemed() As Boolean

  End Function
  <Runtime.InteropServices.DllImport("UxTheme.dll", CharSet:=CharSet.Unicode)> _
  Private Shared Function OpenThemeData(ByVal hwnd As IntPtr, ByVal pszClassList As String) As IntPtr

  End Function
  <Runtime.InteropServices.DllImport("UxTheme.dll")> _
  Private Shared Function CloseThemeData(ByVal hTheme As IntPtr) As Integer

  End Function
  <Runtime.InteropServices.DllImport("UxTheme.dll")> _
  Private Shared Function DrawThemeBackground(ByVal hTheme As IntPtr, ByVal hdc As IntPtr, ByVal iPartId As Integer, ByVal iStateId As Integer, ByRef pRect As Rectangle, ByRef pClipRect As Rectangle) As Integer

  End Function

  ''' <summary>
  ''' Queried on every themed paint, so the comctl32 version and the theming state are re-read each
  ''' time rather than cached.
  ''' </summary>
  Private ReadOnly Property XPStyled() As Boolean
    Get
      Dim Info As New DLLVERSIONINFO(Me)
      DllGetVersion(Info)
      ' Version 6 or later defers to IsAppThemed; any lower version reaches the end of the getter
      ' and yields the Boolean default, False.
      If Info.dwMajorVersion >= 6 Then
        Return IsAppThemed
      Else

      End If
    End Get
  End Property

  Dim m_ButtonDrawState As e_ButtonState = e_ButtonState.Normal
  ''' <summary>
  ''' Every input override changes the look only through this property, so repaint requests all pass
  ''' through one place.
  ''' </summary>
  Private Property ButtonDrawState() As e_ButtonState
    Get
      Return m_ButtonDrawState
    End Get
    Set(ByVal Value As e_ButtonState)
      ' Values outside the enum are ignored, and setting the current value returns early so that
      ' repeated mouse moves do not cause repeated Invalidate calls.
      If System.Enum.IsDefined(GetType(e_ButtonState), Value) Then
        If m_ButtonDrawState.Equals(Value) Then Exit Property
        m_ButtonDrawState = Value
        Invalidate()
      End If
    End Set
  End Property

  ''' <summary>
  ''' Bounds are in parent coordinates; offsetting by -Left and -Top gives a client-space region.
  ''' For example, a button at (10,20) sized 75x23 yields (0,0,75,23), which matches mouse
  ''' coordinates.
  ''' </summary>
  Private ReadOnly Property ControlRegion() As Region
    Get
      Dim r As Rectangle = MyBase.Bounds
      r.Offset(-Left, -Top)
      Return New Region(r)
    End Get
  End Property

  <Category("Appearance"), Description("Allows Windows XP Visual Styles when Flatstyle is set to Standard."), DefaultValue(True)> _
  Public Property StandardVisualStyles() As Boolean
    Get
      Return m_StandardVisualStyles
    End Get
    Set(ByVal Value As Boolean)
      m_StandardVisualStyles = Value
    End Set
  End Property

  <DefaultValue(True)> _
  Public Property FocusRectOnVisualStyle() As Boolean
    Get
      Return m_AllowFocus
    End Get
    Set(ByVal Value As Boolean)
      m_AllowFocus = Value
    End Set
  End Property

  ''' <summary>
  ''' The initial True values of these two fields agree with the DefaultValue attributes above, so
  ''' the designer writes nothing for an unchanged control.
  ''' </summary>
  Dim m_StandardVisualStyles As Boolean = True
  Dim m_AllowFocus As Boolean = True

#End Region

#Region " Overrides defines the OnPaint Method. "

  ''' <summary>
  ''' Declared WithEvents so MyParent_Resize follows the parent; OnParentChanged re-points it when
  ''' the button moves to another container.
  ''' </summary>
  WithEvents MyParent As Control = Me.Parent

  Protected Overrides Sub OnPaint(ByVal pevent As System.Windows.Forms.PaintEventArgs)

    ' If any of these checks fails, or the theme cannot be opened, control reaches MyBase.OnPaint
    ' at the end of the method.
    If FlatStyle = FlatStyle.Standard And m_StandardVisualStyles Then

      If XPStyled Then

        'Set Button Area Rendering
        '-------------------------
        Dim clip As Rectangle = New Rectangle(0, 0, MyBase.Width, MyBase.Height)
        Dim rect As Rectangle = clip
        '-------------------------


        'Here we will draw the Parent PlaceBackGroundItems to this patern
        '----------------------------------------------------------------

        Dim PlaceItBack As New Bitmap(Me.Parent.Width, Me.Parent.Height)
        Dim g As Graphics = Graphics.FromImage(PlaceItBack)
        g.Clear(Me.Parent.BackColor)
        If Me.Parent.BackgroundImage IsNot Nothing Then
          Dim Tb As New TextureBrush(Me.Parent.BackgroundImage)
          g.FillRectangle(Tb, 0, 0, PlaceItBack.Width, PlaceItBack.Height)
          Tb.Dispose()
        End If

        '----------------------------------------------------------------

        'This is ugly but it will make the Parent "look like" it is presented to the Button...

        Dim pi As Reflection.PropertyInfo()
        Dim hasSizeMode, hasImage As Boolean
        Dim bmp As Bitmap = Nothing
        Dim parentSizeMode As PictureBoxSizeMode

        ' Any parent qualifies, not only a PictureBox. A property of type PictureBoxSizeMode or a
        ' property named Image is enough to mimic the picture-box behaviour.
        pi = Me.Parent.GetType.GetProperties

        hasSizeMode = False
        hasImage = False


        For Each p As Reflection.PropertyInfo In pi

          If p.PropertyType Is GetType(PictureBoxSizeMode) Then
            hasSizeMode = True
          ElseIf p.Name = "Image" Then
            hasImage = True
          End If

        Next

        ' If the Image value is Nothing or not a Bitmap, the swallowed exception leaves bmp as
        ' Nothing and no picture is drawn.
        If hasImage Then
          Try
            'Grabs a copy of the Parents Drawable Background
            bmp = New Bitmap( _
            DirectCast(Me.Parent.GetType.InvokeMember("Image", _
            Reflection.BindingFlags.Public Or _
            Reflection.BindingFlags.Instance _
            Or Reflection.BindingFlags.GetProperty, _
            Nothing, Me.Parent, Nothing), Bitmap))

          Catch ex As Exception

          End Try

          If hasSizeMode Then
            Try
              'Captures the value of the Parents SizeMode Property.
              parentSizeMode = CInt(Me.Parent.GetType.InvokeMember("SizeMode", _
              Reflection.BindingFlags.Public Or _
              Reflection.BindingFlags.Instance Or _
              Reflection.BindingFlags.GetProperty, _
              Nothing, Me.Parent, Nothing))

              ' Centering example: with a 200x100 parent and a 50x40 image, the image lands at
              ' (75,30).
              If parentSizeMode = PictureBoxSizeMode.CenterImage Then
                'Draws image centered if parent is set to center
                g.DrawImage(bmp, PlaceItBack.Width \ 2 - bmp.Width \ 2, PlaceItBack.Height \ 2 - bmp.Height \ 2)
              ElseIf parentSizeMode = PictureBoxSizeMode.StretchImage Then
                'Resizes the bmp to the size of the parents size
                Dim copy As Bitmap = bmp
                ' The stretched copy replaces bmp; the original is disposed, and the copy is drawn
                ' at (0,0) below.
                bmp = New Bitmap(copy, Me.Parent.Size)
                copy.Dispose()
              End If

            Catch ex As Exception

            End Try
          End If

          'if bmp size isn't centered or empty then draw it.
          If bmp IsNot Nothing AndAlso parentSizeMode <> PictureBoxSizeMode.CenterImage Then
            ' If no SizeMode property was found, parentSizeMode keeps its default value Normal, so
            ' the image is drawn at the origin.
            g.DrawImage(bmp, 0, 0)
          End If
          If bmp IsNot Nothing Then bmp.Dispose()


        End If

        ' The source rectangle is the button's Bounds in parent coordinates, so only the slice of
        ' the rebuilt background lying under the button is copied to the button's origin.
        pevent.Graphics.DrawImage(PlaceItBack, 0, 0, MyBase.Bounds, GraphicsUnit.Pixel)

        PlaceItBack.Dispose()
        g.Dispose()

        ' The theme handle is opened and closed within each paint; nothing is kept between calls.
        Dim Theme As IntPtr = OpenThemeData(MyBase.Handle, "BUTTON")

        If Not Theme.Equals(IntPtr.Zero) Then

          'Draws a Button Visual Style

          Dim hdc As IntPtr = pevent.Graphics.GetHdc

          ' The device context obtained from Graphics must be released before any further GDI+
          ' drawing on pevent.Graphics, which is why ReleaseHdc follows immediately.
          DrawThemeBackground(Theme, hdc, 1, m_ButtonDrawState, rect, clip)

          pevent.Graphics.ReleaseHdc(hdc)

          CloseThemeData(Theme)


          'Adjust rect so text does not override borders
          rect.Inflate(-3, -3)

          'Flatstyle.Standard appears to draw a dotted focus rectangle
          ' as standard so lets re-add it
          If m_Focus And FocusRectOnVisualStyle Then
            ' m_Focus is set only when Select leaves the button focused, and it is cleared on lost
            ' focus, so a mouse click alone does not draw the rectangle.
            ControlPaint.DrawFocusRectangle(pevent.Graphics, rect)
          End If

          'For the moment I am assuming the text will fill the rect
          '======================

          Dim TextBrush As New SolidBrush(MyBase.ForeColor)

          If Not Enabled Then
            ' A disabled button paints its text in the system gray-text color instead of
            ' ForeColor.
            TextBrush.Color = SystemColors.GrayText
          End If

          'Create a new instance of the StringFormat class.
          Dim textStringFormat As New StringFormat(StringFormatFlags.FitBlackBox)


          'Set AcceleratorVisablity
          If m_HotKey Then
            'Set to Hotkey to show then underline the second char after &
            textStringFormat.HotkeyPrefix = Drawing.Text.HotkeyPrefix.Show
          Else
            'Set to Hotkey to hide but still underline the second char after &
            textStringFormat.HotkeyPrefix = Drawing.Text.HotkeyPrefix.Hide
          End If

          'Sets the TextAlign attributes in relation to the values currently in the button being used.
          Select Case MyBase.TextAlign
            ' Each ContentAlignment maps to a horizontal Alignment and a vertical LineAlignment of
            ' Near, Center or Far; the Case Else branch covers BottomRight.
            Case ContentAlignment.TopLeft
              textStringFormat.Alignment = StringAlignment.Near
              textStringFormat.LineAlignment = StringAlignment.Near

            Case ContentAlignment.TopCenter
              textStringFormat.Alignment = StringAlignment.Center
              textStringFormat.LineAlignment = StringAlignment.Near

            Case ContentAlignment.TopRight
              textStringFormat.Alignment = StringAlignment.Far
              textStringFormat.LineAlignment = StringAlignment.Near

            Case ContentAlignment.MiddleLeft
              textStringFormat.Alignment = StringAlignment.Near
              textStringFormat.LineAlignment = StringAlignment.Center


            Case ContentAlignment.MiddleCenter
              textStringFormat.Alignment = StringAlignment.Center
              textStringFormat.LineAlignment = StringAlignment.Center


            Case ContentAlignment.MiddleRight
              textStringFormat.Alignment = StringAlignment.Far
              textStringFormat.LineAlignment = StringAlignment.Center


            Case ContentAlignment.BottomLeft
              textStringFormat.Alignment = StringAlignment.Near
              textStringFormat.LineAlignment = StringAlignment.Far

            Case ContentAlignment.BottomCenter
              textStringFormat.Alignment = StringAlignment.Center
              textStringFormat.LineAlignment = StringAlignment.Far

            Case Else
              textStringFormat.Alignment = StringAlignment.Far
              textStringFormat.LineAlignment = StringAlignment.Far

          End Select


          If Enabled Then
            pevent.Graphics.DrawString(Text, Font, TextBrush, rect, textStringFormat)
          Else
            pevent.Graphics.DrawString(Text, Font, TextBrush, rect, textStringFormat)

          End If
          TextBrush.Dispose()
          textStringFormat.Dispose()

          ' Returning here without an image also skips the base paint, so the themed drawing
          ' stands alone.
          If Me.Image Is Nothing Then Exit Sub

          Dim p As New Point

          Select Case MyBase.ImageAlign
            Case ContentAlignment.TopLeft
              ' The image keeps a 5-pixel margin from each edge it is aligned to. For example,
              ' TopRight on a 75-wide button with a 16-wide image gives X = 75 - 16 - 5 = 54.
              p.X = 5
              p.Y = 5

            Case ContentAlignment.TopCenter
              p.X = MyBase.Width \ 2 - MyBase.Image.Width \ 2
              p.Y = 5

            Case ContentAlignment.TopRight
              p.X = MyBase.Width - MyBase.Image.Width - 5
              p.Y = 5

            Case ContentAlignment.MiddleLeft
              p.X = 5
              ' The / division produces a Double that is rounded into the Integer field. With a
              ' height of 23 and an image 16 high, 11.5 - 8 = 3.5 rounds to 4.
              p.Y = MyBase.Height / 2 - MyBase.Image.Height / 2

            Case ContentAlignment.MiddleCenter
              p.X = MyBase.Width / 2 - MyBase.Image.Width / 2
              p.Y = MyBase.Height / 2 - MyBase.Image.Height / 2

            Case ContentAlignment.MiddleRight
              p.X = MyBase.Width - MyBase.Image.Width - 5
              p.Y = MyBase.Height / 2 - MyBase.Image.Height / 2

            Case ContentAlignment.BottomLeft
              p.X = 5
              p.Y = MyBase.Height - MyBase.Image.Height - 5

            Case ContentAlignment.BottomCenter
              p.X = MyBase.Width / 2 - MyBase.Image.Width / 2
              p.Y = MyBase.Height - MyBase.Image.Height - 5

            Case Else
              p.X = MyBase.Width - MyBase.Image.Width - 5
              p.Y = MyBase.Height - MyBase.Image.Height - 5

          End Select

          If Enabled Then
            pevent.Graphics.DrawImage(Image, p.X, p.Y)
          Else
            ' A disabled button draws a grayed copy of the image over BackColor instead of the
            ' image itself.
            ControlPaint.DrawImageDisabled(pevent.Graphics, Image, p.X, p.Y, BackColor)
          End If

          Exit Sub

        End If

      End If

    End If

    ' Reached for non-Standard FlatStyle, when visual styles are turned off, when theming is
    ' unavailable, or when no theme handle was returned.
    MyBase.OnPaint(pevent)

  End Sub

#End Region

  Private m_KeyDown As Boolean = False

  Protected Overrides Sub OnKeyDown(ByVal kevent As System.Windows.Forms.KeyEventArgs)

    MyBase.OnKeyDown(kevent)
    If Not Enabled Then Exit Sub
    ' m_KeyDown stops mouse enter, leave and move from replacing the pressed look while space is
    ' held.
    If kevent.KeyValue = Keys.Space Then
      m_KeyDown = True
      ' Pressing space sets both the pressed look and the flag, and OnKeyUp clears both together,
      ' leaving the Focused look.
      ButtonDrawState = e_ButtonState.Pressed
    End If


  End Sub


  Protected Overrides Sub OnKeyUp(ByVal kevent As System.Windows.Forms.KeyEventArgs)

    MyBase.OnKeyUp(kevent)
    If Not Enabled Then Exit Sub
    If kevent.KeyValue = Keys.Space Then
      m_KeyDown = False
      ButtonDrawState = e_ButtonState.Focused
    End If


  End Sub

  Protected Overrides Sub OnMouseEnter(ByVal eventargs As System.EventArgs)
    MyBase.OnMouseEnter(eventargs)
    ' While space is held, entering does not replace the pressed look with Hot.
    If Enabled And Not m_KeyDown Then ButtonDrawState = e_ButtonState.Hot
  End Sub

  Protected Overrides Sub OnMouseLeave(ByVal eventargs As System.EventArgs)
    MyBase.OnMouseLeave(eventargs)
    If Enabled And Not m_KeyDown Then
      ' On leaving, the default button keeps the Focused look (theme state 5) and any other button
      ' returns to Normal.
      If IsDefault Then
        ButtonDrawState = e_ButtonState.Focused
      Else
        ButtonDrawState = e_ButtonState.Normal
      End If
    End If
  End Sub

  Protected Overrides Sub OnMouseDown(ByVal mevent As System.Windows.Forms.MouseEventArgs)

    MyBase.OnMouseDown(mevent)
    If Not Enabled Then Exit Sub
    ' Only the left button shows the pressed look; other buttons leave the state unchanged.
    If mevent.Button = Windows.Forms.MouseButtons.Left Then ButtonDrawState = e_ButtonState.Pressed

  End Sub

  Protected Overrides Sub OnMouseUp(ByVal mevent As System.Windows.Forms.MouseEventArgs)

    MyBase.OnMouseUp(mevent)
    If Enabled Then ButtonDrawState = e_ButtonState.Focused

  End Sub

  Protected Overrides Sub OnMouseMove(ByVal mevent As System.Windows.Forms.MouseEventArgs)

    MyBase.OnMouseMove(mevent)
    If Not Enabled Then Exit Sub

    Dim region As Region = ControlRegion
    ' The pressed look is kept only while the left button is held and the pointer is inside.
    ' Dragging outside switches to Hot unless space is held.
    If (region.IsVisible(mevent.X, mevent.Y) AndAlso mevent.Button = MouseButtons.Left) Then
      ButtonDrawState = e_ButtonState.Pressed
    ElseIf Not m_KeyDown Then
      ButtonDrawState = e_ButtonState.Hot
    End If
    region.Dispose()

  End Sub

  ''' <summary>
  ''' Tracks keyboard selection for the focus rectangle; it is separate from the draw state.
  ''' </summary>
  Dim m_Focus As Boolean = False

  Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)

    MyBase.OnGotFocus(e)
    If Enabled Then ButtonDrawState = e_ButtonState.Focused

  End Sub

  Protected Overrides Sub OnLostFocus(ByVal e As System.EventArgs)

    MyBase.OnLostFocus(e)
    If Enabled Then ButtonDrawState = e_ButtonState.Normal
    ' Cleared even when disabled, so the focus rectangle cannot reappear on the next paint.
    m_Focus = False

  End Sub

  Protected Overrides Sub OnEnabledChanged(ByVal e As System.EventArgs)

    MyBase.OnEnabledChanged(e)
    ' Enabling always starts from Normal; disabling selects the Disabled theme state, which the
    ' other handlers never overwrite because they check Enabled.
    If Enabled Then
      ButtonDrawState = e_ButtonState.Normal
    Else
      ButtonDrawState = e_ButtonState.Disabled
    End If

  End Sub

  ''' <summary>
  ''' Field initializers run before the constructor body, so the system keyboard-cue setting is read
  ''' once at creation.
  ''' </summary>
  Dim m_HotKey As Boolean = AcceleratorVisible()
  Protected Overrides Sub OnChangeUICues(ByVal e As System.Windows.Forms.UICuesEventArgs)

    MyBase.OnChangeUICues(e)

    ' This only ever turns underlines on; a cue change that hides the keyboard cues leaves
    ' m_HotKey unchanged.
    If (e.ShowKeyboard) Then m_HotKey = True

  End Sub

  'Mouse Click
  Protected Overrides Sub OnClick(ByVal e As System.EventArgs)

    MyBase.OnClick(e)
    MyBase.OnLostFocus(EventArgs.Empty)

  End Sub

  Protected Overrides Sub OnDoubleClick(ByVal e As System.EventArgs)

    MyBase.OnClick(e)
    MyBase.OnLostFocus(EventArgs.Empty)

  End Sub

  Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)

    MyBase.OnParentChanged(e)

    MyParent = Me.Parent

  End Sub

  Protected Overrides Sub [Select](ByVal directed As Boolean, ByVal forward As Boolean)

    MyBase.Select(directed, forward)

    ' Focused is checked after the base Select has run, so m_Focus is set only when focus actually
    ' arrived.
    If Me.Focused Then
      m_Focus = True
    End If

  End Sub

  Private Declare Function SystemParametersInfo Lib "user32.dll" (ByVal uAction As Integer, _
      ByVal uParam As Integer, ByRef lpvParam As Boolean, _
      ByVal fuWinIni As Integer _
      ) As Integer

  ''' <summary>
  ''' Named after the SystemParametersInfo action that reports whether keyboard cues (access-key
  ''' underlines) are shown.
  ''' </summary>
  Private Const SPI_GETKEYBOARDCUES As Integer = 4106

  Private Function AcceleratorVisible() As Boolean

    ' Seeded True, the result is whatever the call leaves in fSet.
    Dim fSet As Boolean = True
    SystemParametersInfo(SPI_GETKEYBOARDCUES, 0, fSet, 0)

    Return fSet

  End Function

  Private Sub MyParent_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyParent.Resize
    ' The copied background depends on the parent's size, for example in stretch and center modes,
    ' so a parent resize repaints the button.
    Invalidate()
  End Sub
End Class
