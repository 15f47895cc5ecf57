Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form

End Class
