''' <summary>
''' Its one handler opens Form13 modally when Button5 is clicked.
''' </summary>
Public Class Form10
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Form13.ShowDialog()
    End Sub
End Class
