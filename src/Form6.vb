''' <summary>
''' Registers a student in the class-based student table. On load, it fills the class list and
''' resets the inputs. On each click, it checks the inputs in turn and stops at the first failure,
''' rejects a student number that is already stored, then inserts the row.
''' </summary>
Public Class Form6

    Private Sub Form6_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.SiniflarTableAdapter.Fill(Me.VeritabaniDataSet.siniflar)
        TextBox1.Text = ""
        TextBox6.Text = ""
        ' Setting SelectedIndex to 0 throws if ComboBox2 has no items.
        ComboBox2.SelectedIndex = 0

        ' The class list can be empty after the fill, and index 0 would then throw.
        If SiniflarComboBox.Items.Count > 0 Then SiniflarComboBox.SelectedIndex = 0

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Dim ogr_no, ogr_ad, ogr_sin As String

        If SiniflarComboBox.Items.Count = 0 Then
            MsgBox("          Sisteme Kayitli Hicbir Sinif Bulunamadi. Lutfen Ana Menudeki, Ogrenci Siniflari Bolumunden Okulunuza Ait Siniflari Sisteme Kaydediniz.", MsgBoxStyle.OkOnly, "Sinif Yok")
            Exit Sub
        End If

        ' Trimming makes input of only spaces fail the length checks below.
        ogr_no = Trim(TextBox6.Text)
        ogr_ad = Trim(TextBox1.Text)
        ogr_sin = SiniflarComboBox.Text

        If Len(ogr_no) = 0 Then
            MsgBox("          Ogrenci Numarasi Bilgisini Girmemissiniz.", MsgBoxStyle.OkOnly, "Numara Bilgisi Eksik")
            Exit Sub
        End If

        If Len(ogr_ad) = 0 Then
            MsgBox("          Ogrenci Adi Soyadi Bilgisini Girmemissiniz.", MsgBoxStyle.OkOnly, "Ad Soyad Bilgisi Eksik")
            Exit Sub
        End If


        ' Any count above zero means the trimmed number is already stored, so nothing is inserted.
        If OgrencilerTableAdapter.Ogrenci_Say(ogr_no) > 0 Then
            MsgBox("          " & ogr_no & " Numarali Ogrenci Daha Once Sisteme Kaydedilmistir.", MsgBoxStyle.OkOnly, "Numara Sistemde Var")
            Exit Sub
        End If

        ' The class columns come from the class text boxes, not from ogr_sin.
        OgrencilerTableAdapter.Insert(ogr_no, ogr_ad, Sinif_koduTextBox.Text, Sinif_adiTextBox.Text, Sube_adiTextBox.Text, Tum_adiTextBox.Text, ComboBox2.Text)

        ' Only the number and name are cleared, so the class and ComboBox2 choices carry over to
        ' the next entry.
        TextBox1.Text = ""
        TextBox6.Text = ""

        MsgBox("          Ogrenciniz Sisteme Basariyla Kaydedildi.", MsgBoxStyle.OkOnly, "Kayit Basarili")

    End Sub

End Class
