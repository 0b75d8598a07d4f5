''' <summary>Salon gorunum listesi: the halls of a saved session, to tick.</summary>
Public Class Form23
    Public oturum_kodu As String

    ''' <summary>What Form21 is told it loads the session for.</summary>
    Protected Overridable ReadOnly Property Nereden() As String
        Get
            Return "salon_gorunum"
        End Get
    End Property

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form21.Nereden = Nereden
        Form21.ShowDialog()
    End Sub
End Class
