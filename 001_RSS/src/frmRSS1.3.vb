Partial Public Class frmRSS1
    Inherits System.Windows.Forms.Form


End Class
