''' <summary>
''' Saves the current seating plan from Form16 as a named session in the Access database. A button
''' click checks that the name is not blank and not already used, then builds a session code from
''' the current time. Through one DAO connection it writes the checked halls, one session row, the
''' exam rows and the student seat rows, all under that code, in that order. The flds array is
''' reused for each table, and the Kayit_salonlarTableAdapter.Sil cleanup and error message apply
''' only to a failure while writing halls.
''' </summary>
Public Class Form19

    Private Sub Form19_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The wait panel is hidden at load and is shown only while a save runs.
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' A name that is empty or only spaces is rejected before anything is written.
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Oturuma Bir Isim Vermemissiniz. Lutfen Ileride Size Oturumu Bulmanizda Yardimci Olabilecek Bir Isim Veriniz.", , "Isim Verilmemis")
            Exit Sub
        End If

        Dim sayi As Integer?
        Dim oturum_id_no As String
        Dim yerlesen, yerlesemeyen As Integer

        ' The trimmed name is checked against saved sessions, and any result above zero stops the
        ' save. A Nothing result compares as not greater than zero, so the save goes on.
        sayi = Kayit_oturumlarTableAdapter.Oturum_Adi_Say(Trim(TextBox1.Text))
        If sayi > 0 Then
            MsgBox("          " & TextBox1.Text & " Adiyla Sisteme Daha Once Bir Oturum Kaydedilmis. Lutfen Oturumunuza Baska Bir Ad Veriniz.", , "Oturum Daha Once Kaydedilmis")
            Exit Sub
        End If

        ' Oturum ID kodunu olustur
        ExcelBekle.Visible = True
        ' The panel is repainted now because the work below holds the UI thread, apart from the
        ' DoEvents calls.
        ExcelBekle.Refresh()
        ' The loops pump messages: the button stays off so that a second click saves nothing twice.
        Button5.Enabled = False
        ' Seven parts, indexes 0 to 6. With a four-digit year the code has 4 + 5×2 + 3 = 17
        ' characters.
        Dim id_no(6) As String
        id_no(0) = Now.Year
        id_no(1) = Format(Now.Month, "00")
        id_no(2) = Format(Now.Day, "00")
        id_no(3) = Format(Now.Hour, "00")
        id_no(4) = Format(Now.Minute, "00")
        id_no(5) = Format(Now.Second, "00")
        id_no(6) = Format(Now.Millisecond, "000")
        ' Each part is zero padded to a fixed width, so two different times never join into
        ' the same code.
        oturum_id_no = id_no(0) & id_no(1) & id_no(2) & id_no(3) & id_no(4) & id_no(5) & id_no(6)

        Dim ad As String
        ' The database path is built from the process's current directory, so it depends on where
        ' the program was started from.
        ad = My.Computer.FileSystem.CurrentDirectory & "\veritabani.MDB"

        ' start Access
        Dim MyAccess As New DAO.DBEngine
        Dim vt1 As DAO.Database
        ' Every later write, up to the Close at the end, goes through this one DAO connection.
        vt1 = MyAccess.OpenDatabase(ad)

        ' The array has slots 0 to 20, and each table uses only the first slots. The entries are
        ' rebound whenever rs changes table, so a slot always refers to a field of the current
        ' recordset.
        Dim flds(20) As DAO.Field

        '''''''''''''''''''''' ÖNCE SALONLARI KATALOGLUYORUM BURADA
        Dim rs As DAO.Recordset
        Dim kisi_say1 As Integer
        Dim satir As Integer
        ' Fields are looked up once per table, not per row. Setting a cached field's Value writes
        ' into the record opened by AddNew.
        rs = vt1.OpenRecordset("kayit_salonlar")
        flds(0) = rs!oturum_kodu
        flds(1) = rs!salon_id
        flds(2) = rs!salon_adi
        flds(3) = rs!bina_adi
        flds(4) = rs!kat
        flds(5) = rs!kapasite
        flds(6) = rs!blok_adeti
        flds(7) = rs!oturma
        flds(8) = rs!ogretmen_masasi
        flds(9) = rs!blok_1
        flds(10) = rs!blok_2
        flds(11) = rs!blok_3
        flds(12) = rs!blok_4
        flds(13) = rs!blok_5
        flds(14) = rs!blok_6
        flds(15) = rs!blok_7
        flds(16) = rs!blok_8
        flds(17) = rs!blok_9
        flds(18) = rs!blok_10
        flds(19) = rs!en_buyuk_blok

        Dim blok_1, blok_2, blok_3, blok_4, blok_5, blok_6, blok_7, blok_8, blok_9, blok_10 As Integer
        Dim blok_adeti, oturma As Integer
        Dim kapasite, en_buyuk_blok As Integer
        ' Only hall rows whose checkbox in column 0 is True are saved. Columns 1, 2, 16, 17 and 18
        ' give the text fields, and 3 to 15 and 19 the numbers.
        For satir = 0 To Form16.DataGridView4.Rows.Count - 1
            If Form16.DataGridView4.Rows.Item(satir).Cells(0).Value = True Then
                System.Windows.Forms.Application.DoEvents()

                ' Val gives 0 for empty or non-numeric cells, so such cells are saved as zero, not
                ' rejected.
                kapasite = Val(Form16.DataGridView4.Rows.Item(satir).Cells(3).Value)
                blok_adeti = Val(Form16.DataGridView4.Rows.Item(satir).Cells(4).Value)
                oturma = Val(Form16.DataGridView4.Rows.Item(satir).Cells(5).Value)

                blok_1 = Val(Form16.DataGridView4.Rows.Item(satir).Cells(6).Value)
                blok_2 = Val(Form16.DataGridView4.Rows.Item(satir).Cells(7).Value)
                blok_3 = Val(Form16.DataGridView4.Rows.Item(satir).Cells(8).Value)
                blok_4 = Val(Form16.DataGridView4.Rows.Item(satir).Cells(9).Value)
                blok_5 = Val(Form16.DataGridView4.Rows.Item(satir).Cells(10).Value)
                blok_6 = Val(Form16.DataGridView4.Rows.Item(satir).Cells(11).Value)
                blok_7 = Val(Form16.DataGridView4.Rows.Item(satir).Cells(12).Value)
                blok_8 = Val(Form16.DataGridView4.Rows.Item(satir).Cells(13).Value)
                blok_9 = Val(Form16.DataGridView4.Rows.Item(satir).Cells(14).Value)
                blok_10 = Val(Form16.DataGridView4.Rows.Item(satir).Cells(15).Value)
                en_buyuk_blok = Val(Form16.DataGridView4.Rows.Item(satir).Cells(19).Value)

                Try

                    ' Each checked row becomes one record between AddNew and Update, tagged with
                    ' the session code.
                    rs.AddNew()

                    flds(0).Value = oturum_id_no
                    flds(1).Value = Trim(Form16.DataGridView4.Rows.Item(satir).Cells(1).Value)
                    flds(2).Value = Trim(Form16.DataGridView4.Rows.Item(satir).Cells(2).Value)
                    flds(3).Value = Trim(Form16.DataGridView4.Rows.Item(satir).Cells(16).Value)
                    flds(4).Value = Trim(Form16.DataGridView4.Rows.Item(satir).Cells(17).Value)
                    flds(5).Value = kapasite
                    flds(6).Value = blok_adeti
                    flds(7).Value = oturma
                    flds(8).Value = Trim(Form16.DataGridView4.Rows.Item(satir).Cells(18).Value)
                    flds(9).Value = blok_1
                    flds(10).Value = blok_2
                    flds(11).Value = blok_3
                    flds(12).Value = blok_4
                    flds(13).Value = blok_5
                    flds(14).Value = blok_6
                    flds(15).Value = blok_7
                    flds(16).Value = blok_8
                    flds(17).Value = blok_9
                    flds(18).Value = blok_10
                    flds(19).Value = en_buyuk_blok

                    rs.Update()

                Catch ex As Exception
                    'HATA OLURSA ONUNLA ILGILEN

                    Kayit_salonlarTableAdapter.Sil(oturum_id_no)
                    ' After Sil is called with the session code, the connection is closed, and the
                    ' panel and button are restored so the user can try again.
                    vt1.Close()
                    ExcelBekle.Visible = False
                    Button5.Enabled = True

                    MsgBox("          Kayit Islemi Duzgun Tamamlanamadi.! Lutfen Tekrar Deneyiniz.", , "KAYIT HATASI")
                    Exit Sub
                End Try

            End If
        Next

        ' OTURUM TANIMINI KATALOGLUYORUM
        yerlesen = Val(Form16.Label29.Text)
        ' The unplaced count is Label28 minus Label29. For example, 120 and 112 give 8.
        yerlesemeyen = Val(Form16.Label28.Text) - Val(Form16.Label29.Text)

        ' rs now points to the session table, and the fields below rebind slots 0 to 8 to it.
        rs = vt1.OpenRecordset("kayit_oturumlar")
        flds(0) = rs!oturum_kodu
        flds(1) = rs!oturum_adi
        flds(2) = rs!yerlesen
        flds(3) = rs!yerlesemeyen
        flds(4) = rs!tarihi
        flds(5) = rs!saati
        flds(6) = rs!sinav_no
        flds(7) = rs!donem
        flds(8) = rs!yili

        ' The date is converted from the picker's displayed text using the current culture.
        Dim tarih As Date = Form16.DateTimePicker1.Text

        ' Exactly one session row is written. Time, exam number, term and year are saved as the
        ' raw control text.
        rs.AddNew()
        flds(0).Value = oturum_id_no
        flds(1).Value = Trim(TextBox1.Text)
        flds(2).Value = yerlesen
        flds(3).Value = yerlesemeyen
        flds(4).Value = tarih
        flds(5).Value = Form16.TextBox2.Text
        flds(6).Value = Form16.ComboBox1.Text
        flds(7).Value = Form16.ComboBox2.Text
        flds(8).Value = Form16.TextBox3.Text
        rs.Update()

        ' ŞIMDI SINAVLARI KATALOGLUYORUM
        rs = vt1.OpenRecordset("kayit_sinavlar")
        flds(0) = rs!oturum_kodu
        flds(1) = rs!sinav_adi
        flds(2) = rs!kisi_sayisi
        flds(3) = rs!renk_no

        Dim renk As Integer

        ' Every exam row is saved, with no checkbox filter. Column 2 is the head count and column
        ' 3 the colour number.
        For satir = 0 To Form16.DataGridView9.Rows.Count - 1
            System.Windows.Forms.Application.DoEvents()


            kisi_say1 = Val(Form16.DataGridView9.Rows.Item(satir).Cells(2).Value)
            renk = Val(Form16.DataGridView9.Rows.Item(satir).Cells(3).Value)
            rs.AddNew()
            flds(0).Value = oturum_id_no
            flds(1).Value = Trim(Form16.DataGridView9.Rows.Item(satir).Cells(1).Value)
            flds(2).Value = kisi_say1
            flds(3).Value = renk
            rs.Update()

        Next

        ' OGRENCI LISTELERINI KATALOGLUYORUM
        Form16.Dagitim_1TableAdapter.Fill(Form16.VeritabaniDataSet.dagitim_1)

        ' Student rows are read from Dagitim_1DataGridView after the Fill above has reloaded
        ' dagitim_1.
        rs = vt1.OpenRecordset("kayit_ogrenciler")
        flds(0) = rs!oturum_kodu
        flds(1) = rs!sinav_adi
        flds(2) = rs!numarasi
        flds(3) = rs!adi_soyadi
        flds(4) = rs!sinifi
        flds(5) = rs!cinsiyeti
        flds(6) = rs!salon_kodu
        flds(7) = rs!sira_no

        Dim sira As Integer

        For satir = 0 To Form16.Dagitim_1DataGridView.Rows.Count - 1
            System.Windows.Forms.Application.DoEvents()


            ' Column 6 holds the seat number. Columns 0 to 5 are saved as trimmed text.
            sira = Val(Form16.Dagitim_1DataGridView.Rows.Item(satir).Cells(6).Value)

            rs.AddNew()
            flds(0).Value = oturum_id_no
            flds(1).Value = Trim(Form16.Dagitim_1DataGridView.Rows.Item(satir).Cells(0).Value)
            flds(2).Value = Trim(Form16.Dagitim_1DataGridView.Rows.Item(satir).Cells(1).Value)
            flds(3).Value = Trim(Form16.Dagitim_1DataGridView.Rows.Item(satir).Cells(2).Value)
            flds(4).Value = Trim(Form16.Dagitim_1DataGridView.Rows.Item(satir).Cells(3).Value)
            flds(5).Value = Trim(Form16.Dagitim_1DataGridView.Rows.Item(satir).Cells(4).Value)
            flds(6).Value = Trim(Form16.Dagitim_1DataGridView.Rows.Item(satir).Cells(5).Value)
            flds(7).Value = sira
            rs.Update()

        Next

        ' The connection is closed only after all four tables have been written.
        vt1.Close()

        ExcelBekle.Visible = False

        MsgBox("          Oturumunuz Sisteme Basariyla Kaydedildi.", , "Kayit Basarili")

        ' Closing and disposing the form ends the flow. Button5 is not re-enabled on this path.
        Me.Close()
        Me.Dispose()

    End Sub

End Class
