''' <summary>Ogretmen sinav yeri listesi: the saved session it is for.</summary>
Public Class Form26
    Public oturum_kodu As String

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form21.Nereden = "ogretmen_sinav_yeri"
        Form21.ShowDialog()
    End Sub
End Class
