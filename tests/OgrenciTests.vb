Imports OrtakSinav.My

''' <summary>The student screens: add (Form6), update (Form8) and bulk delete (Form9).</summary>
<Collection("Formlar")>
Public Class OgrenciTests

    ''' <summary>
    ''' The test in Form6 selects index 1, which must be 10B, so the combo keeps the order in which
    ''' these rows were inserted.
    ''' </summary>
    Private Shared Sub SinifYaz(ByVal o As Ortam)
        o.Yaz("INSERT INTO siniflar VALUES ('9A', '9', 'A', '9. Sinif A Subesi')")
        o.Yaz("INSERT INTO siniflar VALUES ('10B', '10', 'B', '10. Sinif B Subesi')")
    End Sub

    <Fact>
    Public Sub Form6_AddsAStudentIntoTheSelectedClass()
        Using o As New Ortam, m As New Mesajlar()
            SinifYaz(o)
            Dim f = MyProject.Forms.Form6
            f.Show()
            f.SiniflarComboBox.SelectedIndex = 1
            ' The stored row takes grade 10, section B and the description from 10B's siniflar
            ' row, and Erkek from ComboBox2's index 1.
            f.ComboBox2.SelectedIndex = 1
            f.TextBox6.Text = "101"
            f.TextBox1.Text = "Ayşe Yılmaz"
            f.Button1.PerformClick()
            Assert.Contains("Basariyla Kaydedildi", m.Son)
            Assert.Equal({"101|Ayşe Yılmaz|10B|10|B|10. Sinif B Subesi|Erkek"}, o.Oku("SELECT * FROM ogrenciler"))
        End Using
    End Sub

    <Fact>
    Public Sub Form6_RefusesAnEmptyNameAndANumberAlreadyStored()
        Using o As New Ortam, m As New Mesajlar()
            SinifYaz(o)
            o.Yaz("INSERT INTO ogrenciler VALUES ('101', 'Ali Veli', '9A', '9', 'A', '9. Sinif A Subesi', 'Erkek')")
            Dim f = MyProject.Forms.Form6
            f.Show()
            f.TextBox6.Text = "102"
            ' A name of spaces only counts as missing.
            f.TextBox1.Text = "   "
            f.Button1.PerformClick()
            Assert.Contains("Adi Soyadi Bilgisini Girmemissiniz", m.Son)
            ' Number 101 is refused even with a valid name, and the table keeps only the original
            ' row.
            f.TextBox6.Text = "101"
            f.TextBox1.Text = "Can Demir"
            f.Button1.PerformClick()
            Assert.Contains("101 Numarali Ogrenci Daha Once Sisteme Kaydedilmistir", m.Son)
            Assert.Equal({"101|Ali Veli"}, o.Oku("SELECT ogrenci_no, adi_soyadi FROM ogrenciler"))
        End Using
    End Sub

    <Fact>
    Public Sub Form8_UpdatesTheSelectedStudent()
        Using o As New Ortam, m As New Mesajlar("Yes")
            SinifYaz(o)
            o.Yaz("INSERT INTO ogrenciler VALUES ('101', 'Ali Veli', '9A', '9', 'A', '9. Sinif A Subesi', 'Erkek')")
            o.Yaz("INSERT INTO ogrenciler VALUES ('102', 'Zeynep Kaya', '9A', '9', 'A', '9. Sinif A Subesi', 'Kız')")
            Dim f = MyProject.Forms.Form8
            f.Show()
            ' Finds the row by the name in its first cell, so the test does not rely on the grid's
            ' row order.
            Dim satir = f.OgrencilerDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value = "Zeynep Kaya")
            f.OgrencilerDataGridView.CurrentCell = satir.Cells(0)
            ' Button1 copies the current row into the edit fields, checked by the next two
            ' asserts.
            f.Button1.PerformClick()
            Assert.Equal("Zeynep Kaya", f.TextBox1.Text)
            Assert.Equal("Kız", f.ComboBox2.Text)
            f.TextBox1.Text = "Zeynep Kaya Şahin"
            ' The saved row takes 10B, 10 and B from the chosen description. The number and gender
            ' stay, and row 101 is untouched.
            f.ComboBox1.SelectedItem = "10. Sinif B Subesi"
            f.Button2.PerformClick()
            Assert.Contains("Basariyla Guncellendi", m.Son)
            Assert.Equal({"101|Ali Veli|9A|9|A|9. Sinif A Subesi|Erkek", "102|Zeynep Kaya Şahin|10B|10|B|10. Sinif B Subesi|Kız"},
                         o.Oku("SELECT * FROM ogrenciler ORDER BY ogrenci_no"))
        End Using
    End Sub

    <Fact>
    Public Sub Form9_DeletesOnlyTheTickedStudents()
        Using o As New Ortam, m As New Mesajlar("Yes")
            For Each no In {"101", "102", "103"}
                ' The two ? placeholders are bound in order to the number and the name.
                o.Yaz("INSERT INTO ogrenciler VALUES (?, ?, '9A', '9', 'A', '9. Sinif A Subesi', 'Erkek')", no, "Ogrenci " & no)
            Next
            Dim f = MyProject.Forms.Form9
            f.Show()
            For Each r As DataGridViewRow In f.OgrencilerDataGridView1.Rows
                ' Cell 0 is the tick box and cell 1 the number, so 101 and 103 are ticked. The
                ' late-bound comparison runs with Option Strict off.
                If r.Cells(1).Value <> "102" Then r.Cells(0).Value = True
            Next
            ' Button11 deletes only ticked rows, reports their count (2) and reloads the grid,
            ' leaving one row.
            f.Button11.PerformClick()
            Assert.Contains("2 Adet Ogrenci Basariyla Silindi", m.Son)
            Assert.Equal({"102"}, o.Oku("SELECT ogrenci_no FROM ogrenciler"))
            Assert.Equal(1, f.OgrencilerDataGridView1.Rows.Count)
        End Using
    End Sub
End Class
