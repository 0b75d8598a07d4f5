''' <summary>
''' Lets the user pick a teacher from the grid, edit the name and branch fields, then update or
''' delete that teacher through the table adapter. Button1 copies the current grid row into the text
''' boxes and stores its hidden key in ogretmen_kodu. Button2 and Button11 run only while that key
''' is set, and only after the user confirms. After each write the grid is refilled from the
''' database, sorted again on its third column, and temizle empties the fields and key, so a new
''' selection is needed before the next change.
''' </summary>
Public Class Form13
    ''' <summary>
    ''' Shared state between selection and the two write handlers; an empty string means no teacher
    ''' is loaded.
    ''' </summary>
    Public ogretmen_kodu As String
    ''' <summary>
    ''' Clears the fields and ogretmen_kodu, so Save and Delete refuse to run until a teacher is loaded
    ''' again.
    ''' </summary>
    Public Function temizle()
        TextBox1.Text = ""
        TextBox3.Text = ""
        ogretmen_kodu = ""
        ' Assigning to the function's own name sets its return value; every caller here uses Call,
        ' so the 1 is discarded.
        Temizle = 1
    End Function

    Private Sub Form13_Load(sender As Object, e As EventArgs) Handles Me.Load
        OgretmenlerDataGridView.Columns(0).Visible = False
        Me.OgretmenlerTableAdapter.Fill(Me.VeritabaniDataSet.ogretmenler)
        OgretmenlerDataGridView.Sort(OgretmenlerDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        Call temizle()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Exits before CurrentRow is read when the grid has no rows.
        If OgretmenlerDataGridView.Rows.Count = 0 Then Exit Sub
        ' The hidden first column holds ogretmen_kodu. A non-empty ogretmen_kodu is what lets Save and
        ' Delete run.
        ogretmen_kodu = Trim(OgretmenlerDataGridView.CurrentRow.Cells(0).Value)
        TextBox1.Text = Trim(OgretmenlerDataGridView.CurrentRow.Cells(1).Value)
        TextBox3.Text = Trim(OgretmenlerDataGridView.CurrentRow.Cells(2).Value)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If ogretmen_kodu = "" Then
            MsgBox("         Hicbir Ogretmen Secmemissiniz.", MsgBoxStyle.OkOnly, "Ogretmen Secilmemis")
            Exit Sub
        End If
        ' Trim makes a name made only of spaces count as missing.
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Ogretmenin Ad ve Soyad Bilgisini Girmemissiniz", MsgBoxStyle.OkOnly, "Ad Soyad Eksik")
            Exit Sub
        End If
        If Len(Trim(TextBox3.Text)) = 0 Then
            MsgBox("          Ogretmenin Brans Bilgisini Girmemissiniz", MsgBoxStyle.OkOnly, "Bransi Eksik")
            Exit Sub
        End If
        If MsgBox("          Sectiginiz Ogretmenin Bilgileri Duzenlediginiz Sekliyle Guncellenecektir. Devam Edip Guncelleme Islemini Gerceklestirmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' The row is updated in place under ogretmen_kodu, so the teacher keeps its code, and a write that
        ' fails leaves the stored row as it was.
        OgretmenlerTableAdapter.Ogretmen_Guncelle(Trim(TextBox1.Text), TextBox3.Text, ogretmen_kodu)
        ' Fill reloads the table, so the grid shows the stored values rather than the edited ones.
        Me.OgretmenlerTableAdapter.Fill(Me.VeritabaniDataSet.ogretmenler)
        OgretmenlerDataGridView.Sort(OgretmenlerDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        Call temizle()
        MsgBox("          Ogretmen Bilgileriniz Basariyla Guncellendi.", MsgBoxStyle.OkOnly, "Guncelleme Basarili")
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If ogretmen_kodu = "" Then
            MsgBox("         Hicbir Ogretmen Secmemissiniz.", MsgBoxStyle.OkOnly, "Ogretmen Secilmemis")
            Exit Sub
        End If
        If MsgBox("          Sectiginiz Ogretmenin Bilgileri Sistemden Kalici Olarak Silinecektir. Devam Edip Silme Islemini Gerceklestirmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' Only the key is sent, so any edits still in the text boxes play no part in the delete.
        OgretmenlerTableAdapter.Ogretmen_Sil(ogretmen_kodu)
        Me.OgretmenlerTableAdapter.Fill(Me.VeritabaniDataSet.ogretmenler)
        OgretmenlerDataGridView.Sort(OgretmenlerDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        ' Clearing the key stops a second Save or Delete from targeting the code that was just
        ' removed.
        Call temizle()
        MsgBox("          Ogretmen Bilgileriniz Basariyla Silindi.", MsgBoxStyle.OkOnly, "Silme Islemi Basarili")
    End Sub
End Class
