''' <summary>
''' Stand-in for the third-party button PinkieControls.ButtonXP, which no registry serves: the
''' project's own XP button BriroRa.Button, with only the members the RSS forms set.
''' </summary>
Public Class ButtonXP
    Inherits BriroRa.Button

    Public Enum Schemes
        Blue
        OliveGreen
        Silver
    End Enum

    Public Property DefaultScheme As Boolean
    Public Property Hint As String
    Public Property Scheme As Schemes
End Class
