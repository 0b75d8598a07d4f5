''' <summary>
''' Lists the saved sinav_kayit records and acts on the selected one, whose exam code is read from
''' Sinav_koduTextBox. Button11 deletes that code's rows from every related table. Button1 loads the
''' exam into Form16: it copies header fields into Form16's controls and rebuilds the dagitim_1
''' table through DAO. It then fills Form16's three grids from the sinav_kayit_dgv tables, ticks the
''' saved halls and totals their capacity before this form closes. ExcelBekle is shown only while
''' either long operation runs.
''' </summary>
Public Class Form33
    ''' <summary>
    ''' Both colours are applied only to Form16.DataGridView4 rows whose hall name matches a saved
    ''' hall: SecAnaRenk goes on the tick cell and SecAltRenk on cells 2 and 3.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)

    Private Sub Form33_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Columns are hidden by index (0 and 2 through 6), so reordering the designer columns
        ' changes what stays visible.
        Sinav_kayitDataGridView.Columns(0).Visible = False
        Sinav_kayitDataGridView.Columns(2).Visible = False
        Sinav_kayitDataGridView.Columns(3).Visible = False
        Sinav_kayitDataGridView.Columns(4).Visible = False
        Sinav_kayitDataGridView.Columns(5).Visible = False
        Sinav_kayitDataGridView.Columns(6).Visible = False
        Sinav_kayitTableAdapter.Fill(VeritabaniDataSet.sinav_kayit)
        ExcelBekle.Visible = False
    End Sub
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Dim Cevap As MsgBoxResult
        ' With no records there is no selected exam code, so the method stops before asking for
        ' confirmation.
        If Sinav_kayitDataGridView.Rows.Count = 0 Then Exit Sub
        Cevap = MsgBox("          " & Sinav_adiTextBox.Text & " Adli Sinav Bilgilerini Sistemden Kalici Olarak Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "ONAY ALMA")
        If Cevap = MsgBoxResult.No Then Exit Sub

        ' Refresh paints the wait indicator at once, because the deletes below block the UI thread
        ' until they finish.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' Every child table is cleared by the same code before the sinav_kayit row itself, so the
        ' parent record goes last.
        Sinav_kayit_secili_salonlarTableAdapter.Sil(Sinav_koduTextBox.Text)
        Sinav_kayit_dgv3TableAdapter.Sil(Sinav_koduTextBox.Text)
        Sinav_kayit_dgv2TableAdapter.Sil(Sinav_koduTextBox.Text)
        Sinav_kayit_dgv1TableAdapter.Sil(Sinav_koduTextBox.Text)
        Sinav_kayit_dagitim_1TableAdapter.Sil(Sinav_koduTextBox.Text)
        Sinav_kayitTableAdapter.Sil(Sinav_koduTextBox.Text)
        ' Refilling removes the deleted exam from the grid so that another record becomes current.
        Sinav_kayitTableAdapter.Fill(VeritabaniDataSet.sinav_kayit)

        ExcelBekle.Visible = False
        MsgBox("          Sinaviniz Basariyla Silindi.", MsgBoxStyle.OkOnly, "Islem Basarili")
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Field references are cached once and then reused for every AddNew row. ReDim gives 11
        ' slots, of which only 0 to 7 are set.
        Dim Depo_RS As DAO.Field()
        Dim sinav_bilgilerii, tumunundan, sayi, i, kapasite As Integer
        Dim salon_adi, mybaglantividao As String

        If Sinav_kayitDataGridView.Rows.Count = 0 Then Exit Sub
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ReDim Depo_RS(10)

        ' The path depends on the process's current directory, which can differ from the
        ' executable's folder.
        mybaglantividao = My.Computer.FileSystem.CurrentDirectory + "\veritabani.MDB"
        Dim db As DAO.Database
        Dim dbe As DAO.DBEngine
        Dim rs As DAO.Recordset

        dbe = New DAO.DBEngine

        db = dbe.OpenDatabase(mybaglantividao)
        Form16.DateTimePicker1.Text = Sinav_tarihiDateTimePicker.Text
        sinav_bilgilerii = CInt(Sinav_noTextBox.Text)
        ' Sinav_no is 1-based, so "3" selects index 2. Non-numeric text makes CInt throw.
        Form16.ComboBox1.SelectedIndex = sinav_bilgilerii - 1
        ' Only the exact text "1. DONEM" selects index 0; any other value selects index 1.
        If DonemiTextBox.Text = "1. DONEM" Then
            Form16.ComboBox2.SelectedIndex = 0
        Else
            Form16.ComboBox2.SelectedIndex = 1
        End If

        Form16.TextBox2.Text = Sinav_saatiTextBox.Text
        Form16.TextBox3.Text = YiliTextBox.Text

        ' dagitim_1 is emptied first, so after the copy it holds only this exam's distribution.
        Dagitim_1TableAdapter.Tumunu_Sil()
        Sinav_kayit_dagitim_1TableAdapter.Bul(Me.VeritabaniDataSet.sinav_kayit_dagitim_1, Me.Sinav_koduTextBox.Text)
        If Sinav_kayit_dagitim_1DataGridView.Rows.Count > 0 Then
            rs = db.OpenRecordset("dagitim_1")

            Depo_RS(0) = rs.Fields("sinav_adi")
            Depo_RS(1) = rs.Fields("numarasi")
            Depo_RS(2) = rs.Fields("adi_soyadi")
            Depo_RS(3) = rs.Fields("sinifi")
            Depo_RS(4) = rs.Fields("cinsiyeti")
            Depo_RS(5) = rs.Fields("salon_kodu")
            Depo_RS(6) = rs.Fields("sira_no")
            Depo_RS(7) = rs.Fields("rastgele")

            ' Grid cell k is written to Depo_RS(k-1), so cells 1 to 8 fill the eight fields and
            ' cell 0 is never copied.
            For tumunundan = 0 To Sinav_kayit_dagitim_1DataGridView.Rows.Count - 1
                rs.AddNew()

                Depo_RS(0).Value = Sinav_kayit_dagitim_1DataGridView.Rows(tumunundan).Cells(1).Value
                Depo_RS(1).Value = Sinav_kayit_dagitim_1DataGridView.Rows(tumunundan).Cells(2).Value
                Depo_RS(2).Value = Sinav_kayit_dagitim_1DataGridView.Rows(tumunundan).Cells(3).Value
                Depo_RS(3).Value = Sinav_kayit_dagitim_1DataGridView.Rows(tumunundan).Cells(4).Value
                Depo_RS(4).Value = Sinav_kayit_dagitim_1DataGridView.Rows(tumunundan).Cells(5).Value
                Depo_RS(5).Value = Sinav_kayit_dagitim_1DataGridView.Rows(tumunundan).Cells(6).Value
                Depo_RS(6).Value = Sinav_kayit_dagitim_1DataGridView.Rows(tumunundan).Cells(7).Value
                Depo_RS(7).Value = Sinav_kayit_dagitim_1DataGridView.Rows(tumunundan).Cells(8).Value

                rs.Update()
            Next
        End If
        ' The database is closed after all inserts and before Form16.dagitim_1_doldur runs.
        db.Close()

        Form16.dagitim_1_doldur()

        Sinav_kayit_dgv1TableAdapter.Bul(Me.VeritabaniDataSet.sinav_kayit_dgv1, Me.Sinav_koduTextBox.Text)
        Form16.DataGridView1.Rows.Clear()
        If Sinav_kayit_dgv1DataGridView.Rows.Count > 0 Then
            For tumunundan = 0 To Sinav_kayit_dgv1DataGridView.Rows.Count - 1
                ' Val turns cell 2 into a number, and text with no leading digits becomes 0.
                Form16.DataGridView1.Rows.Add(Sinav_kayit_dgv1DataGridView.Rows(tumunundan).Cells(1).Value, Val(Sinav_kayit_dgv1DataGridView.Rows(tumunundan).Cells(2).Value))
            Next
        End If

        Sinav_kayit_dgv2TableAdapter.Bul(Me.VeritabaniDataSet.sinav_kayit_dgv2, Me.Sinav_koduTextBox.Text)
        Form16.DataGridView2.Rows.Clear()
        If Sinav_kayit_dgv2DataGridView.Rows.Count > 0 Then
            For tumunundan = 0 To Sinav_kayit_dgv2DataGridView.Rows.Count - 1
                sayi = Sinav_kayit_dgv2DataGridView.Rows(tumunundan).Cells(2).Value
                Form16.DataGridView2.Rows.Add(Sinav_kayit_dgv2DataGridView.Rows(tumunundan).Cells(1).Value, sayi)
            Next
        End If

        Sinav_kayit_dgv3TableAdapter.Bul(Me.VeritabaniDataSet.sinav_kayit_dgv3, Me.Sinav_koduTextBox.Text)
        Form16.DataGridView3.Rows.Clear()
        ' sinav_bilgilerii is reused here as a running total of the dgv3 counts, so counts of 30
        ' and 25 put 55 in Label9.
        sinav_bilgilerii = 0
        If Sinav_kayit_dgv3DataGridView.Rows.Count > 0 Then
            For tumunundan = 0 To Sinav_kayit_dgv3DataGridView.Rows.Count - 1
                sayi = Sinav_kayit_dgv3DataGridView.Rows(tumunundan).Cells(2).Value
                sinav_bilgilerii = sinav_bilgilerii + sayi
                Form16.DataGridView3.Rows.Add(Sinav_kayit_dgv3DataGridView.Rows(tumunundan).Cells(1).Value, sayi, Sinav_kayit_dgv3DataGridView.Rows(tumunundan).Cells(3).Value)
            Next
        End If

        Form16.Label9.Text = sinav_bilgilerii

        Sinav_kayit_secili_salonlarTableAdapter.Bul(Me.VeritabaniDataSet.sinav_kayit_secili_salonlar, Me.Sinav_koduTextBox.Text)
        ' tumunu_kaldir runs before any hall is marked, and sayi restarts at 0 for the capacity
        ' total.
        Form16.tumunu_kaldir()
        sayi = 0
        If Sinav_kayit_secili_salonlarDataGridView.Rows.Count > 0 And Form16.DataGridView4.Rows.Count > 0 Then
            For tumunundan = 0 To Sinav_kayit_secili_salonlarDataGridView.Rows.Count - 1
                ' Names are compared after trimming both sides, and every matching DataGridView4
                ' row is ticked and counted, duplicates included.
                salon_adi = Trim(Sinav_kayit_secili_salonlarDataGridView.Rows(tumunundan).Cells(1).Value)
                For i = 0 To Form16.DataGridView4.Rows.Count - 1
                    If salon_adi = Trim(Form16.DataGridView4.Rows(i).Cells(2).Value) Then
                        Form16.DataGridView4.Rows(i).Cells(0).Value = True
                        Form16.DataGridView4.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                        Form16.DataGridView4.Rows(i).Cells(2).Style.BackColor = SecAltRenk
                        Form16.DataGridView4.Rows(i).Cells(3).Style.BackColor = SecAltRenk
                        kapasite = Form16.DataGridView4.Rows(i).Cells(3).Value
                        ' When CheckBox1 is ticked each hall adds one extra seat, so halls of 20
                        ' and 30 give 50, or 52 when ticked.
                        If Form16.CheckBox1.Checked = True Then
                            sayi = sayi + kapasite + 1
                        Else
                            sayi = sayi + kapasite
                        End If
                    End If
                Next
            Next
        End If

        Form16.Label10.Text = sayi

        ' The sort on column 0 runs after all rows are added, so the ascending order covers every
        ' row.
        Form16.DataGridView2.Sort(Form16.DataGridView2.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

        ExcelBekle.Visible = False
        ' Form16 keeps the loaded values after this form is closed and disposed.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
