''' <summary>Salon gorunum listesi: the halls of a saved session, to tick.</summary>
Public Class Form23
    Public oturum_kodu As String

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form21.Nereden = "salon_gorunum"
        Form21.ShowDialog()
    End Sub
End Class
