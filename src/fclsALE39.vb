Public Class fclsALE39
    Inherits System.Windows.Forms.Form

    ' The launchers' loads, one letter a slot ("C" chaff, "B" bright flares, "D" dim flares).
    ' frmLoadout reads and writes them; slot n is element n, so element 0 is unused.
    Public Shared L10(10) As String
    Public Shared R10(10) As String
    Public Shared L20(20) As String
    Public Shared R20(20) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Friend WithEvents btnLoadout As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.btnLoadout = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnLoadout
        '
        Me.btnLoadout.Location = New System.Drawing.Point(8, 8)
        Me.btnLoadout.Name = "btnLoadout"
        Me.btnLoadout.TabIndex = 0
        Me.btnLoadout.Text = "Loadout"
        '
        'fclsALE39
        '
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.Add(Me.btnLoadout)
        Me.Name = "fclsALE39"
        Me.Text = "ALE39 Trainer"
        Me.ResumeLayout(False)
    End Sub

    ' Each click opens a new Loadout dialog, owned by this window.
    Private Sub btnLoadout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadout.Click
        Dim frm As New frmLoadout
        frm.ShowDialog(Me)
    End Sub
End Class
