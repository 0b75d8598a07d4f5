''' <summary>
''' Builds per-class exam-seating sheets in Excel for the exam session in oturum_kodu. The user
''' ticks classes in DataGridView8, and Label4 keeps the tick count as text. The click handler and
''' Button4/Button3 update Label4 to match, and Button2 reads it before exporting. For each ticked
''' class, Button2 loads that class's students and writes a titled, bordered table onto one
''' worksheet with a page break after each class. Bina_Kat_Bul looks up each student's room and
''' passes building, floor and room name back through the shared bina, kat and salon fields.
''' </summary>
Public Class Form25
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)
    Public oturum_kodu As String
    Public bina, kat, salon As String
    ''' <summary>
    ''' Linear search of Kayit_salonlarDataGridView by column 0, stopping at the first match. It
    ''' copies columns 1–3 into salon, bina and kat, so callers must read those fields right after a
    ''' True result. On a miss it returns False and leaves the three fields holding whatever the
    ''' previous lookup stored.
    ''' </summary>
    Public Function Bina_Kat_Bul(ByVal salonid As String)
        Dim s As Integer
        Dim Bulundu As Boolean = False
        For s = 0 To Kayit_salonlarDataGridView.Rows.Count - 1
            If Kayit_salonlarDataGridView.Rows(s).Cells(0).Value = salonid Then
                salon = Kayit_salonlarDataGridView.Rows(s).Cells(1).Value
                bina = Kayit_salonlarDataGridView.Rows(s).Cells(2).Value
                kat = Kayit_salonlarDataGridView.Rows(s).Cells(3).Value
                Bulundu = True
                Exit For
            End If
        Next
        Return Bulundu
    End Function
    Private Sub Form25_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Button2 later takes the school and principal names from row 0 of
        ' Kullanici_bilgileriDataGridView, so that data needs at least one row.
        OgrencilerTableAdapter.Fill(VeritabaniDataSet.ogrenciler)
        Kullanici_bilgileriTableAdapter.Fill(VeritabaniDataSet.kullanici_bilgileri)
        Label1.Text = ""
        Label15.Text = ""
        Label16.Text = ""
        Label17.Text = ""
        Label18.Text = ""
        Label19.Text = ""
        Label4.Text = "0"
        ' The class list starts empty, which keeps Label4's "0" consistent with no ticked rows.
        DataGridView8.Rows.Clear()
        ' Fit-to-one-page-wide printing is on by default; Button2 applies it only while this box
        ' stays ticked.
        CheckBox1.Checked = True
        ExcelBekle.Visible = False
    End Sub
    Private Sub DataGridView8_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView8.CellContentClick
        Dim sinifsayisi As Integer
        ' Any clicked cell toggles the tick in column 0 of the current row, recolours both cells,
        ' and moves the Label4 count up or down by one. Val turns non-numeric text into 0.
        If DataGridView8.CurrentRow.Cells(0).Value = True Then
            DataGridView8.CurrentRow.Cells(0).Value = False
            DataGridView8.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView8.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            sinifsayisi = Val(Label4.Text)
            sinifsayisi = sinifsayisi - 1
            Label4.Text = sinifsayisi
        Else
            DataGridView8.CurrentRow.Cells(0).Value = True
            DataGridView8.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView8.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            sinifsayisi = Val(Label4.Text)
            sinifsayisi = sinifsayisi + 1
            Label4.Text = sinifsayisi
        End If
        ' Deselecting keeps the selection highlight from hiding the tick colours.
        DataGridView8.CurrentCell.Selected = False
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If DataGridView8.Rows.Count > 0 Then
            For s = 0 To DataGridView8.Rows.Count - 1
                DataGridView8.Rows(s).Cells(0).Value = True
                DataGridView8.Rows(s).Cells(0).Style.BackColor = SecAnaRenk
                DataGridView8.Rows(s).Cells(1).Style.BackColor = SecAltRenk
            Next
        End If
        ' After ticking every row, the count is simply the row count, so an empty grid gives "0".
        Label4.Text = DataGridView8.Rows.Count
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If DataGridView8.Rows.Count > 0 Then
            For s = 0 To DataGridView8.Rows.Count - 1
                DataGridView8.Rows(s).Cells(0).Value = False
                DataGridView8.Rows(s).Cells(0).Style.BackColor = Color.Empty
                DataGridView8.Rows(s).Cells(1).Style.BackColor = Color.Empty
            Next
        End If
        Label4.Text = "0"
    End Sub
    Private Sub DataGridView8_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView8.SelectionChanged
        ' Clearing on every selection change means the only visible marking is the custom tick
        ' colour.
        DataGridView8.ClearSelection()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Form21 is opened modally with Nereden set, and this form waits until it closes.
        Form21.Nereden = "ogrenci_sinav_yeri"
        Form21.ShowDialog()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim s, h, i As Integer
        Dim CalismaKitabi As Object
        Dim ExcelUygulamasi As Object
        Dim sinifsayisi As Integer = Val(Label4.Text)
        Dim okul, mudur As String
        Dim k2, k As Integer
        ' Label4 is the only check that something is ticked; Val("") and Val("0") both give 0 and
        ' stop the export here.
        If sinifsayisi = 0 Then
            MsgBox("          Hicbir Oturum veya Salon Secmemissiniz. Lutfen Once Listelerini Alacaginiz Oturumu ve Bu Oturuma Ait Salonlari Seciniz.", MsgBoxStyle.OkOnly, "Secim Yapilmamis")
            Exit Sub
        End If
        i = 1
        okul = Kullanici_bilgileriDataGridView.Rows(0).Cells(0).Value
        mudur = Kullanici_bilgileriDataGridView.Rows(0).Cells(1).Value
        ' Refresh forces the waiting indicator to paint before the long, blocking Excel automation
        ' runs on this thread.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' Excel is driven through late-bound Object calls, so it must be installed. Member names
        ' are only resolved at run time.
        ExcelUygulamasi = CreateObject("Excel.Application")
        CalismaKitabi = ExcelUygulamasi.Workbooks.Add
        Dim sheets As Object = CalismaKitabi.Worksheets(1)
        sheets.PageSetup.TopMargin = 5
        sheets.PageSetup.BottomMargin = 5
        ExcelUygulamasi.Columns("A").columnwidth = 4
        ExcelUygulamasi.Columns("B").columnwidth = 7
        ExcelUygulamasi.Columns("C").columnwidth = 24
        ExcelUygulamasi.Columns("D").columnwidth = 14
        ExcelUygulamasi.Columns("E").columnwidth = 10
        ExcelUygulamasi.Columns("F").columnwidth = 5
        ExcelUygulamasi.Columns("G").columnwidth = 10
        ExcelUygulamasi.Columns("H").columnwidth = 7
        ' The room list for this session is loaded once, before the loop, so every Bina_Kat_Bul
        ' call searches only this session's rooms.
        Me.Kayit_salonlarTableAdapter.Bul(VeritabaniDataSet.kayit_salonlar, oturum_kodu)
        For s = 0 To DataGridView8.Rows.Count - 1
            If DataGridView8.Rows(s).Cells(0).Value = True Then
                Dim sinif As String = Trim(DataGridView8.Rows(s).Cells(1).Value)
                ' The student rows read below come from Kayit_ogrencilerDataGridView. Its row
                ' count after this fill decides whether the class gets a block at all.
                Me.Kayit_ogrencilerTableAdapter.Sinifa_Gore(VeritabaniDataSet.kayit_ogrenciler, oturum_kodu, sinif)
                If Kayit_ogrencilerDataGridView.Rows.Count > 0 Then
                    ' Each block starts with three title rows merged across columns A–H: school
                    ' name, term and exam line, then the class title.
                    ExcelUygulamasi.Range(ExcelUygulamasi.Cells(i, 1), ExcelUygulamasi.Cells(i, 8)).Select()
                    ExcelUygulamasi.Selection.Merge()
                    With ExcelUygulamasi.Selection
                        .horizontalAlignment = 3
                    End With
                    ExcelUygulamasi.Cells(i, 1).Value = UCase(okul)
                    i += 1
                    ExcelUygulamasi.Range(ExcelUygulamasi.Cells(i, 1), ExcelUygulamasi.Cells(i, 8)).Select()
                    ExcelUygulamasi.Selection.Merge()
                    With ExcelUygulamasi.Selection
                        .horizontalAlignment = 3
                    End With
                    ' The term and exam line is built from Label15–Label19. Load sets these to
                    ' empty, so the line is blank around its fixed words until they are filled.
                    ExcelUygulamasi.Cells(i, 1).Value = Label19.Text & " EGITIM OGRETIM YILI " & Label18.Text & ". DONEM " & Label17.Text & ". YAZILI (" & Label15.Text & " Saat: " & Label16.Text & ")"
                    i += 1
                    ExcelUygulamasi.Range(ExcelUygulamasi.Cells(i, 1), ExcelUygulamasi.Cells(i, 8)).Select()
                    ExcelUygulamasi.Selection.Merge()
                    With ExcelUygulamasi.Selection
                        .horizontalAlignment = 3
                    End With
                    ExcelUygulamasi.Cells(i, 1).Value = sinif & " SINIFININ SINAV YERİ ÇİZELGESİ"
                    i += 1
                    ExcelUygulamasi.Cells(i, 1).Value = "SN"
                    ExcelUygulamasi.Cells(i, 2).Value = "NO"
                    ExcelUygulamasi.Cells(i, 3).Value = "ADI SOYADI"
                    ExcelUygulamasi.Cells(i, 4).Value = "SINAV"
                    ExcelUygulamasi.Cells(i, 5).Value = "BİNA"
                    ExcelUygulamasi.Cells(i, 6).Value = "KAT"
                    ExcelUygulamasi.Cells(i, 7).Value = "SALON"
                    ExcelUygulamasi.Cells(i, 8).Value = "SIRA"
                    ExcelUygulamasi.Range(ExcelUygulamasi.Cells(i, 1), ExcelUygulamasi.Cells(i, 8)).Font.Bold = True
                    ' k marks the header row, so the borders below cover the header plus all
                    ' student rows.
                    k = i
                    i = i + 1
                    For h = 0 To Kayit_ogrencilerDataGridView.Rows.Count - 1
                        ' Column 6 holds the student's room id. When no room matches, building,
                        ' floor and room print as "---", but the student is still listed.
                        If Bina_Kat_Bul(Trim(Kayit_ogrencilerDataGridView.Rows(h).Cells(6).Value)) = True Then
                            ' The SN column is h+1, so numbering counts every student in the
                            ' class, including those without a room.
                            ExcelUygulamasi.Cells(i, 1).Value = h + 1
                            ExcelUygulamasi.Cells(i, 2).Value = Kayit_ogrencilerDataGridView.Rows(h).Cells(2).Value
                            ExcelUygulamasi.Cells(i, 3).Value = Kayit_ogrencilerDataGridView.Rows(h).Cells(3).Value
                            ExcelUygulamasi.Cells(i, 4).Value = Kayit_ogrencilerDataGridView.Rows(h).Cells(1).Value
                            ExcelUygulamasi.Cells(i, 5).Value = bina
                            ExcelUygulamasi.Cells(i, 6).Value = kat
                            ExcelUygulamasi.Cells(i, 7).Value = salon
                            k2 = Kayit_ogrencilerDataGridView.Rows(h).Cells(7).Value
                            ' A seat value of -10 prints as "Ö.M"; any other value prints as the
                            ' number.
                            If k2 = -10 Then
                                ExcelUygulamasi.Cells(i, 8).Value = "Ö.M"
                            Else
                                ExcelUygulamasi.Cells(i, 8).Value = k2
                            End If
                        Else
                            ExcelUygulamasi.Cells(i, 1).Value = h + 1
                            ExcelUygulamasi.Cells(i, 2).Value = Kayit_ogrencilerDataGridView.Rows(h).Cells(2).Value
                            ExcelUygulamasi.Cells(i, 3).Value = Kayit_ogrencilerDataGridView.Rows(h).Cells(3).Value
                            ExcelUygulamasi.Cells(i, 4).Value = Kayit_ogrencilerDataGridView.Rows(h).Cells(1).Value
                            ExcelUygulamasi.Cells(i, 5).Value = "---"
                            ExcelUygulamasi.Cells(i, 6).Value = "---"
                            ExcelUygulamasi.Cells(i, 7).Value = "---"
                            k2 = Kayit_ogrencilerDataGridView.Rows(h).Cells(7).Value
                            If k2 = -10 Then
                                ExcelUygulamasi.Cells(i, 8).Value = "Ö.M"
                            Else
                                ExcelUygulamasi.Cells(i, 8).Value = k2
                            End If
                        End If
                        i = i + 1
                    Next
                    ' Worked trace starting at i=1 with 3 students: titles fill rows 1–3 and the
                    ' header is row 4 (k=4). Students fill rows 5–7, leaving i=8, so borders cover
                    ' rows 4–7 and this alignment covers rows 5–7.
                    ExcelUygulamasi.Range(ExcelUygulamasi.Cells(k, 1), ExcelUygulamasi.Cells(i - 1, 8)).Borders.Color = 0L
                    ExcelUygulamasi.Range(ExcelUygulamasi.Cells(k + 1, 1), ExcelUygulamasi.Cells(i - 1, 8)).horizontalAlignment = 1
                    ' Continuing the trace, the label goes in G10, the principal's name in G11,
                    ' and the page break is set on row 12, where the next class block begins.
                    i += 2
                    ExcelUygulamasi.Cells(i, 7).Value = "Okul Müdürü"
                    i += 1
                    ExcelUygulamasi.Cells(i, 7).Value = mudur
                    i += 1
                    sheets.Rows(i).PageBreak = -4135
                End If
            End If
        Next
        ' FitToPagesTall = False leaves the page count in height unrestricted while fitting the
        ' width to one page.
        If CheckBox1.Checked = True Then
            sheets.PageSetup.Zoom = False
            sheets.PageSetup.FitToPagesWide = 1
            sheets.PageSetup.FitToPagesTall = False
        End If
        ExcelUygulamasi.Range(ExcelUygulamasi.Cells(1, 1), ExcelUygulamasi.Cells(1, 1)).Select()
        ExcelBekle.Visible = False
        ExcelUygulamasi.Range("A1:A1").Select()
        ' The workbook is never saved here. Excel is simply shown with the new, unsaved sheet for
        ' the user to save or print.
        ExcelUygulamasi.Visible = True
        GC.Collect()

    End Sub
End Class
