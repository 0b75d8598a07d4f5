Imports OrtakSinav.My

''' <summary>Saved sessions: loaded and deleted through Form21, and Form25's exam-place list.</summary>
<Collection("Formlar")>
Public Class OturumTests

    ''' <summary>A saved session: one hall, two exams, a placed and an unplaced student, an invigilator.</summary>
    Private Shared Sub OturumYaz(ByVal o As Ortam, ByVal kod As String)
        ' The values are code, name, 2, 1, date, time, '1', '2' and year. The name is built from
        ' the code, so OT1 gives "OT1 Oturumu".
        o.Yaz("INSERT INTO kayit_oturumlar VALUES (?, ?, 2, 1, '2024-03-12', '10:00', '1', '2', '2023-2024')", kod, kod & " Oturumu")
        o.Yaz("INSERT INTO kayit_sinavlar VALUES (?, 'Matematik', 2, 0)", kod)
        o.Yaz("INSERT INTO kayit_sinavlar VALUES (?, 'Fizik', 1, 3)", kod)
        ' One hall S1, named 101, with three blocks of 5. It shows unchanged in Form20's
        ' DataGridView8 and supplies building, floor and hall in Form25's list.
        o.Yaz("INSERT INTO kayit_salonlar VALUES (?, 'S1', '101', 'A Blok', '1', 30, 3, 2, 'Sol', 5, 5, 5, 0, 0, 0, 0, 0, 0, 0, 5)", kod)
        o.Yaz("INSERT INTO kayit_ogrenciler VALUES (?, 'Matematik', '12', 'Ali Kaya', '9A', 'Erkek', 'S1', 1)", kod)
        o.Yaz("INSERT INTO kayit_ogrenciler VALUES (?, 'Fizik', '15', 'Veli Can', '9A', 'Erkek', '---', 0)", kod)
        ' A negative seat value. Form25 prints it as "Ö.M" instead of a number.
        o.Yaz("INSERT INTO kayit_ogrenciler VALUES (?, 'Matematik', '20', 'Can Er', '10B', 'Erkek', 'S1', -10)", kod)
        ' The teacher set as invigilator here is left out of Form20's teacher grid after loading.
        o.Yaz("INSERT INTO gozetmenler VALUES (?, 'S1', 'Ayse Demir')", kod)
    End Sub

    ''' <summary>Opens Form21 through the given button, picks the first session and clicks its load button.</summary>
    Private Shared Sub OturumYukle(ByVal bul As Button)
        ' The caller passes the button that opens Form21 with ShowDialog. The callback makes the
        ' first row current and loads it with Button2, which closes the dialog.
        Using a As New Acilinca("Form21", Sub(f)
                                              Dim g = DirectCast(f, OrtakSinav.Form21)
                                              g.Kayit_oturumlarDataGridView.CurrentCell = g.Kayit_oturumlarDataGridView.Rows(0).Cells(1)
                                              g.Button2.PerformClick()
                                          End Sub)
            bul.PerformClick()
            Assert.True(a.Yapildi)
        End Using
    End Sub

    Private Shared Function Satirlar(ByVal g As DataGridView) As String()
        Return g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.Value)))).ToArray()
    End Function

    <Fact>
    Public Sub Form21_LoadsASessionIntoForm20()
        Using o As New Ortam, m As New Mesajlar()
            OturumYaz(o, "OT1")
            o.Yaz("INSERT INTO ogretmenler VALUES ('1', 'Ayse Demir', 'Matematik')")
            o.Yaz("INSERT INTO ogretmenler VALUES ('2', 'Mehmet Ak', 'Fizik')")
            Dim f = MyProject.Forms.Form20
            f.Show()
            OturumYukle(f.Button1)
            ' oturum_kodu is set from the loaded session's code.
            Assert.Equal("OT1", f.oturum_kodu)
            ' 3 and 2 agree with the three student rows, two of which have a hall. The
            ' DagitimTests loading of Form16 shows 2 and 1 for two rows, one placed.
            Assert.Equal({"OT1 Oturumu", "10:00", "1", "2", "2023-2024", "3", "2"}, {f.Label1.Text, f.Label16.Text, f.Label17.Text, f.Label18.Text, f.Label19.Text, f.Label28.Text, f.Label29.Text})
            Assert.Equal({"Mehmet Ak"}, Satirlar(f.DataGridView2))
            ' The hall row is shown without the session-code column.
            Assert.Equal({"S1|101|A Blok|1|30|3|2|Sol|5|5|5|0|0|0|0|0|0|0|5"}, Satirlar(f.DataGridView8))
            ' The first cell is empty. The middle value reads 0 for both exams, while the last
            ' keeps the stored 0 and 3.
            Assert.Equal({"|Matematik|0|0", "|Fizik|0|3"}, Satirlar(f.DataGridView9))
            ' Only the unplaced student is listed, with the name in both the first and fifth
            ' cells.
            Assert.Equal({"Veli Can||Fizik|15|Veli Can|9A|Erkek"}, Satirlar(f.DataGridView1))
            ' The second cell of an unplaced row is painted with this exact colour.
            Assert.Equal(Drawing.Color.FromArgb(63, 72, 204), f.DataGridView1.Rows(0).Cells(1).Style.BackColor)
            Assert.False(f.kilit)
        End Using
    End Sub

    <Fact>
    Public Sub Form21_DeletesTheChosenSession()
        Using o As New Ortam, m As New Mesajlar("Yes")
            OturumYaz(o, "OT1")
            OturumYaz(o, "OT2")
            ' kalan is captured inside the callback, before Close disposes the grid, and it counts
            ' the sessions left after the delete.
            Dim kalan As Integer
            Using a As New Acilinca("Form21", Sub(f)
                                                  Dim g = DirectCast(f, OrtakSinav.Form21)
                                                  g.Kayit_oturumlarDataGridView.CurrentCell = g.Kayit_oturumlarDataGridView.Rows(0).Cells(1)
                                                  g.Button11.PerformClick()
                                                  kalan = g.Kayit_oturumlarDataGridView.Rows.Count
                                                  g.Close()
                                              End Sub)
                ' Form21 is reached here through Form20's Button1, and "Yes" confirms the delete.
                MyProject.Forms.Form20.Show()
                MyProject.Forms.Form20.Button1.PerformClick()
                Assert.True(a.Yapildi)
            End Using
            Assert.Contains("Basariyla Silinmistir", m.Son)
            Assert.Equal(1, kalan)
            For Each tablo In {"kayit_oturumlar", "kayit_ogrenciler", "kayit_salonlar", "kayit_sinavlar", "gozetmenler"}
                ' DISTINCT leaves only OT2 in all five tables, so deleting removes every row with
                ' the chosen code and nothing of OT2.
                Assert.Equal({"OT2"}, o.Oku("SELECT DISTINCT oturum_kodu FROM " & tablo))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Form25_ListsTheTickedClassesThroughExcel()
        Using o As New Ortam, m As New Mesajlar()
            ' The database is as the schema makes it: its one kullanici_bilgileri row holds empty values.
            OturumYaz(o, "OT1")
            Dim f = MyProject.Forms.Form25
            f.Show()
            OturumYukle(f.Button1)
            ' Button4 ticks the classes and Button2 writes the list. Single then requires exactly
            ' one Excel_*.csv in the test folder.
            f.Button4.PerformClick()
            f.Button2.PerformClick()
            ' Quotes are stripped, so the lines compare as plain comma-separated text.
            Dim satir = IO.File.ReadAllLines(IO.Directory.GetFiles(o.Klasor, "Excel_*.csv").Single()).Select(Function(s) s.Replace("""", "")).ToList()
            Assert.Equal(",,,,,,,", satir(0))
            Assert.StartsWith("2023-2024 EGITIM OGRETIM YILI 2. DONEM 1. YAZILI (", satir(1))
            ' The placed student gets building, floor, hall and seat. The unplaced one gets '---'
            ' three times and seat 0.
            Assert.Equal({"9A SINIFININ SINAV YERİ ÇİZELGESİ,,,,,,,", "SN,NO,ADI SOYADI,SINAV,BİNA,KAT,SALON,SIRA",
                          "1,12,Ali Kaya,Matematik,A Blok,1,101,1", "2,15,Veli Can,Fizik,---,---,---,0"}, satir.Skip(2).Take(4))
            Assert.Equal({",,,,,,Okul Müdürü,", ",,,,,,,"}, satir.Skip(8).Take(2))
            Assert.Equal("10B SINIFININ SINAV YERİ ÇİZELGESİ,,,,,,,", satir(12))
            ' The seat value of -10 prints as "Ö.M".
            Assert.Equal("1,20,Can Er,Matematik,A Blok,1,101,Ö.M", satir(14))
        End Using
    End Sub

    <Fact>
    Public Sub Form25_PrintsNothingForClassesWhoseSessionWasDeletedMeanwhile()
        Using o As New Ortam, m As New Mesajlar("Yes")
            OturumYaz(o, "OT1")
            Dim f = MyProject.Forms.Form25
            f.Show()
            OturumYukle(f.Button1)
            ' Deletes the loaded session through Form21 while Form25 still has it loaded. Close is
            ' needed because the dialog stays open after deleting.
            Using a As New Acilinca("Form21", Sub(g)
                                                  DirectCast(g, OrtakSinav.Form21).Button11.PerformClick()
                                                  g.Close()
                                              End Sub)
                f.Button1.PerformClick()
            End Using
            f.Button4.PerformClick()
            f.Button2.PerformClick()
            ' The export still writes a file, but with no class block, since none of them ends
            ' with the signature line.
            Assert.DoesNotContain(IO.File.ReadAllLines(IO.Directory.GetFiles(o.Klasor, "Excel_*.csv").Single()), Function(s) s.Contains("Okul Müdürü"))
        End Using
    End Sub

    <Fact>
    Public Sub Form25_RefusesWhenNoClassIsTicked()
        Using o As New Ortam, m As New Mesajlar()
            MyProject.Forms.Form25.Show()
            ' With no session loaded and nothing ticked, Button2 refuses and writes no file.
            MyProject.Forms.Form25.Button2.PerformClick()
            Assert.Contains("Hicbir Oturum veya Salon Secmemissiniz", m.Son)
            Assert.Empty(IO.Directory.GetFiles(o.Klasor, "Excel_*.csv"))
        End Using
    End Sub
End Class
