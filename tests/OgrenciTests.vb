Imports OrtakSinav.My

''' <summary>The student screens: add (Form6), update (Form8) and bulk delete (Form9).</summary>
<Collection("Formlar")>
Public Class OgrenciTests

    <Fact>
    Public Sub Form6_AddsAStudentIntoTheSelectedClass()
        Using o As New Ortam, m As New Mesajlar()
            o.Yaz("INSERT INTO siniflar VALUES ('9A', '9', 'A', '9. Sinif A Subesi')")
            Dim f = MyProject.Forms.Form6
            f.Show()
            f.TextBox6.Text = "101"
            f.TextBox1.Text = "Ayşe Yılmaz"
            f.Button1.PerformClick()
            Assert.Contains("Basariyla Kaydedildi", m.Son)
            Assert.Equal({"101|Ayşe Yılmaz|9A|9|A|9. Sinif A Subesi|Kız"}, o.Oku("SELECT * FROM ogrenciler"))
        End Using
    End Sub
End Class
