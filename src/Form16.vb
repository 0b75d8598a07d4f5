Public Class Form16

    Private Sub Form16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim salon As DataRow
        Sinav_salonlariTableAdapter.Fill(VeritabaniDataSet.sinav_salonlari)
        DataGridView4.Rows.Clear()
        ' The halls come unticked, in the column order Form19 and Form33 read.
        For Each salon In VeritabaniDataSet.sinav_salonlari.Rows
            Dim satir = DataGridView4.Rows.Add(False, salon("salon_id"), salon("salon_adi"), salon("kapasite"), salon("blok_adeti"), salon("oturma"),
                                   salon("blok_1"), salon("blok_2"), salon("blok_3"), salon("blok_4"), salon("blok_5"),
                                   salon("blok_6"), salon("blok_7"), salon("blok_8"), salon("blok_9"), salon("blok_10"),
                                   salon("bina_adi"), salon("kat"), salon("ogretmen_masasi"), salon("en_buyuk_blok"))
            ' A NULL column becomes an empty cell, which Form19's Val reads as 0.
            For Each hucre As DataGridViewCell In DataGridView4.Rows(satir).Cells
                If IsDBNull(hucre.Value) Then hucre.Value = ""
            Next
        Next
        dagitim_1_doldur()
    End Sub

    ''' <summary>Fills dagitim_1 from the database; Label28 counts its students, Label29 the placed ones.</summary>
    Public Function dagitim_1_doldur()
        Dim ogrenci As DataRow
        Dim yerlesen As Integer = 0
        Dagitim_1TableAdapter.Fill(VeritabaniDataSet.dagitim_1)
        ' "---" is the hall code of a student left unplaced.
        For Each ogrenci In VeritabaniDataSet.dagitim_1.Rows
            If ogrenci("salon_kodu").ToString <> "---" Then yerlesen = yerlesen + 1
        Next
        Label28.Text = VeritabaniDataSet.dagitim_1.Rows.Count
        Label29.Text = yerlesen
        Return 1
    End Function

    ''' <summary>Unticks every hall and clears the colours of the ticked rows.</summary>
    Public Function tumunu_kaldir()
        Dim i As Integer
        For i = 0 To DataGridView4.Rows.Count - 1
            DataGridView4.Rows(i).Cells(0).Value = False
            DataGridView4.Rows(i).Cells(0).Style.BackColor = Color.Empty
            DataGridView4.Rows(i).Cells(2).Style.BackColor = Color.Empty
            DataGridView4.Rows(i).Cells(3).Style.BackColor = Color.Empty
        Next
        Return 1
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form33.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form19.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim ogrenci As DataRow
        Form18.DataGridView8.Rows.Clear()
        For Each ogrenci In VeritabaniDataSet.dagitim_1.Rows
            If ogrenci("salon_kodu").ToString = "---" Then
                Form18.DataGridView8.Rows.Add(ogrenci("numarasi"), ogrenci("adi_soyadi"), ogrenci("sinifi"), ogrenci("sinav_adi"))
            End If
        Next
        Form18.ShowDialog()
    End Sub
End Class
