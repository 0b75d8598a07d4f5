''' <summary>
''' After a Yes/No confirmation, calls Tumunu_Sil on eleven table adapters in turn, showing
''' ExcelBekle only while those calls run.
''' </summary>
Public Class Form30
    Private Sub Form30_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' ExcelBekle starts hidden so it appears only during the clearing work.
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Dim msg1 = MsgBox("          Bu Islem Tum Veritabaninizi Temizleyecektir ve Geri Donusu Yoktur. Devam Edip Silme Islemini Tamamlamak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Silme Onayi")
        ' Answering No returns before any adapter is called.
        If msg1 = vbNo Then Exit Sub
        ExcelBekle.Visible = True
        ' Refresh repaints at once, because the calls below block the UI thread and the control
        ' would not draw until they finish.
        ExcelBekle.Refresh()
        Dagitim_1TableAdapter.Tumunu_Sil()
        Dagitim_2TableAdapter.Tumunu_Sil()
        GozetmenlerTableAdapter.Tumunu_Sil()
        Kayit_ogrencilerTableAdapter.Tumunu_Sil()
        Kayit_oturumlarTableAdapter.Tumunu_Sil()
        Kayit_salonlarTableAdapter.Tumunu_Sil()
        Kayit_sinavlarTableAdapter.Tumunu_Sil()
        OgrencilerTableAdapter.Tumunu_Sil()
        OgretmenlerTableAdapter.Tumunu_Sil()
        Sinav_salonlariTableAdapter.Tumunu_Sil()
        SiniflarTableAdapter.Tumunu_Sil()
        ExcelBekle.Visible = False
        MsgBox("          Tum Veriler Basariyla Temizlendi", MsgBoxStyle.OkOnly, "Islem Basarili")
    End Sub
End Class
