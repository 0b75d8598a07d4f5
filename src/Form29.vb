Partial Public Class Form29
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These two grids and the Dagitim_2 grid hold the exam-hall rows. Button1 copies them cell by
    ''' cell, so each grid's column order must match the DAO field order Button1 binds for its
    ''' table.
    ''' </summary>
    Friend WithEvents Sinav_salonlariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Sinav_salon_kapatmaDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The three adapters declared here use the veritabaniDataSet types, so with the other adapters
    ''' ending in "1" they act on the new database. The adapters without the suffix fill
    ''' EskiVTDataSet from the old copy.
    ''' </summary>
    Friend WithEvents Dagitim_2TableAdapter1 As OrtakSinav.veritabaniDataSetTableAdapters.dagitim_2TableAdapter
    Friend WithEvents Sinav_salonlariTableAdapter1 As OrtakSinav.veritabaniDataSetTableAdapters.sinav_salonlariTableAdapter
    Friend WithEvents Sinav_salon_kapatmaTableAdapter1 As OrtakSinav.veritabaniDataSetTableAdapters.sinav_salon_kapatmaTableAdapter

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' Only these four grids are checked. Rows in only the three exam-hall grids do not let the
        ' transfer start. And evaluates all four counts, and the method stops only when every one
        ' is zero.
        If Kullanici_bilgileriDataGridView.Rows.Count = 0 And OgrencilerDataGridView.Rows.Count = 0 And OgretmenlerDataGridView.Rows.Count = 0 And SiniflarDataGridView.Rows.Count = 0 Then

            MsgBox("          Eski Veritabaninizdan Alinmis Hicbir Bilgi Yok. Lutfen Yandaki Aciklamada Anlatilan Adimlari Izleyiniz.", MsgBoxStyle.OkOnly, "Veri Yok")
            Exit Sub

        End If


        ' Only a No answer stops the transfer, so closing the box any other way continues.
        If MsgBox("          Listede Gorulen ve Eski Veritabaninizdan Alinan Ogrenciler Ile Ogretmenler, Yeni Versiyonunuza Kaydedilecektir." & vbCr & vbCr & "DIKKAT : Eski Versiyonunuzdaki Bilgiler Alinmadan Once (Varsa) Yeni Versiyonunuza Kayitli Tum Bilgiler Silinecektir.!" & vbCr & vbCr & "          Devam Edip Aktarma Islemini Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then Exit Sub


        ' Button1 does all of its work on the UI thread. Refresh paints the waiting label now,
        ' because no repaint happens until the method returns.
        ExcelBekle.Visible = True

        ExcelBekle.Refresh()

        ' The database is copied to Tampon before the clearing. Any error from here until the
        ' database is closed goes to Geri_Yukle, which puts the copy back, so the earlier contents
        ' are not lost.
        My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory + "\veritabani.MDB", My.Computer.FileSystem.CurrentDirectory + "\Tampon\veritabani.MDB", True)
        ' The backup copy above runs before this handler is set, so if the copy fails the error is
        ' raised to the caller while veritabani.MDB is still untouched.
        On Error GoTo Geri_Yukle
        ' Each of the seven tables in the new database is emptied with its adapter's Tumunu_Sil
        ' before DAO opens the same file. If the fill below fails partway, these deletions are
        ' undone only by the restore in Geri_Yukle.
        OgrencilerTableAdapter1.Tumunu_Sil()
        OgretmenlerTableAdapter1.Tumunu_Sil()
        SiniflarTableAdapter1.Tumunu_Sil()
        Kullanici_bilgileriTableAdapter1.Tumunu_Sil()
        Dagitim_2TableAdapter1.Tumunu_Sil()
        Sinav_salonlariTableAdapter1.Tumunu_Sil()
        Sinav_salon_kapatmaTableAdapter1.Tumunu_Sil()


        Dim veritabani_yolu As String
        ' One array of 41 field references (0 to 40) is reused for every table. The widest table,
        ' sinav_salonlari, uses indexes 0 to 38.
        Dim dao_alanlari(0 To 40) As DAO.Field
        Dim veritabani As DAO.Database
        Dim veritabanini_ac As DAO.DBEngine
        Dim i As Integer
        Dim kayit_takip As DAO.Recordset

        veritabani_yolu = My.Computer.FileSystem.CurrentDirectory + "\veritabani.MDB"
        veritabanini_ac = New DAO.DBEngine
        ' DAO opens the file the TableAdapters just cleared. The rows are written through the
        ' recordsets below, not through the typed datasets.
        veritabani = veritabanini_ac.OpenDatabase(veritabani_yolu)


        ' This recordset is opened even when the user-info grid is empty, so the table must exist
        ' in the new database.
        kayit_takip = veritabani.OpenRecordset("kullanici_bilgileri")

        ' Each Field reference belongs to the recordset it came from. Setting its Value after
        ' AddNew fills the pending new record.
        dao_alanlari(0) = kayit_takip.Fields("okul_adi")
        dao_alanlari(1) = kayit_takip.Fields("mudur")
        dao_alanlari(2) = kayit_takip.Fields("e_okul_kullanici")
        dao_alanlari(3) = kayit_takip.Fields("e_okul_sifre")

        ' Only row 0 of the user-info grid is copied. Any further rows are ignored, so the table
        ' ends up with at most one record.
        If Kullanici_bilgileriDataGridView.Rows.Count > 0 Then

            kayit_takip.AddNew()

            ' Trim converts the cell to a String. Nothing becomes an empty string; Button9 has
            ' already turned the old database's empty (NULL) text into empty strings.
            dao_alanlari(0).Value = Trim(Kullanici_bilgileriDataGridView.Rows(0).Cells(0).Value)
            dao_alanlari(1).Value = Trim(Kullanici_bilgileriDataGridView.Rows(0).Cells(1).Value)
            dao_alanlari(2).Value = Trim(Kullanici_bilgileriDataGridView.Rows(0).Cells(2).Value)
            dao_alanlari(3).Value = Trim(Kullanici_bilgileriDataGridView.Rows(0).Cells(3).Value)


            ' Passing 1 (DAO's regular update type) saves the pending record at once. Each row is
            ' committed on its own, so a later failure leaves earlier rows written until
            ' Geri_Yukle restores the backup.
            kayit_takip.Update(1)

        End If

        If OgrencilerDataGridView.Rows.Count > 0 Then

            ' The recordset variable is pointed at a new table, so every field reference used in
            ' the loop is rebound from it first. Otherwise the values would go to fields of the
            ' previous recordset.
            kayit_takip = veritabani.OpenRecordset("ogrenciler")

            dao_alanlari(0) = kayit_takip.Fields("ogrenci_no")
            dao_alanlari(1) = kayit_takip.Fields("adi_soyadi")
            dao_alanlari(2) = kayit_takip.Fields("sinif_kodu")
            dao_alanlari(3) = kayit_takip.Fields("sinif_adi")
            dao_alanlari(4) = kayit_takip.Fields("sube_adi")
            dao_alanlari(5) = kayit_takip.Fields("tum_adi")
            dao_alanlari(6) = kayit_takip.Fields("cinsiyeti")

            For i = 0 To OgrencilerDataGridView.Rows.Count - 1
                kayit_takip.AddNew()

                ' Cells are matched by position: cell 0 goes to ogrenci_no, cell 5 to tum_adi,
                ' cell 6 to cinsiyeti. Button9 relies on the same positions when it builds
                ' DataGridView1.
                dao_alanlari(0).Value = Trim(OgrencilerDataGridView.Rows(i).Cells(0).Value)
                dao_alanlari(1).Value = Trim(OgrencilerDataGridView.Rows(i).Cells(1).Value)
                dao_alanlari(2).Value = Trim(OgrencilerDataGridView.Rows(i).Cells(2).Value)
                dao_alanlari(3).Value = Trim(OgrencilerDataGridView.Rows(i).Cells(3).Value)
                dao_alanlari(4).Value = Trim(OgrencilerDataGridView.Rows(i).Cells(4).Value)
                dao_alanlari(5).Value = Trim(OgrencilerDataGridView.Rows(i).Cells(5).Value)
                dao_alanlari(6).Value = Trim(OgrencilerDataGridView.Rows(i).Cells(6).Value)


                kayit_takip.Update(1)

            Next i
        End If

        If OgretmenlerDataGridView.Rows.Count > 0 Then

            ' Teachers have three fields. Cells 0 to 2 map to ogretmen_kodu, adi_soyadi and bransi
            ' in that order.
            kayit_takip = veritabani.OpenRecordset("ogretmenler")

            dao_alanlari(0) = kayit_takip.Fields("ogretmen_kodu")
            dao_alanlari(1) = kayit_takip.Fields("adi_soyadi")
            dao_alanlari(2) = kayit_takip.Fields("bransi")

            For i = 0 To OgretmenlerDataGridView.Rows.Count - 1
                kayit_takip.AddNew()

                dao_alanlari(0).Value = Trim(OgretmenlerDataGridView.Rows(i).Cells(0).Value)
                dao_alanlari(1).Value = Trim(OgretmenlerDataGridView.Rows(i).Cells(1).Value)


                dao_alanlari(2).Value = Trim(OgretmenlerDataGridView.Rows(i).Cells(2).Value)

                kayit_takip.Update(1)

            Next i
        End If

        If SiniflarDataGridView.Rows.Count > 0 Then

            ' Class rows carry four text fields, all trimmed, with the same column order as the
            ' student grid's cells 2 to 5.
            kayit_takip = veritabani.OpenRecordset("siniflar")

            dao_alanlari(0) = kayit_takip.Fields("sinif_kodu")
            dao_alanlari(1) = kayit_takip.Fields("sinif_adi")
            dao_alanlari(2) = kayit_takip.Fields("sube_adi")
            dao_alanlari(3) = kayit_takip.Fields("tum_adi")

            For i = 0 To SiniflarDataGridView.Rows.Count - 1
                kayit_takip.AddNew()

                dao_alanlari(0).Value = Trim(SiniflarDataGridView.Rows(i).Cells(0).Value)
                dao_alanlari(1).Value = Trim(SiniflarDataGridView.Rows(i).Cells(1).Value)
                dao_alanlari(2).Value = Trim(SiniflarDataGridView.Rows(i).Cells(2).Value)
                dao_alanlari(3).Value = Trim(SiniflarDataGridView.Rows(i).Cells(3).Value)

                kayit_takip.Update(1)

            Next i
        End If


        If Dagitim_2DataGridView.Rows.Count > 0 Then

            kayit_takip = veritabani.OpenRecordset("dagitim_2")

            ' dagitim_2 binds 35 fields (indexes 0 to 34). sira_no sits at index 14 between
            ' blok_10 and bb_1, so cell 14 goes to sira_no and cell 15 to bb_1.
            dao_alanlari(0) = kayit_takip.Fields("salon_id")
            dao_alanlari(1) = kayit_takip.Fields("salon_adi")
            dao_alanlari(2) = kayit_takip.Fields("blok_adeti")
            dao_alanlari(3) = kayit_takip.Fields("oturma")
            dao_alanlari(4) = kayit_takip.Fields("blok_1")
            dao_alanlari(5) = kayit_takip.Fields("blok_2")
            dao_alanlari(6) = kayit_takip.Fields("blok_3")

            dao_alanlari(7) = kayit_takip.Fields("blok_4")
            dao_alanlari(8) = kayit_takip.Fields("blok_5")
            dao_alanlari(9) = kayit_takip.Fields("blok_6")
            dao_alanlari(10) = kayit_takip.Fields("blok_7")
            dao_alanlari(11) = kayit_takip.Fields("blok_8")
            dao_alanlari(12) = kayit_takip.Fields("blok_9")
            dao_alanlari(13) = kayit_takip.Fields("blok_10")
            dao_alanlari(14) = kayit_takip.Fields("sira_no")

            dao_alanlari(15) = kayit_takip.Fields("bb_1")
            dao_alanlari(16) = kayit_takip.Fields("bb_2")
            dao_alanlari(17) = kayit_takip.Fields("bb_3")
            dao_alanlari(18) = kayit_takip.Fields("bb_4")
            dao_alanlari(19) = kayit_takip.Fields("bb_5")
            dao_alanlari(20) = kayit_takip.Fields("bb_6")
            dao_alanlari(21) = kayit_takip.Fields("bb_7")
            dao_alanlari(22) = kayit_takip.Fields("bb_8")
            dao_alanlari(23) = kayit_takip.Fields("bb_9")
            dao_alanlari(24) = kayit_takip.Fields("bb_10")

            dao_alanlari(25) = kayit_takip.Fields("bs_1")
            dao_alanlari(26) = kayit_takip.Fields("bs_2")
            dao_alanlari(27) = kayit_takip.Fields("bs_3")
            dao_alanlari(28) = kayit_takip.Fields("bs_4")
            dao_alanlari(29) = kayit_takip.Fields("bs_5")
            dao_alanlari(30) = kayit_takip.Fields("bs_6")
            dao_alanlari(31) = kayit_takip.Fields("bs_7")
            dao_alanlari(32) = kayit_takip.Fields("bs_8")
            dao_alanlari(33) = kayit_takip.Fields("bs_9")
            dao_alanlari(34) = kayit_takip.Fields("bs_10")

            For i = 0 To Dagitim_2DataGridView.Rows.Count - 1

                kayit_takip.AddNew()

                dao_alanlari(0).Value = Trim(Dagitim_2DataGridView.Rows(i).Cells(0).Value)
                dao_alanlari(1).Value = Trim(Dagitim_2DataGridView.Rows(i).Cells(1).Value)
                ' From here on the cells are assigned without Trim, so their values keep their own
                ' type. Trim would turn every value into a String, as it does for the salon_id and
                ' salon_adi text.
                dao_alanlari(2).Value = (Dagitim_2DataGridView.Rows(i).Cells(2).Value)
                dao_alanlari(3).Value = (Dagitim_2DataGridView.Rows(i).Cells(3).Value)
                dao_alanlari(4).Value = (Dagitim_2DataGridView.Rows(i).Cells(4).Value)
                dao_alanlari(5).Value = (Dagitim_2DataGridView.Rows(i).Cells(5).Value)
                dao_alanlari(6).Value = (Dagitim_2DataGridView.Rows(i).Cells(6).Value)

                dao_alanlari(7).Value = (Dagitim_2DataGridView.Rows(i).Cells(7).Value)
                dao_alanlari(8).Value = (Dagitim_2DataGridView.Rows(i).Cells(8).Value)
                dao_alanlari(9).Value = (Dagitim_2DataGridView.Rows(i).Cells(9).Value)
                dao_alanlari(10).Value = (Dagitim_2DataGridView.Rows(i).Cells(10).Value)
                dao_alanlari(11).Value = (Dagitim_2DataGridView.Rows(i).Cells(11).Value)
                dao_alanlari(12).Value = (Dagitim_2DataGridView.Rows(i).Cells(12).Value)
                dao_alanlari(13).Value = (Dagitim_2DataGridView.Rows(i).Cells(13).Value)
                dao_alanlari(14).Value = (Dagitim_2DataGridView.Rows(i).Cells(14).Value)

                dao_alanlari(15).Value = (Dagitim_2DataGridView.Rows(i).Cells(15).Value)
                dao_alanlari(16).Value = (Dagitim_2DataGridView.Rows(i).Cells(16).Value)
                dao_alanlari(17).Value = (Dagitim_2DataGridView.Rows(i).Cells(17).Value)
                dao_alanlari(18).Value = (Dagitim_2DataGridView.Rows(i).Cells(18).Value)
                dao_alanlari(19).Value = (Dagitim_2DataGridView.Rows(i).Cells(19).Value)
                dao_alanlari(20).Value = (Dagitim_2DataGridView.Rows(i).Cells(20).Value)
                dao_alanlari(21).Value = (Dagitim_2DataGridView.Rows(i).Cells(21).Value)
                dao_alanlari(22).Value = (Dagitim_2DataGridView.Rows(i).Cells(22).Value)
                dao_alanlari(23).Value = (Dagitim_2DataGridView.Rows(i).Cells(23).Value)
                dao_alanlari(24).Value = (Dagitim_2DataGridView.Rows(i).Cells(24).Value)

                dao_alanlari(25).Value = (Dagitim_2DataGridView.Rows(i).Cells(25).Value)
                dao_alanlari(26).Value = (Dagitim_2DataGridView.Rows(i).Cells(26).Value)
                dao_alanlari(27).Value = (Dagitim_2DataGridView.Rows(i).Cells(27).Value)
                dao_alanlari(28).Value = (Dagitim_2DataGridView.Rows(i).Cells(28).Value)
                dao_alanlari(29).Value = (Dagitim_2DataGridView.Rows(i).Cells(29).Value)
                dao_alanlari(30).Value = (Dagitim_2DataGridView.Rows(i).Cells(30).Value)
                dao_alanlari(31).Value = (Dagitim_2DataGridView.Rows(i).Cells(31).Value)
                dao_alanlari(32).Value = (Dagitim_2DataGridView.Rows(i).Cells(32).Value)
                dao_alanlari(33).Value = (Dagitim_2DataGridView.Rows(i).Cells(33).Value)
                dao_alanlari(34).Value = (Dagitim_2DataGridView.Rows(i).Cells(34).Value)


                ' A row that fails here goes to Geri_Yukle. The whole database then returns to the
                ' backup, including the tables already filled.
                kayit_takip.Update(1)

            Next i
        End If

        If Sinav_salonlariDataGridView.Rows.Count > 0 Then

            kayit_takip = veritabani.OpenRecordset("sinav_salonlari")

            ' sinav_salonlari binds 39 fields (indexes 0 to 38). Its eight extra columns
            ' (bina_adi, kat, kapasite, ogretmen_masasi and en_buyuk_blok among them) move the
            ' blok, bb and bs groups: blok_1 is cell 8, bb_1 cell 18, bs_1 cell 28.
            dao_alanlari(0) = kayit_takip.Fields("salon_id")
            dao_alanlari(1) = kayit_takip.Fields("salon_adi")
            dao_alanlari(2) = kayit_takip.Fields("bina_adi")
            dao_alanlari(3) = kayit_takip.Fields("kat")
            dao_alanlari(4) = kayit_takip.Fields("kapasite")
            dao_alanlari(5) = kayit_takip.Fields("blok_adeti")
            dao_alanlari(6) = kayit_takip.Fields("oturma")
            dao_alanlari(7) = kayit_takip.Fields("ogretmen_masasi")
            dao_alanlari(8) = kayit_takip.Fields("blok_1")
            dao_alanlari(9) = kayit_takip.Fields("blok_2")
            dao_alanlari(10) = kayit_takip.Fields("blok_3")
            dao_alanlari(11) = kayit_takip.Fields("blok_4")
            dao_alanlari(12) = kayit_takip.Fields("blok_5")
            dao_alanlari(13) = kayit_takip.Fields("blok_6")
            dao_alanlari(14) = kayit_takip.Fields("blok_7")
            dao_alanlari(15) = kayit_takip.Fields("blok_8")
            dao_alanlari(16) = kayit_takip.Fields("blok_9")
            dao_alanlari(17) = kayit_takip.Fields("blok_10")

            dao_alanlari(18) = kayit_takip.Fields("bb_1")
            dao_alanlari(19) = kayit_takip.Fields("bb_2")
            dao_alanlari(20) = kayit_takip.Fields("bb_3")
            dao_alanlari(21) = kayit_takip.Fields("bb_4")
            dao_alanlari(22) = kayit_takip.Fields("bb_5")
            dao_alanlari(23) = kayit_takip.Fields("bb_6")
            dao_alanlari(24) = kayit_takip.Fields("bb_7")
            dao_alanlari(25) = kayit_takip.Fields("bb_8")
            dao_alanlari(26) = kayit_takip.Fields("bb_9")
            dao_alanlari(27) = kayit_takip.Fields("bb_10")

            dao_alanlari(28) = kayit_takip.Fields("bs_1")
            dao_alanlari(29) = kayit_takip.Fields("bs_2")
            dao_alanlari(30) = kayit_takip.Fields("bs_3")
            dao_alanlari(31) = kayit_takip.Fields("bs_4")
            dao_alanlari(32) = kayit_takip.Fields("bs_5")
            dao_alanlari(33) = kayit_takip.Fields("bs_6")
            dao_alanlari(34) = kayit_takip.Fields("bs_7")
            dao_alanlari(35) = kayit_takip.Fields("bs_8")
            dao_alanlari(36) = kayit_takip.Fields("bs_9")
            dao_alanlari(37) = kayit_takip.Fields("bs_10")
            dao_alanlari(38) = kayit_takip.Fields("en_buyuk_blok")


            For i = 0 To Sinav_salonlariDataGridView.Rows.Count - 1

                kayit_takip.AddNew()
                ' Cells 0 to 3 and cell 7 are trimmed, so they are written as strings. The other
                ' cells, from kapasite on, pass their value unchanged.
                dao_alanlari(0).Value = Trim(Sinav_salonlariDataGridView.Rows(i).Cells(0).Value)
                dao_alanlari(1).Value = Trim(Sinav_salonlariDataGridView.Rows(i).Cells(1).Value)
                dao_alanlari(2).Value = Trim(Sinav_salonlariDataGridView.Rows(i).Cells(2).Value)
                dao_alanlari(3).Value = Trim(Sinav_salonlariDataGridView.Rows(i).Cells(3).Value)
                dao_alanlari(4).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(4).Value)
                dao_alanlari(5).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(5).Value)
                dao_alanlari(6).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(6).Value)
                dao_alanlari(7).Value = Trim(Sinav_salonlariDataGridView.Rows(i).Cells(7).Value)
                dao_alanlari(8).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(8).Value)
                dao_alanlari(9).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(9).Value)
                dao_alanlari(10).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(10).Value)
                dao_alanlari(11).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(11).Value)
                dao_alanlari(12).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(12).Value)
                dao_alanlari(13).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(13).Value)
                dao_alanlari(14).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(14).Value)
                dao_alanlari(15).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(15).Value)
                dao_alanlari(16).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(16).Value)
                dao_alanlari(17).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(17).Value)

                dao_alanlari(18).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(18).Value)
                dao_alanlari(19).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(19).Value)
                dao_alanlari(20).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(20).Value)
                dao_alanlari(21).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(21).Value)
                dao_alanlari(22).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(22).Value)
                dao_alanlari(23).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(23).Value)
                dao_alanlari(24).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(24).Value)
                dao_alanlari(25).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(25).Value)
                dao_alanlari(26).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(26).Value)
                dao_alanlari(27).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(27).Value)

                dao_alanlari(28).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(28).Value)
                dao_alanlari(29).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(29).Value)
                dao_alanlari(30).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(30).Value)
                dao_alanlari(31).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(31).Value)
                dao_alanlari(32).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(32).Value)
                dao_alanlari(33).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(33).Value)
                dao_alanlari(34).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(34).Value)
                dao_alanlari(35).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(35).Value)
                dao_alanlari(36).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(36).Value)
                dao_alanlari(37).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(37).Value)
                dao_alanlari(38).Value = (Sinav_salonlariDataGridView.Rows(i).Cells(38).Value)


                kayit_takip.Update(1)

            Next i
        End If

        If Sinav_salon_kapatmaDataGridView.Rows.Count > 0 Then

            kayit_takip = veritabani.OpenRecordset("sinav_salon_kapatma")

            ' The closing table has four fields. Only salon_id is trimmed; sira_no, pbox_no and
            ' tur are passed through as they are.
            dao_alanlari(0) = kayit_takip.Fields("salon_id")
            dao_alanlari(1) = kayit_takip.Fields("sira_no")
            dao_alanlari(2) = kayit_takip.Fields("pbox_no")
            dao_alanlari(3) = kayit_takip.Fields("tur")

            For i = 0 To Sinav_salon_kapatmaDataGridView.Rows.Count - 1

                kayit_takip.AddNew()

                dao_alanlari(0).Value = Trim(Sinav_salon_kapatmaDataGridView.Rows(i).Cells(0).Value)
                dao_alanlari(1).Value = (Sinav_salon_kapatmaDataGridView.Rows(i).Cells(1).Value)
                dao_alanlari(2).Value = (Sinav_salon_kapatmaDataGridView.Rows(i).Cells(2).Value)
                dao_alanlari(3).Value = (Sinav_salon_kapatmaDataGridView.Rows(i).Cells(3).Value)
                kayit_takip.Update(1)

            Next i
        End If

        ' Closing the database ends the DAO session opened above. An error before this line goes
        ' to Geri_Yukle, which closes it and hides the waiting label.
        veritabani.Close()
        ' After the database is closed, errors are no longer routed to the restore, so a failure
        ' in the lines below leaves the transferred data in place.
        On Error GoTo 0


        ExcelBekle.Visible = False

        MsgBox("          Eski Veritabaninizdaki Veriler, Basariyla Alindi.!", MsgBoxStyle.OkOnly, "Islem Basarili")

        ' Dispose closes the form after a successful transfer. Exit Sub keeps execution from
        ' falling through into the restore block.
        Me.Dispose()
        Exit Sub

