''' <summary>Salon yoklama listesi: the same screen as Form23, the halls of a saved session, to tick.</summary>
Public Class Form24
    Inherits Form23

    Public Sub New()
        MyBase.New()
        Me.Name = "Form24"
        Me.Text = "Salon Yoklama Listesi"
    End Sub

    Protected Overrides ReadOnly Property Nereden() As String
        Get
            Return "salon_yoklama"
        End Get
    End Property
End Class
