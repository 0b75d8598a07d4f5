Imports OrtakSinav.My

''' <summary>The distribution screen Form16: saved exams (Form33), saving a session (Form19) and the unplaced list (Form18).</summary>
<Collection("Formlar")>
Public Class DagitimTests

    ''' <summary>Three halls and a saved exam S1 that uses two of them: one student placed, one not.</summary>
    Private Shared Sub KayitliSinavYaz(ByVal o As Ortam)
        ' Each array is bound in order to the three ? placeholders (salon_id, salon_adi,
        ' kapasite). Every hall gets two blocks of 5 and the same fixed building and floor.
        For Each salon In {New Object() {"1", "A1", 20}, New Object() {"2", "A2", 24}, New Object() {"3", "B1", 30}}
            o.Yaz("INSERT INTO sinav_salonlari (salon_id, salon_adi, bina_adi, kat, kapasite, blok_adeti, oturma, ogretmen_masasi, blok_1, blok_2, blok_3, blok_4, blok_5, blok_6, blok_7, blok_8, blok_9, blok_10, en_buyuk_blok) VALUES (?, ?, 'ANA BINA', '1', ?, 2, 2, 'VAR', 5, 5, 0, 0, 0, 0, 0, 0, 0, 0, 5)", salon)
        Next
        ' S1's exam number '2', term, time and year come back in Form16's combo and text boxes and
        ' in a saved session's row.
        o.Yaz("INSERT INTO sinav_kayit VALUES ('S1', 'MAT SINAVI', '2024-03-15 00:00:00', '2', '10:00', '1. DONEM', '2024')")
        ' The placed row names hall A1. The row below has '---' and 0 in those columns, which is
        ' what Form18 treats as unplaced.
        o.Yaz("INSERT INTO sinav_kayit_dagitim_1 VALUES ('S1', 'MAT', '101', 'Ayşe Yılmaz', '9A', 'Kız', 'A1', 1, 7)")
        o.Yaz("INSERT INTO sinav_kayit_dagitim_1 VALUES ('S1', 'MAT', '102', 'Ali Can', '9B', 'Erkek', '---', 0, 3)")
        o.Yaz("INSERT INTO sinav_kayit_dgv1 VALUES ('S1', 'MAT', 2)")
        ' 9B is written before 9A, yet Form16 shows 9A first, so loading sorts or reorders these
        ' rows.
        o.Yaz("INSERT INTO sinav_kayit_dgv2 VALUES ('S1', '9B', 28), ('S1', '9A', 30)")
        o.Yaz("INSERT INTO sinav_kayit_dgv3 VALUES ('S1', '9A', 30, 'MAT'), ('S1', '9B', 28, 'MAT')")
        ' Only A1 and A2 are ticked for S1. B1 exists but must come back unticked.
        o.Yaz("INSERT INTO sinav_kayit_secili_salonlar VALUES ('S1', 'A1'), ('S1', 'A2')")
    End Sub

    ''' <summary>Opens Form16 and, through its button, Form33, where the first saved exam is loaded.</summary>
    Private Shared Function SinaviGetir() As OrtakSinav.Form16
        ' Form16 is shown first. Button1 then opens Form33 with ShowDialog, and Acilinca's timer,
        ' ticking in that modal loop, clicks Form33's load button, which also closes the dialog,
        ' so PerformClick returns.
        Dim f16 = MyProject.Forms.Form16
        f16.Show()
        Using a As New Acilinca("Form33", Sub(f) CType(f, OrtakSinav.Form33).Button1.PerformClick())
            f16.Button1.PerformClick()
            ' Checks that Form33 really appeared, so a later failure is not blamed on loading.
            Assert.True(a.Yapildi)
        End Using
        Return f16
    End Function

    Private Shared Function Satirlar(ByVal dgv As DataGridView) As String()
        ' Cells join with "|". Convert.ToString turns Nothing and DBNull into "", so an empty cell
        ' shows as an empty field between bars.
        Return dgv.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.Value)))).ToArray()
    End Function

    <Fact>
    Public Sub Form33_LoadsASavedExamIntoForm16()
        Using o As New Ortam, m As New Mesajlar()
            KayitliSinavYaz(o)
            ' A stale dagitim_1 row. The expected rows show that loading replaces dagitim_1
            ' wholesale with S1's rows, without the exam-code column.
            o.Yaz("INSERT INTO dagitim_1 (sinav_adi, numarasi) VALUES ('ESKI', '999')")
            Dim f16 = SinaviGetir()
            Assert.Equal({"MAT|101|Ayşe Yılmaz|9A|Kız|A1|1|7", "MAT|102|Ali Can|9B|Erkek|---|0|3"}, o.Oku("SELECT * FROM dagitim_1 ORDER BY numarasi"))
            Assert.True(f16.Enabled)
            ' 2 and 1 match the two student rows of S1, one of which has a hall.
            Assert.Equal({"2", "1"}, {f16.Label28.Text, f16.Label29.Text})
            Assert.Equal({"MAT|2"}, Satirlar(f16.DataGridView1))
            Assert.Equal({"9A|30", "9B|28"}, Satirlar(f16.DataGridView2))
            Assert.Equal({"9A|30|MAT", "9B|28|MAT"}, Satirlar(f16.DataGridView3))
            ' Only A1 and A2 come back ticked. So the halls total 20 + 24 = 44, while B1's 30 is
            ' left out, and the classes give 30 + 28 = 58.
            Assert.Equal({"A1", "A2"}, f16.DataGridView4.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Cells(0).Value = True).Select(Function(r) CStr(r.Cells(2).Value)))
            ' Label9 sums the classes that sit the exam, Label10 the ticked halls' capacity.
            Assert.Equal({"58", "44"}, {f16.Label9.Text, f16.Label10.Text})
            ' ComboBox1 gets the exam number, ComboBox2 the term, TextBox2 the time and TextBox3
            ' the year, all from the sinav_kayit row.
            Assert.Equal({"2", "1. DONEM", "10:00", "2024"}, {f16.ComboBox1.Text, f16.ComboBox2.Text, f16.TextBox2.Text, f16.TextBox3.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Form33_DeletesASavedExam()
        ' "Yes" answers the delete confirmation. Any later box, such as the success message, is
        ' answered OK.
        Using o As New Ortam, m As New Mesajlar("Yes")
            KayitliSinavYaz(o)
            ' S2 has no child rows and must survive, showing that the delete is keyed on the
            ' selected first exam's code.
            o.Yaz("INSERT INTO sinav_kayit (sinav_kodu, sinav_adi) VALUES ('S2', 'FIZIK SINAVI')")
            Dim f16 = MyProject.Forms.Form16
            f16.Show()
            ' The dialog stays open after Button11, so the callback closes it; otherwise
            ' f16.Button1.PerformClick would not return.
            Using a As New Acilinca("Form33", Sub(f)
                                                  CType(f, OrtakSinav.Form33).Button11.PerformClick()
                                                  f.Close()
                                              End Sub)
                f16.Button1.PerformClick()
            End Using
            Assert.Contains("Basariyla Silindi", m.Son)
            Assert.Equal({"S2"}, o.Oku("SELECT sinav_kodu FROM sinav_kayit"))
            ' Each child table, with the sinav_kayit_ prefix, must be emptied of S1's rows.
            For Each tablo In {"dagitim_1", "dgv1", "dgv2", "dgv3", "secili_salonlar"}
                Assert.Empty(o.Oku("SELECT * FROM sinav_kayit_" & tablo))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Form19_SavesTheLoadedExamAsASession()
        Using o As New Ortam, m As New Mesajlar()
            KayitliSinavYaz(o)
            ' As an import from the old version leaves them: the blocks A2 does not have are NULL, and saved as 0.
            o.Yaz("UPDATE sinav_salonlari SET blok_3 = NULL, blok_4 = NULL, blok_5 = NULL, blok_6 = NULL, blok_7 = NULL, blok_8 = NULL, blok_9 = NULL, blok_10 = NULL WHERE salon_adi = 'A2'")
            Dim f16 = SinaviGetir()
            ' Form19 asks for a session name. Button5 saves, and the dialog closes itself on
            ' success, since nothing else closes it here.
            Using a As New Acilinca("Form19", Sub(f)
                                                  Dim f19 = CType(f, OrtakSinav.Form19)
                                                  f19.TextBox1.Text = "BAHAR OTURUMU"
                                                  f19.Button5.PerformClick()
                                              End Sub)
                f16.Button2.PerformClick()
            End Using
            Assert.Contains("Basariyla Kaydedildi", m.Son)
            Assert.True(f16.Enabled)
            ' Single fails unless exactly one session was written. Its generated code is read back
            ' to build the expected rows.
            Dim kod = o.Oku("SELECT oturum_kodu FROM kayit_oturumlar").Single()
            ' date() drops the stored time, so '2024-03-15 00:00:00' reads '2024-03-15'. The 1 and
            ' 1 are the one placed and one unplaced student.
            Assert.Equal({"BAHAR OTURUMU|1|1|2024-03-15|10:00|2|1. DONEM|2024"}, o.Oku("SELECT oturum_adi, yerlesen, yerlesemeyen, date(tarihi), saati, sinav_no, donem, yili FROM kayit_oturumlar"))
            ' Only the ticked halls A1 and A2 are copied, each prefixed with the session code.
            ' A2's NULL blocks are stored as 0, and B1 is absent.
            Assert.Equal({kod & "|1|A1|ANA BINA|1|20|2|2|VAR|5|5|0|0|0|0|0|0|0|0|5", kod & "|2|A2|ANA BINA|1|24|2|2|VAR|5|5|0|0|0|0|0|0|0|0|5"}, o.Oku("SELECT * FROM kayit_salonlar ORDER BY salon_id"))
            ' Students are copied with the session code in front and without dagitim_1's last
            ' column (7 and 3).
            Assert.Equal({kod & "|MAT|101|Ayşe Yılmaz|9A|Kız|A1|1", kod & "|MAT|102|Ali Can|9B|Erkek|---|0"}, o.Oku("SELECT * FROM kayit_ogrenciler ORDER BY numarasi"))
        End Using
    End Sub

    <Fact>
    Public Sub Form19_RefusesAnEmptyOrUsedSessionName()
        Using o As New Ortam, m As New Mesajlar()
            ' An existing session whose name the second attempt repeats, with a trailing space.
            o.Yaz("INSERT INTO kayit_oturumlar (oturum_kodu, oturum_adi) VALUES ('1', 'GUZ OTURUMU')")
            Dim f16 = MyProject.Forms.Form16
            f16.Show()
            Using a As New Acilinca("Form19", Sub(f)
                                                  Dim f19 = CType(f, OrtakSinav.Form19)
                                                  ' A name of spaces only counts as empty. "GUZ
                                                  ' OTURUMU " still clashes with the stored name, so
                                                  ' the name is compared trimmed. The dialog stays
                                                  ' open after refusals, hence the Close.
                                                  f19.TextBox1.Text = "   "
                                                  f19.Button5.PerformClick()
                                                  f19.TextBox1.Text = "GUZ OTURUMU "
                                                  f19.Button5.PerformClick()
                                                  f19.Close()
                                              End Sub)
                f16.Button2.PerformClick()
            End Using
            ' Exactly two boxes appear, so neither attempt went on to a success message.
            Assert.Equal(2, m.Metinler.Count)
            Assert.Contains("Isim Vermemissiniz", m.Metinler(0))
            Assert.Contains("Daha Once Bir Oturum Kaydedilmis", m.Metinler(1))
            Assert.Equal({"1"}, o.Oku("SELECT oturum_kodu FROM kayit_oturumlar"))
        End Using
    End Sub

    <Fact>
    Public Sub Form18_ListsTheUnplacedStudents()
        Using o As New Ortam, m As New Mesajlar()
            ' The second row, with '---' and 0, is the only unplaced student.
            o.Yaz("INSERT INTO dagitim_1 VALUES ('MAT', '101', 'Ayşe Yılmaz', '9A', 'Kız', 'A1', 1, 7), ('MAT', '102', 'Ali Can', '9B', 'Erkek', '---', 0, 3)")
            Dim f16 = MyProject.Forms.Form16
            f16.Show()
            Dim liste As String() = Nothing
            Using a As New Acilinca("Form18", Sub(f)
                                                  ' Rows are read inside the callback, before Close
                                                  ' disposes Form18 and its grid.
                                                  liste = Satirlar(CType(f, OrtakSinav.Form18).DataGridView8)
                                                  f.Close()
                                              End Sub)
                f16.Button3.PerformClick()
            End Using
            ' Form18 lists number, name, class and exam, an order unlike dagitim_1's columns.
            Assert.Equal({"102|Ali Can|9B|MAT"}, liste)
        End Using
    End Sub
End Class
