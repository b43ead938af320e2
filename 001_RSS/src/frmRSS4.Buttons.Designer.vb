Partial Class frmRSS4
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button1 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP1 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP2 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP3 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP4 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP5 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP6 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP7 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP8 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP9 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP10 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP11 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP12 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP13 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP14 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP15 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP16 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP17 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP18 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP19 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP20 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP21 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP22 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP23 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP24 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP25 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP26 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP27 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP28 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP29 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP30 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP31 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP32 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP33 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP34 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP35 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP36 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP37 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP38 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP39 As PinkieControls.ButtonXP
    Friend WithEvents ButtonXP40 As PinkieControls.ButtonXP

End Class
