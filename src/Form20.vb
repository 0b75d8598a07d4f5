''' <summary>
''' The session screen. Form21 loads a saved session into it: its halls, exams with their colours,
''' the students left unplaced and the teachers not yet invigilators.
''' </summary>
Public Class Form20
    ''' <summary>Form21 sets it to True while it adds the session's hall rows.</summary>
    Public kilit As Boolean
    Public oturum_kodu As String

    ''' <summary>
    ''' The colour that Form21 gave the exam's swatch in DataGridView9, or Color.Empty when the exam
    ''' is not listed there. What the Boolean stands for is not known; it changes nothing here.
    ''' </summary>
    Public Function Renk_Bul(ByVal sinav_adi As String, ByVal durum As Boolean) As Color
        For s = 0 To DataGridView9.Rows.Count - 1
            If Trim(DataGridView9.Rows(s).Cells(1).Value) = Trim(sinav_adi) Then
                Return DataGridView9.Rows(s).Cells(0).Style.BackColor
            End If
        Next
        Return Color.Empty
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form21.Nereden = "oturum"
        Form21.ShowDialog()
    End Sub
End Class