Geri_Yukle:
        ' veritabani is Nothing when the error came before OpenDatabase, for example during the
        ' Tumunu_Sil deletions. Closing an open database releases the file so the copy below can
        ' overwrite it.
        If veritabani IsNot Nothing Then veritabani.Close()
        ' This puts back the copy taken before the deletions, so the cleared tables and any rows
        ' already written are all replaced by the earlier contents.
        My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory + "\Tampon\veritabani.MDB", My.Computer.FileSystem.CurrentDirectory + "\veritabani.MDB", True)
        ExcelBekle.Visible = False
        ' The form stays open after a failed transfer, so the user can try Button1 again with the
        ' grids still filled.
        MsgBox("          Eski Veritabaninizdaki Veriler Aktarilirken Bir Hata Olustu. Veritabaniniz Aktarmadan Onceki Haline Geri Getirildi.", MsgBoxStyle.OkOnly, "HATA OLUSTU")

    End Sub

    ''' <summary>
    ''' Chooses the old version's database file and puts its path into the text box.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        ' If the dialog is cancelled, the text box keeps its earlier path.
        If OpenFD2.ShowDialog() = Windows.Forms.DialogResult.OK Then VeriyoluTextBox.Text = OpenFD2.FileName

    End Sub

    ''' <summary>
    ''' Copies the chosen file to Tampon\EskiVT.MDB, which the EskiVT TableAdapters read, fills the
    ''' seven tables from it and lists the fetched students and teachers.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click

        Dim i As Integer

        ' The chosen file is copied over any earlier Tampon\EskiVT.MDB. The old database is never
        ' opened in place, only through this copy. An empty or missing path makes CopyFile throw
        ' before any table is filled.
        My.Computer.FileSystem.CopyFile(VeriyoluTextBox.Text, My.Computer.FileSystem.CurrentDirectory + "\Tampon\EskiVT.MDB", True)

        ' The seven fills read from the copy just made, one table at a time, in the same order
        ' Button1 later clears and writes them.
        Kullanici_bilgileriTableAdapter.Fill(EskiVTDataSet.kullanici_bilgileri)
        OgrencilerTableAdapter.Fill(EskiVTDataSet.ogrenciler)
        OgretmenlerTableAdapter.Fill(EskiVTDataSet.ogretmenler)
        SiniflarTableAdapter.Fill(EskiVTDataSet.siniflar)
        Dagitim_2TableAdapter.Fill(EskiVTDataSet.dagitim_2)
        Sinav_salonlariTableAdapter.Fill(EskiVTDataSet.sinav_salonlari)
        Sinav_salon_kapatmaTableAdapter.Fill(EskiVTDataSet.sinav_salon_kapatma)

        ' Text left empty (NULL) in the old database becomes an empty string, so that Button1's
        ' Trim takes it as it takes any other text.
        For Each tablo As DataTable In EskiVTDataSet.Tables
            ' Only String columns are changed. A NULL in a numeric column stays DBNull, and
            ' Button1 passes it on without Trim.
            For Each satir As DataRow In tablo.Rows
                For Each sutun As DataColumn In tablo.Columns
                    If sutun.DataType Is GetType(String) AndAlso satir.IsNull(sutun) Then satir(sutun) = ""
                Next
            Next
        Next

        ' Clearing first keeps a second load from adding to the rows of the first. DataGridView1
        ' gets its rows through Rows.Add, which a DataGridView allows only when it is not
        ' data-bound.
        DataGridView1.Rows.Clear()
        For i = 0 To OgrencilerDataGridView.Rows.Count - 1
            ' Cells 0, 1, 5 and 6 are the number, name, full class name and gender positions that
            ' Button1 writes to ogrenci_no, adi_soyadi, tum_adi and cinsiyeti. For example, a
            ' student row becomes four cells in DataGridView1: number, name, class, gender.
            DataGridView1.Rows.Add(OgrencilerDataGridView.Rows(i).Cells(0).Value, OgrencilerDataGridView.Rows(i).Cells(1).Value, OgrencilerDataGridView.Rows(i).Cells(5).Value, OgrencilerDataGridView.Rows(i).Cells(6).Value)
        Next i

        DataGridView2.Rows.Clear()
        For i = 0 To OgretmenlerDataGridView.Rows.Count - 1
            ' Only the name and branch cells (1 and 2) are listed. The teacher code in cell 0 is
            ' still transferred by Button1 but not shown here.
            DataGridView2.Rows.Add(OgretmenlerDataGridView.Rows(i).Cells(1).Value, OgretmenlerDataGridView.Rows(i).Cells(2).Value)
        Next i

    End Sub


End Class
