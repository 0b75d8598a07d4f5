''' <summary>Bulk student registration from Excel, opened by Form5's Button3. Nothing more of it is known: a plain empty form.</summary>
Public Class Form34
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Excelden Ogrenci Kaydi (Toplu)"
    End Sub
End Class
