Imports OrtakSinav.My

''' <summary>The import from the old version's database (Form29).</summary>
<Collection("Formlar")>
Public Class EskiVersiyonTests

    <Fact>
    Public Sub Form29_FetchesTheOldDatabaseAndMovesItIntoTheNewOne()
        Using o As New Ortam, m As New Mesajlar("Yes")
            ' A second database file is made from the same schema, in the test folder, to play the
            ' old version's file.
            Ortam.VeritabaniYap("veriler.MDB")
            ' The old version's database holds only its own school row, not the one the schema puts in.
            Ortam.Calistir("veriler.MDB", "DELETE FROM kullanici_bilgileri")
            ' Each entry is "table|values". The loop below turns the bar into " VALUES (" to build
            ' an INSERT, and the same entries later give the expected rows.
            Dim satirlar = {
                "kullanici_bilgileri|'Ataturk Lisesi', 'Ali Veli', 'okul', 'sifre'",
                "ogrenciler|'101', 'Ayşe Yılmaz', '9A', '9', 'A', '9. Sinif A Subesi', 'Kız'",
                "ogrenciler|'102', 'Mehmet Kaya', '9B', '9', NULL, '9. Sinif B Subesi', 'Erkek'",
                "ogretmenler|'1', 'Fatma Demir', 'Matematik'",
                "siniflar|'9A', '9', 'A', '9. Sinif A Subesi'",
                "dagitim_2|'S1', 'Salon 1', " & String.Join(", ", Enumerable.Range(1, 33)),
                "sinav_salonlari|'S1', 'Salon 1', 'A Blok', '1', 12, 2, 1, 'Sol', " & String.Join(", ", Enumerable.Range(1, 31)),
                "sinav_salon_kapatma|'S1', 4, 7, 1"}
            For Each satir In satirlar
                ' Calistir opens the named file in the current folder, which Ortam set to the test
                ' folder.
                Ortam.Calistir("veriler.MDB", "INSERT INTO " & satir.Replace("|", " VALUES (") & ")")
            Next
            ' Rows already in the new database with other keys. The final comparison expects only
            ' the old rows, so the transfer replaces these tables rather than merging.
            o.Yaz("INSERT INTO ogrenciler VALUES ('900', 'Eski Kayit', '10A', '10', 'A', '10. Sinif A Subesi', 'Erkek')")
            o.Yaz("INSERT INTO sinav_salon_kapatma VALUES ('S9', 1, 1, 1)")

            Dim f = MyProject.Forms.Form29
            f.Show()
            f.VeriyoluTextBox.Text = IO.Path.Combine(o.Klasor, "veriler.MDB")
            ' Button9 only fetches the old database into the grids. DataGridView1 shows number,
            ' name, class description and gender, leaving out the class code, grade and section
            ' columns.
            f.Button9.PerformClick()
            Assert.Equal({"101|Ayşe Yılmaz|9. Sinif A Subesi|Kız", "102|Mehmet Kaya|9. Sinif B Subesi|Erkek"},
                         f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))))
            Assert.Equal("Fatma Demir|Matematik", String.Join("|", f.DataGridView2.Rows(0).Cells(0).Value, f.DataGridView2.Rows(0).Cells(1).Value))

            ' Button1 moves the fetched data over, with "Yes" answering its confirmation.
            f.Button1.PerformClick()
            Assert.Contains("Basariyla Alindi", m.Son)
            For Each tablo In {"kullanici_bilgileri", "ogrenciler", "ogretmenler", "siniflar", "dagitim_2", "sinav_salonlari", "sinav_salon_kapatma"}
                ' The expected rows come from the fixture: drop the table prefix and quotes, turn
                ' NULL into "" and ", " into "|". So "'102', ..., '9', NULL, ..." becomes
                ' "102|...|9||...".
                Assert.Equal(satirlar.Where(Function(t) t.StartsWith(tablo & "|")).Select(Function(t) t.Substring(tablo.Length + 1).Replace("'", "").Replace("NULL", "").Replace(", ", "|")), o.Oku("SELECT * FROM " & tablo))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Form29_RefusesTheTransferWhenNothingWasFetched()
        Using o As New Ortam, m As New Mesajlar()
            o.Yaz("INSERT INTO ogrenciler VALUES ('101', 'Ayşe Yılmaz', '9A', '9', 'A', '9. Sinif A Subesi', 'Kız')")
            Dim f = MyProject.Forms.Form29
            f.Show()
            ' Button1 without a prior fetch is refused, and the single stored row stays.
            f.Button1.PerformClick()
            Assert.Contains("Hicbir Bilgi Yok", m.Son)
            Assert.Single(o.Oku("SELECT * FROM ogrenciler"))
        End Using
    End Sub
End Class
