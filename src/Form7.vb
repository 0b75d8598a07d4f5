''' <summary>Student registration from Excel, opened by Form5's Button2. Nothing more of it is known: a plain empty form.</summary>
Public Class Form7
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Excelden Ogrenci Kaydi"
    End Sub
End Class
