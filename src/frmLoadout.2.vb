Partial Public Class frmLoadout
    Inherits System.Windows.Forms.Form

End Class
