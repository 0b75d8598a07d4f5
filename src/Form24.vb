''' <summary>Salon yoklama listesi: the halls of a saved session, to tick.</summary>
Public Class Form24
    Public oturum_kodu As String

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form21.Nereden = "salon_yoklama"
        Form21.ShowDialog()
    End Sub
End Class
