''' <summary>
''' Lists registered sessions and, for the selected one, either loads its data into another form or
''' deletes it. Load fills the teacher and session tables and a palette of twenty colours. Before
''' Button2 is clicked, a caller sets Nereden. Button2 then reads the current session row, queries
''' the related tables by the row's trimmed code, and copies rows and header labels into Form20,
''' Form23, Form24, Form25 or Form26, depending on Nereden, after which the form closes. Button11
''' removes the session's rows from five tables and refreshes the list. Both handlers stop with a
''' message when the session grid is empty.
''' </summary>
Public Class Form21
    ''' <summary>
    ''' Holds the palette used for exam rows in Button2, indexed by the number in the exam's fourth
    ''' cell. Load fills slots 0 to 19, while slots 20 and 21 keep the default Color value.
    ''' </summary>
    Dim renkler(21) As Color
    Dim renk_bos As Color = Color.FromArgb(160, 160, 160)
    Dim beyaz As Color = Color.FromArgb(255, 255, 255)
    ''' <summary>
    ''' Compared with five exact strings in Button2. Any other value runs no branch but still hides
    ''' the wait label and closes the form.
    ''' </summary>
    Public Nereden As String
  

    Private Sub Form21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables must be filled here, because Button2 reads the teacher grid and Button11
        ' checks the session grid without reloading them first.
        Me.OgretmenlerTableAdapter.Fill(Me.VeritabaniDataSet.ogretmenler)
        Me.Kayit_oturumlarTableAdapter.Fill(Me.VeritabaniDataSet.kayit_oturumlar)
        ' Hidden columns keep their values, so Button2 can still read cells 0, 6, 7 and 8 of the
        ' current row for the session code and labels.
        Kayit_oturumlarDataGridView.Columns(0).Visible = False
        Kayit_oturumlarDataGridView.Columns(6).Visible = False
        Kayit_oturumlarDataGridView.Columns(7).Visible = False
        Kayit_oturumlarDataGridView.Columns(8).Visible = False
        ' These entries must be set before Button2 runs, since that handler colours exam rows
        ' straight from this array without checking it.
        renkler(0) = Color.FromArgb(237, 28, 36)
        renkler(1) = Color.FromArgb(255, 242, 0)
        renkler(2) = Color.FromArgb(34, 177, 76)
        renkler(3) = Color.FromArgb(63, 72, 204)
        renkler(4) = Color.FromArgb(255, 174, 201)

        renkler(5) = Color.FromArgb(185, 122, 87)
        renkler(6) = Color.FromArgb(200, 191, 231)
        renkler(7) = Color.FromArgb(255, 127, 39)
        renkler(8) = Color.FromArgb(64, 0, 128)
        renkler(9) = Color.FromArgb(128, 128, 0)

        renkler(10) = Color.FromArgb(47, 79, 79)
        renkler(11) = Color.FromArgb(220, 20, 60)
        renkler(12) = Color.FromArgb(0, 100, 0)
        renkler(13) = Color.FromArgb(0, 157, 238)
        renkler(14) = Color.FromArgb(128, 0, 0)

        renkler(15) = Color.FromArgb(236, 55, 186)
        renkler(16) = Color.FromArgb(183, 189, 102)
        renkler(17) = Color.FromArgb(118, 153, 173)
        renkler(18) = Color.FromArgb(234, 0, 234)
        renkler(19) = Color.FromArgb(145, 208, 26)

        ' Stays hidden until a handler starts a long series of queries.
        ExcelBekle.Visible = False
    End Sub
   
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i, j As Integer
        Dim deger, deger2 As String
        Dim renk As Color
        Dim sayi, sayi2 As Integer
        Dim gozetmen_mi As Boolean = False
        If Kayit_oturumlarDataGridView.Rows.Count = 0 Then
            MsgBox("          Sisteme Kayitli Hicbir Oturum Yok.", MsgBoxStyle.OkOnly, "Kayitli Oturum Yok")
            Exit Sub
        End If
        ' Refresh paints the label at once, because the handler keeps the UI thread busy until it
        ' finishes.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' The trimmed first cell of the current session row is the code passed to every query
        ' below. Inside the ogrenci_sinav_yeri branch, the loop reuses this variable, so it must
        ' be read before that loop.
        deger2 = Trim(Kayit_oturumlarDataGridView.CurrentRow.Cells(0).Value)
        If Nereden = "oturum" Then
            ' Loads only this session's supervisors, which are then read back through
            ' GozetmenlerDataGridView.
            Me.GozetmenlerTableAdapter.Oturum_Gozetmenleri(Me.VeritabaniDataSet.gozetmenler, deger2)
            Form20.DataGridView2.Rows.Clear()

            ' Builds the list of teachers who are not yet supervisors in this session by matching
            ' the teacher's first cell against the supervisor's third cell. For example, with
            ' teachers A, B and C and supervisor B, DataGridView2 receives A and C. With no
            ' supervisors at all, every teacher is added.
            If OgretmenlerDataGridView.Rows.Count > 0 Then
                For i = 0 To OgretmenlerDataGridView.Rows.Count - 1
                    deger = Trim(OgretmenlerDataGridView.Rows(i).Cells(0).Value)
                    If GozetmenlerDataGridView.Rows.Count > 0 Then
                        gozetmen_mi = False
                        For j = 0 To GozetmenlerDataGridView.Rows.Count - 1
                            If Trim(GozetmenlerDataGridView.Rows(j).Cells(2).Value) = deger Then
                                gozetmen_mi = True
                                Exit For
                            End If
                        Next
                        If gozetmen_mi = False Then Form20.DataGridView2.Rows.Add(deger)
                    Else
                        Form20.DataGridView2.Rows.Add(deger)
                    End If
                Next
            End If

            Form20.oturum_kodu = deger2
            Form20.Label1.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(1).Value
            Form20.Label15.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(4).Value
            Form20.Label16.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(5).Value
            Form20.Label17.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(6).Value
            Form20.Label18.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(7).Value
            Form20.Label19.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(8).Value

            ' The cells are converted to Integer, so a non-numeric value throws here. For example,
            ' 30 and 12 give Label28 the text "42" and Label29 the text "30".
            sayi = Kayit_oturumlarDataGridView.CurrentRow.Cells(2).Value
            sayi2 = Kayit_oturumlarDataGridView.CurrentRow.Cells(3).Value
            Form20.Label28.Text = sayi + sayi2
            Form20.Label29.Text = sayi

            ' Column 3 receives the colour number but stays hidden. Only the colour it selects is
            ' shown, as the back colour of cell 0.
            Form20.DataGridView9.Rows.Clear()
            Form20.DataGridView9.Columns(3).Visible = False
            ' Because DataGridView9 was just cleared, j counts the same rows as i and points at
            ' the row that was just added.
            j = 0
            Me.Kayit_sinavlarTableAdapter.Bul(Me.VeritabaniDataSet.kayit_sinavlar, deger2)
            If Kayit_sinavlarDataGridView.Rows.Count > 0 Then
                For i = 0 To Kayit_sinavlarDataGridView.Rows.Count - 1
                    sayi = Kayit_sinavlarDataGridView.Rows(i).Cells(3).Value
                    ' For example, a colour number of 2 adds a row whose first cell is painted
                    ' (34, 177, 76). A number above 21 lies outside renkler and throws.
                    Form20.DataGridView9.Rows.Add("", Kayit_sinavlarDataGridView.Rows(i).Cells(1).Value, "0", sayi)
                    Form20.DataGridView9.Rows(j).Cells(0).Style.BackColor = renkler(sayi)
                    j = j + 1
                Next
            End If

            ' Form20.kilit is True only while DataGridView8 is refilled, and it is set back before
            ' the students are loaded.
            Form20.kilit = True
            Form20.DataGridView8.Rows.Clear()
            Me.Kayit_salonlarTableAdapter.Bul(Me.VeritabaniDataSet.kayit_salonlar, deger2)
            If Kayit_salonlarDataGridView.Rows.Count > 0 Then
                For i = 0 To Kayit_salonlarDataGridView.Rows.Count - 1
                    Form20.DataGridView8.Rows.Add(Kayit_salonlarDataGridView.Rows(i).Cells(1).Value, Kayit_salonlarDataGridView.Rows(i).Cells(2).Value, Kayit_salonlarDataGridView.Rows(i).Cells(3).Value, Kayit_salonlarDataGridView.Rows(i).Cells(4).Value, Kayit_salonlarDataGridView.Rows(i).Cells(5).Value, Kayit_salonlarDataGridView.Rows(i).Cells(6).Value, Kayit_salonlarDataGridView.Rows(i).Cells(7).Value, Kayit_salonlarDataGridView.Rows(i).Cells(8).Value, Kayit_salonlarDataGridView.Rows(i).Cells(9).Value, Kayit_salonlarDataGridView.Rows(i).Cells(10).Value, Kayit_salonlarDataGridView.Rows(i).Cells(11).Value, Kayit_salonlarDataGridView.Rows(i).Cells(12).Value, Kayit_salonlarDataGridView.Rows(i).Cells(13).Value, Kayit_salonlarDataGridView.Rows(i).Cells(14).Value, Kayit_salonlarDataGridView.Rows(i).Cells(15).Value, Kayit_salonlarDataGridView.Rows(i).Cells(16).Value, Kayit_salonlarDataGridView.Rows(i).Cells(17).Value, Kayit_salonlarDataGridView.Rows(i).Cells(18).Value, Kayit_salonlarDataGridView.Rows(i).Cells(19).Value)
                Next
            End If
            Form20.kilit = False

            Form20.DataGridView1.Rows.Clear()
            ' Passes the literal "---" together with the session code as the two query arguments.
            Me.Kayit_ogrencilerTableAdapter.Salon_Koduna_Gore_Bul(Me.VeritabaniDataSet.kayit_ogrenciler, "---", deger2)
            j = 0
            If Kayit_ogrencilerDataGridView.Rows.Count > 0 Then
                For i = 0 To Kayit_ogrencilerDataGridView.Rows.Count - 1
                    ' Each student's colour comes from Form20.Renk_Bul, called with the student's
                    ' second cell and False. That colour is applied to the blank second column of
                    ' the new row.
                    renk = Form20.Renk_Bul(Kayit_ogrencilerDataGridView.Rows(i).Cells(1).Value, False)
                    Form20.DataGridView1.Rows.Add(Kayit_ogrencilerDataGridView.Rows(i).Cells(3).Value, "", Kayit_ogrencilerDataGridView.Rows(i).Cells(1).Value, Kayit_ogrencilerDataGridView.Rows(i).Cells(2).Value, Kayit_ogrencilerDataGridView.Rows(i).Cells(3).Value, Kayit_ogrencilerDataGridView.Rows(i).Cells(4).Value, Kayit_ogrencilerDataGridView.Rows(i).Cells(5).Value)
                    Form20.DataGridView1.Rows(j).Cells(1).Style.BackColor = renk
                    j = j + 1
                Next
            End If

            ' Clearing and then setting the selection of row 0 makes it a fresh selection even if
            ' it was already selected. This step needs DataGridView8 to hold at least one hall
            ' row.
            Form20.DataGridView8.Rows(0).Selected = False
            Form20.DataGridView8.Rows(0).Selected = True

        End If

        ' Fills the hall grid with an unchecked first column. It then copies the same header cells
        ' as the Form20 branch and resets Form23.Label4 to "0".
        If Nereden = "salon_gorunum" Then
            Form23.DataGridView8.Rows.Clear()
            Me.Kayit_salonlarTableAdapter.Bul(Me.VeritabaniDataSet.kayit_salonlar, deger2)
            If Kayit_salonlarDataGridView.Rows.Count > 0 Then
                For i = 0 To Kayit_salonlarDataGridView.Rows.Count - 1
                    Form23.DataGridView8.Rows.Add(False, Kayit_salonlarDataGridView.Rows(i).Cells(1).Value, Kayit_salonlarDataGridView.Rows(i).Cells(2).Value, Kayit_salonlarDataGridView.Rows(i).Cells(3).Value, Kayit_salonlarDataGridView.Rows(i).Cells(4).Value, Kayit_salonlarDataGridView.Rows(i).Cells(5).Value, Kayit_salonlarDataGridView.Rows(i).Cells(6).Value, Kayit_salonlarDataGridView.Rows(i).Cells(7).Value, Kayit_salonlarDataGridView.Rows(i).Cells(8).Value, Kayit_salonlarDataGridView.Rows(i).Cells(9).Value, Kayit_salonlarDataGridView.Rows(i).Cells(10).Value, Kayit_salonlarDataGridView.Rows(i).Cells(11).Value, Kayit_salonlarDataGridView.Rows(i).Cells(12).Value, Kayit_salonlarDataGridView.Rows(i).Cells(13).Value, Kayit_salonlarDataGridView.Rows(i).Cells(14).Value, Kayit_salonlarDataGridView.Rows(i).Cells(15).Value, Kayit_salonlarDataGridView.Rows(i).Cells(16).Value, Kayit_salonlarDataGridView.Rows(i).Cells(17).Value, Kayit_salonlarDataGridView.Rows(i).Cells(18).Value, Kayit_salonlarDataGridView.Rows(i).Cells(19).Value)
                Next
            End If

            Form23.oturum_kodu = deger2
            Form23.Label1.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(1).Value
            Form23.Label15.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(4).Value
            Form23.Label16.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(5).Value
            Form23.Label17.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(6).Value
            Form23.Label18.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(7).Value
            Form23.Label19.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(8).Value

            Form23.Label4.Text = "0"

        End If

        ' Follows the same steps as the Form23 branch, but fills Form24.
        If Nereden = "salon_yoklama" Then
            Form24.DataGridView8.Rows.Clear()
            Me.Kayit_salonlarTableAdapter.Bul(Me.VeritabaniDataSet.kayit_salonlar, deger2)
            If Kayit_salonlarDataGridView.Rows.Count > 0 Then
                For i = 0 To Kayit_salonlarDataGridView.Rows.Count - 1
                    Form24.DataGridView8.Rows.Add(False, Kayit_salonlarDataGridView.Rows(i).Cells(1).Value, Kayit_salonlarDataGridView.Rows(i).Cells(2).Value, Kayit_salonlarDataGridView.Rows(i).Cells(3).Value, Kayit_salonlarDataGridView.Rows(i).Cells(4).Value, Kayit_salonlarDataGridView.Rows(i).Cells(5).Value, Kayit_salonlarDataGridView.Rows(i).Cells(6).Value, Kayit_salonlarDataGridView.Rows(i).Cells(7).Value, Kayit_salonlarDataGridView.Rows(i).Cells(8).Value, Kayit_salonlarDataGridView.Rows(i).Cells(9).Value, Kayit_salonlarDataGridView.Rows(i).Cells(10).Value, Kayit_salonlarDataGridView.Rows(i).Cells(11).Value, Kayit_salonlarDataGridView.Rows(i).Cells(12).Value, Kayit_salonlarDataGridView.Rows(i).Cells(13).Value, Kayit_salonlarDataGridView.Rows(i).Cells(14).Value, Kayit_salonlarDataGridView.Rows(i).Cells(15).Value, Kayit_salonlarDataGridView.Rows(i).Cells(16).Value, Kayit_salonlarDataGridView.Rows(i).Cells(17).Value, Kayit_salonlarDataGridView.Rows(i).Cells(18).Value, Kayit_salonlarDataGridView.Rows(i).Cells(19).Value)
                Next
            End If

            Form24.oturum_kodu = deger2
            Form24.Label1.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(1).Value
            Form24.Label15.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(4).Value
            Form24.Label16.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(5).Value
            Form24.Label17.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(6).Value
            Form24.Label18.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(7).Value
            Form24.Label19.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(8).Value

            Form24.Label4.Text = "0"

        End If

        If Nereden = "ogrenci_sinav_yeri" Then
            ' The session code is stored here, before the loop below overwrites deger2 with hall
            ' values.
            Form25.oturum_kodu = deger2
            Form25.Label1.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(1).Value
            Form25.Label15.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(4).Value
            Form25.Label16.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(5).Value
            Form25.Label17.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(6).Value
            Form25.Label18.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(7).Value
            Form25.Label19.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(8).Value
            Form25.Label4.Text = "0"

            Form25.DataGridView8.Rows.Clear()
            Me.Kayit_ogrencilerTableAdapter.Bul(Me.VeritabaniDataSet.kayit_ogrenciler, deger2)
            If Kayit_ogrencilerDataGridView.Rows.Count > 0 Then
                ' Sorting groups equal fifth-cell values together, so comparing each row with the
                ' previous one is enough to drop duplicates. For example, B, A, B sorts to B, B,
                ' A, which adds rows B and A.
                Kayit_ogrencilerDataGridView.Sort(Kayit_ogrencilerDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Descending)
                deger = Kayit_ogrencilerDataGridView.Rows(0).Cells(4).Value

                Form25.DataGridView8.Rows.Add(False, Trim(deger))

                For i = 1 To Kayit_ogrencilerDataGridView.Rows.Count - 1
                    deger2 = Trim(Kayit_ogrencilerDataGridView.Rows(i).Cells(4).Value)
                    If Trim(deger2) <> Trim(deger) Then
                        Form25.DataGridView8.Rows.Add(False, Trim(deger2))
                    End If
                    deger = deger2
                Next
            End If
        End If

        ' This branch only passes the session code and header labels. It loads no rows into
        ' Form26.
        If Nereden = "ogretmen_sinav_yeri" Then
            Form26.oturum_kodu = deger2
            Form26.Label1.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(1).Value
            Form26.Label15.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(4).Value
            Form26.Label16.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(5).Value
            Form26.Label17.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(6).Value
            Form26.Label18.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(7).Value
            Form26.Label19.Text = Kayit_oturumlarDataGridView.CurrentRow.Cells(8).Value

        End If
        ' The wait label is hidden before closing, so no branch leaves it showing.
        ExcelBekle.Visible = False
        ' Closes the form after whichever branch ran: Close ends the dialog, so Mono enables its caller
        ' again, and Dispose makes the next load a new instance.
        Close()
        Dispose()
    End Sub

    ''' <summary>
    ''' Deletes every stored record of the selected session after the user confirms.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If Kayit_oturumlarDataGridView.Rows.Count = 0 Then
            MsgBox("          Sisteme Kayitli Hicbir Oturum Yok.", MsgBoxStyle.OkOnly, "Kayitli Oturum Yok")
            Exit Sub
        End If

        ' Only No cancels.
        If MsgBox("          " & Kayit_oturumlarDataGridView.CurrentRow.Cells(1).Value & " Adli Oturuma Ait Bilgiler Sistemden Kalici Olarak Silinecektir. Devam Edip Silme Islemini Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim sira_kodu As String
        ' One trimmed code keys the deletes in all five tables.
        sira_kodu = Trim(Kayit_oturumlarDataGridView.CurrentRow.Cells(0).Value)

        ' The deletes run one after another with no shared transaction, so a failure partway
        ' through leaves the earlier tables already cleared. The session table is then refilled so
        ' the grid no longer lists the deleted session.
        Me.Kayit_oturumlarTableAdapter.Sil(sira_kodu)
        Me.Kayit_ogrencilerTableAdapter.Sil(sira_kodu)
        Me.Kayit_salonlarTableAdapter.Sil(sira_kodu)
        Me.Kayit_sinavlarTableAdapter.Sil(sira_kodu)
        Me.GozetmenlerTableAdapter.Sil(sira_kodu)
        Me.Kayit_oturumlarTableAdapter.Fill(Me.VeritabaniDataSet.kayit_oturumlar)
        ExcelBekle.Visible = False

        ' This message is reached only when all five deletes and the refill have returned without
        ' throwing.
        MsgBox("          Oturumunuza Ait Bilgiler Sistemden Basariyla Silinmistir.", MsgBoxStyle.OkOnly, "Silme Basarili")
    End Sub
End Class
