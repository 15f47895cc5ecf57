Partial Public Class frmFunktionen
    Inherits System.Windows.Forms.Form

End Class
