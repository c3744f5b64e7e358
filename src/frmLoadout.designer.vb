Partial Class frmLoadout
    Inherits System.Windows.Forms.Form

    Friend WithEvents tbR2018 As System.Windows.Forms.TextBox
    Friend WithEvents tbR2017 As System.Windows.Forms.TextBox
    Friend WithEvents lblDirections As System.Windows.Forms.Label
End Class
