''' <summary>
''' Lets the user edit a student's name, class and gender. Load fills both tables, sorts students by
''' their second column and lists every class's full name in ComboBox1. Button1 copies the current
''' student into the edit controls and selects that student's class and gender. Button2 checks the
''' input, asks for confirmation, writes the update and reloads the students. Button1 and Button2
''' both refill the siniflar table with a filtered query, so the classes grid then holds only the
''' matched rows, while ComboBox1 keeps the list built at load.
''' </summary>
Public Class Form8
    ''' <summary>
    ''' Clears the name box and returns 1, which Load ignores.
    ''' </summary>
    Public Function temizle()
        TextBox1.Text = ""
        Return 1
    End Function

    Private Sub Form8_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.SiniflarTableAdapter.Fill(Me.VeritabaniDataSet.siniflar)
        Me.OgrencilerTableAdapter.Fill(Me.VeritabaniDataSet.ogrenciler)
        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns.Item(1), System.ComponentModel.ListSortDirection.Ascending)
        temizle()
        ' Cells(3) holds the class's full name, the same text Button2 later looks up; selecting
        ' index 0 needs at least one row.
        If SiniflarDataGridView.Rows.Count > 0 Then
            Dim i As Integer
            For i = 0 To SiniflarDataGridView.Rows.Count() - 1
                ComboBox1.Items.Add(Trim(SiniflarDataGridView.Rows(i).Cells(3).Value))
            Next
            ComboBox1.SelectedIndex = 0
        Else
            ComboBox1.Items.Clear()
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If OgrencilerDataGridView.Rows.Count = 0 Then
            Exit Sub
        Else
            ' Koda_Gore_Bul refills siniflar by the code in Sinif_koduTextBox, so row 0 of the
            ' classes grid is the class read below.
            TextBox1.Text = Trim(OgrencilerDataGridView.CurrentRow.Cells(0).Value)
            SiniflarTableAdapter.Koda_Gore_Bul(Me.VeritabaniDataSet.siniflar, Trim(Sinif_koduTextBox.Text))
            If ComboBox1.Items.Count > 0 Then
                Dim ix As Integer
                Dim sn As String = Trim(SiniflarDataGridView.Rows(0).Cells(3).Value)
                ' Every match overwrites the selection, so the last match wins; with no match the
                ' previous selection stays.
                For ix = 0 To ComboBox1.Items.Count - 1
                    If ComboBox1.Items.Item(ix) = sn Then
                        ComboBox1.SelectedIndex = ix
                    End If
                Next
            End If
            ' Any text other than "Kız", empty included, selects the second gender entry.
            Select Case CinsiyetiTextBox.Text
                Case "Kız"
                    ComboBox2.SelectedIndex = 0
                Case Else
                    ComboBox2.SelectedIndex = 1
            End Select
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If Len(Trim(Ogrenci_noTextBox.Text)) = 0 Then Exit Sub
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Ogrenci Adi Bilgisi Bos Birakilamaz", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        If ComboBox1.Items.Count = 0 Then
            MsgBox("          Sisteminizde Ogrencinizin Kaydolabilecegi Hicbir Sinif Bulunamadi", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        If MsgBox("          " & Ogrenci_noTextBox.Text & " Numarali Ogrenci " & Adi_soyadiTextBox.Text & " Adli Ogrenciye Ait Bilgiler Guncellenecektir. Devam Edip Guncelleme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Guncelleme Onayi") = vbNo Then Exit Sub

        Dim siranumarasi, adi_soyadi, cinsiyeti, sinif_kodu, sinif_adi, sube_adi, tum_adi As String

        siranumarasi = Ogrenci_noTextBox.Text
        adi_soyadi = Trim(TextBox1.Text)
        cinsiyeti = ComboBox2.Text

        ' The lookup replaces the classes grid's rows, and row 0 supplies all four class fields.
        SiniflarTableAdapter.Tum_Adina_Gore_Bul(Me.VeritabaniDataSet.siniflar, Trim(ComboBox1.Text))
        sinif_kodu = SiniflarDataGridView.Rows(0).Cells(0).Value
        sinif_adi = SiniflarDataGridView.Rows(0).Cells(1).Value
        sube_adi = SiniflarDataGridView.Rows(0).Cells(2).Value
        tum_adi = SiniflarDataGridView.Rows(0).Cells(3).Value

        ' The record is updated in place under its student number, so a write that fails leaves the
        ' stored row as it was.
        OgrencilerTableAdapter.Ogrenci_Guncelle(adi_soyadi, sinif_kodu, sinif_adi, sube_adi, tum_adi, cinsiyeti, Trim(siranumarasi))
        ' Refilling shows the updated values in the student grid.
        Me.OgrencilerTableAdapter.Fill(Me.VeritabaniDataSet.ogrenciler)
        MsgBox("          Ogrenci Bilgileriniz Basariyla Guncellendi.", MsgBoxStyle.OkOnly, "Guncelleme Basarili")
    End Sub
End Class
