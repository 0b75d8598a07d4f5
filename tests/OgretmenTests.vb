Imports OrtakSinav.My

''' <summary>The teacher screens Form10 and Form13 (update and delete), and the clear-all screen Form30.</summary>
<Collection("Formlar")>
Public Class OgretmenTests

    ''' <summary>
    ''' Seeds two teachers, opens Form13, makes the row whose second cell holds the name current,
    ''' and loads it with Button1. Each call inserts both rows again, so call it once per test.
    ''' </summary>
    Private Shared Function OgretmenSec(ByVal o As Ortam, ByVal adi As String) As OrtakSinav.Form13
        o.Yaz("INSERT INTO ogretmenler VALUES ('T1', 'Ahmet Öz', 'Matematik')")
        o.Yaz("INSERT INTO ogretmenler VALUES ('T2', 'Elif Çelik', 'Türkçe')")
        Dim f = MyProject.Forms.Form13
        f.Show()
        f.OgretmenlerDataGridView.CurrentCell = f.OgretmenlerDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(1).Value = adi).Cells(1)
        f.Button1.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub Form10_OpensTheTeacherUpdateScreen()
        ' No Mesajlar is made, because opening Form13 shows no box. Acilinca closes Form13 as soon
        ' as it is visible.
        Using o As New Ortam, acilan As New Acilinca("Form13", Sub(f) f.Close())
            Dim f = MyProject.Forms.Form10
            f.Show()
            f.Button5.PerformClick()
            Assert.True(acilan.Yapildi)
        End Using
    End Sub

    <Fact>
    Public Sub Form13_UpdatesTheSelectedTeacherUnderItsCode()
        Using o As New Ortam, m As New Mesajlar("Yes")
            Dim f = OgretmenSec(o, "Elif Çelik")
            f.TextBox1.Text = "Elif Çelik Kara"
            f.TextBox3.Text = "Edebiyat"
            ' Only the row under code T2 changes: name and branch replaced, code kept, T1
            ' untouched.
            f.Button2.PerformClick()
            Assert.Contains("Basariyla Guncellendi", m.Son)
            Assert.Equal({"T1|Ahmet Öz|Matematik", "T2|Elif Çelik Kara|Edebiyat"}, o.Oku("SELECT * FROM ogretmenler ORDER BY ogretmen_kodu"))
        End Using
    End Sub

    <Fact>
    Public Sub Form13_DeletesTheSelectedTeacher_AndRefusesWhenNoneIsSelected()
        Using o As New Ortam, m As New Mesajlar("Yes")
            Dim f = OgretmenSec(o, "Ahmet Öz")
            ' After a delete nothing is selected, so the second click is refused with a message
            ' instead of deleting T2.
            f.Button11.PerformClick()
            Assert.Contains("Basariyla Silindi", m.Son)
            Assert.Equal({"T2"}, o.Oku("SELECT ogretmen_kodu FROM ogretmenler"))
            f.Button11.PerformClick()
            Assert.Contains("Hicbir Ogretmen Secmemissiniz", m.Son)
        End Using
    End Sub

    <Fact>
    Public Sub Form30_ClearsEveryTable()
        Using o As New Ortam, m As New Mesajlar("Yes")
            ' Only key columns are filled. That is enough for each table to count one row before
            ' clearing.
            o.Yaz("INSERT INTO ogrenciler (ogrenci_no) VALUES ('1')")
            o.Yaz("INSERT INTO ogretmenler (ogretmen_kodu) VALUES ('T1')")
            o.Yaz("INSERT INTO siniflar (sinif_kodu) VALUES ('9A')")
            o.Yaz("INSERT INTO sinav_salonlari (salon_id) VALUES ('S1')")
            o.Yaz("INSERT INTO dagitim_1 (numarasi) VALUES ('1')")
            o.Yaz("INSERT INTO dagitim_2 (salon_id) VALUES ('S1')")
            For Each tablo In {"gozetmenler", "kayit_ogrenciler", "kayit_oturumlar", "kayit_salonlar", "kayit_sinavlar"}
                ' Each of these tables is given a row through its oturum_kodu column.
                o.Yaz("INSERT INTO " & tablo & " (oturum_kodu) VALUES ('1')")
            Next
            Dim f = MyProject.Forms.Form30
            f.Show()
            f.Button12.PerformClick()
            Assert.Contains("Tum Veriler Basariyla Temizlendi", m.Son)
            For Each tablo In {"ogrenciler", "ogretmenler", "siniflar", "sinav_salonlari", "dagitim_1", "dagitim_2", "gozetmenler", "kayit_ogrenciler", "kayit_oturumlar", "kayit_salonlar", "kayit_sinavlar"}
                ' Oku turns COUNT(*) into the string "0".
                Assert.Equal({"0"}, o.Oku("SELECT COUNT(*) FROM " & tablo))
            Next
        End Using
    End Sub
End Class
