''' <summary>
''' Works as a menu form: loading fills the kullanici_bilgileri table and hides ExcelBekle, and each
''' button opens another form modally through its default instance.
''' </summary>
Public Class Form5
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' ShowDialog returns only after Form6 is closed, so this form stays blocked until then.
        Form6.ShowDialog()
    End Sub

    Private Sub Form5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Kullanici_bilgileriTableAdapter.Fill(Me.VeritabaniDataSet.kullanici_bilgileri)
        ' Load runs before the form is first shown, so ExcelBekle starts out hidden.
        Me.ExcelBekle.Visible = False

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form7.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Form8.ShowDialog()
    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Form9.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Form34.ShowDialog()
    End Sub
End Class
