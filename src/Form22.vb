''' <summary>The lists and reports menu: each button opens one list screen.</summary>
Public Class Form22
    ''' <summary>
    ''' ShowDialog blocks this menu until the opened list closes. Form23 and Form24 are one hall
    ''' screen that hands Form21 different Nereden values.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form23.ShowDialog()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form24.ShowDialog()
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form25.ShowDialog()
    End Sub
    ''' <summary>
    ''' Form26 gets Form21 to load a session for the teacher list.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form26.ShowDialog()
    End Sub
End Class
