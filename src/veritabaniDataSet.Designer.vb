''' <summary>
''' Typed DataSet over veritabani.MDB, with the twenty tables the forms bind to. The columns
''' follow veritabani.sql, the schema the database file is made from.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True)>  _
Partial Public Class veritabaniDataSet
    Inherits Global.System.Data.DataSet

    Public ReadOnly Property dagitim_1() As New dagitim_1DataTable
    Public ReadOnly Property dagitim_2() As New dagitim_2DataTable
    Public ReadOnly Property gozetmenler() As New gozetmenlerDataTable
    Public ReadOnly Property kayit_ogrenciler() As New kayit_ogrencilerDataTable
    Public ReadOnly Property kayit_oturumlar() As New kayit_oturumlarDataTable
    Public ReadOnly Property kayit_salonlar() As New kayit_salonlarDataTable
    Public ReadOnly Property kayit_sinavlar() As New kayit_sinavlarDataTable
    Public ReadOnly Property kullanici_bilgileri() As New kullanici_bilgileriDataTable
    Public ReadOnly Property kurulum_bilgi() As New kurulum_bilgiDataTable
    Public ReadOnly Property ogrenciler() As New ogrencilerDataTable
    Public ReadOnly Property ogretmenler() As New ogretmenlerDataTable
    Public ReadOnly Property sinav_kayit() As New sinav_kayitDataTable
    Public ReadOnly Property sinav_kayit_dagitim_1() As New sinav_kayit_dagitim_1DataTable
    Public ReadOnly Property sinav_kayit_dgv1() As New sinav_kayit_dgv1DataTable
    Public ReadOnly Property sinav_kayit_dgv2() As New sinav_kayit_dgv2DataTable
    Public ReadOnly Property sinav_kayit_dgv3() As New sinav_kayit_dgv3DataTable
    Public ReadOnly Property sinav_kayit_secili_salonlar() As New sinav_kayit_secili_salonlarDataTable
    Public ReadOnly Property sinav_salon_kapatma() As New sinav_salon_kapatmaDataTable
    Public ReadOnly Property sinav_salonlari() As New sinav_salonlariDataTable
    Public ReadOnly Property siniflar() As New siniflarDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "veritabaniDataSet"
        Me.Tables.AddRange(New Global.System.Data.DataTable() {Me.dagitim_1, Me.dagitim_2, Me.gozetmenler, Me.kayit_ogrenciler, _
            Me.kayit_oturumlar, Me.kayit_salonlar, Me.kayit_sinavlar, _
            Me.kullanici_bilgileri, Me.kurulum_bilgi, Me.ogrenciler, _
            Me.ogretmenler, Me.sinav_kayit, Me.sinav_kayit_dagitim_1, _
            Me.sinav_kayit_dgv1, Me.sinav_kayit_dgv2, Me.sinav_kayit_dgv3, _
            Me.sinav_kayit_secili_salonlar, Me.sinav_salon_kapatma, _
            Me.sinav_salonlari, Me.siniflar})
    End Sub

    ''' <summary>A table of the DataSet with its name and its columns in the schema's order.</summary>
    Public MustInherit Class veritabaniDataTable
        Inherits Global.System.Data.DataTable

        Protected Sub New(ByVal tableName As String, ByVal ParamArray columns() As Global.System.Data.DataColumn)
            MyBase.New(tableName)
            Me.Columns.AddRange(columns)
        End Sub

        Protected Shared Function Metin(ByVal columnName As String) As Global.System.Data.DataColumn
            Return New Global.System.Data.DataColumn(columnName, GetType(String))
        End Function

        Protected Shared Function Sayi(ByVal columnName As String) As Global.System.Data.DataColumn
            Return New Global.System.Data.DataColumn(columnName, GetType(Integer))
        End Function

        Protected Shared Function Tarih(ByVal columnName As String) As Global.System.Data.DataColumn
            Return New Global.System.Data.DataColumn(columnName, GetType(Date))
        End Function
    End Class

    Public Class dagitim_1DataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("dagitim_1", Metin("sinav_adi"), Metin("numarasi"), Metin("adi_soyadi"), _
                       Metin("sinifi"), Metin("cinsiyeti"), Metin("salon_kodu"), Sayi("sira_no"), _
                       Sayi("rastgele"))
        End Sub
    End Class

    Public Class dagitim_2DataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("dagitim_2", Metin("salon_id"), Metin("salon_adi"), Sayi("blok_adeti"), _
                       Sayi("oturma"), Sayi("blok_1"), Sayi("blok_2"), Sayi("blok_3"), Sayi("blok_4"), _
                       Sayi("blok_5"), Sayi("blok_6"), Sayi("blok_7"), Sayi("blok_8"), Sayi("blok_9"), _
                       Sayi("blok_10"), Sayi("sira_no"), Sayi("bb_1"), Sayi("bb_2"), Sayi("bb_3"), _
                       Sayi("bb_4"), Sayi("bb_5"), Sayi("bb_6"), Sayi("bb_7"), Sayi("bb_8"), _
                       Sayi("bb_9"), Sayi("bb_10"), Sayi("bs_1"), Sayi("bs_2"), Sayi("bs_3"), _
                       Sayi("bs_4"), Sayi("bs_5"), Sayi("bs_6"), Sayi("bs_7"), Sayi("bs_8"), _
                       Sayi("bs_9"), Sayi("bs_10"))
        End Sub
    End Class

    Public Class gozetmenlerDataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("gozetmenler", Metin("oturum_kodu"), Metin("salon_kodu"), Metin("adi_soyadi"))
        End Sub
    End Class

    Public Class kayit_ogrencilerDataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("kayit_ogrenciler", Metin("oturum_kodu"), Metin("sinav_adi"), Metin("numarasi"), _
                       Metin("adi_soyadi"), Metin("sinifi"), Metin("cinsiyeti"), Metin("salon_kodu"), _
                       Sayi("sira_no"))
        End Sub
    End Class

    Public Class kayit_oturumlarDataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("kayit_oturumlar", Metin("oturum_kodu"), Metin("oturum_adi"), Sayi("yerlesen"), _
                       Sayi("yerlesemeyen"), Tarih("tarihi"), Metin("saati"), Metin("sinav_no"), _
                       Metin("donem"), Metin("yili"))
        End Sub
    End Class

    Public Class kayit_salonlarDataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("kayit_salonlar", Metin("oturum_kodu"), Metin("salon_id"), Metin("salon_adi"), _
                       Metin("bina_adi"), Metin("kat"), Sayi("kapasite"), Sayi("blok_adeti"), _
                       Sayi("oturma"), Metin("ogretmen_masasi"), Sayi("blok_1"), Sayi("blok_2"), _
                       Sayi("blok_3"), Sayi("blok_4"), Sayi("blok_5"), Sayi("blok_6"), Sayi("blok_7"), _
                       Sayi("blok_8"), Sayi("blok_9"), Sayi("blok_10"), Sayi("en_buyuk_blok"))
        End Sub
    End Class

    Public Class kayit_sinavlarDataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("kayit_sinavlar", Metin("oturum_kodu"), Metin("sinav_adi"), Sayi("kisi_sayisi"), _
                       Sayi("renk_no"))
        End Sub
    End Class

    Public Class kullanici_bilgileriDataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("kullanici_bilgileri", Metin("okul_adi"), Metin("mudur"), _
                       Metin("e_okul_kullanici"), Metin("e_okul_sifre"))
        End Sub
    End Class

    Public Class kurulum_bilgiDataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("kurulum_bilgi", Sayi("kod"), Metin("bilgi"))
        End Sub
    End Class

    Public Class ogrencilerDataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("ogrenciler", Metin("ogrenci_no"), Metin("adi_soyadi"), Metin("sinif_kodu"), _
                       Metin("sinif_adi"), Metin("sube_adi"), Metin("tum_adi"), Metin("cinsiyeti"))
        End Sub
    End Class

    Public Class ogretmenlerDataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("ogretmenler", Metin("ogretmen_kodu"), Metin("adi_soyadi"), Metin("bransi"))
        End Sub
    End Class

    Public Class sinav_kayitDataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("sinav_kayit", Metin("sinav_kodu"), Metin("sinav_adi"), Tarih("sinav_tarihi"), _
                       Metin("sinav_no"), Metin("sinav_saati"), Metin("donemi"), Metin("yili"))
        End Sub
    End Class

    Public Class sinav_kayit_dagitim_1DataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("sinav_kayit_dagitim_1", Metin("sinav_kodu"), Metin("sinav_adi"), _
                       Metin("numarasi"), Metin("adi_soyadi"), Metin("sinifi"), Metin("cinsiyeti"), _
                       Metin("salon_kodu"), Sayi("sira_no"), Sayi("rastgele"))
        End Sub
    End Class

    Public Class sinav_kayit_dgv1DataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("sinav_kayit_dgv1", Metin("sinav_kodu"), Metin("sinav_adi"), Sayi("mevcut"))
        End Sub
    End Class

    Public Class sinav_kayit_dgv2DataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("sinav_kayit_dgv2", Metin("sinav_kodu"), Metin("sinif_adi"), Sayi("mevcut"))
        End Sub
    End Class

    Public Class sinav_kayit_dgv3DataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("sinav_kayit_dgv3", Metin("sinav_kodu"), Metin("sinif_adi"), Sayi("mevcut"), _
                       Metin("girecegi"))
        End Sub
    End Class

    Public Class sinav_kayit_secili_salonlarDataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("sinav_kayit_secili_salonlar", Metin("sinav_kodu"), Metin("salon_adi"))
        End Sub
    End Class

    Public Class sinav_salon_kapatmaDataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("sinav_salon_kapatma", Metin("salon_id"), Sayi("sira_no"), Sayi("pbox_no"), _
                       Sayi("tur"))
        End Sub
    End Class

    Public Class sinav_salonlariDataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("sinav_salonlari", Metin("salon_id"), Metin("salon_adi"), Metin("bina_adi"), _
                       Metin("kat"), Sayi("kapasite"), Sayi("blok_adeti"), Sayi("oturma"), _
                       Metin("ogretmen_masasi"), Sayi("blok_1"), Sayi("blok_2"), Sayi("blok_3"), _
                       Sayi("blok_4"), Sayi("blok_5"), Sayi("blok_6"), Sayi("blok_7"), Sayi("blok_8"), _
                       Sayi("blok_9"), Sayi("blok_10"), Sayi("bb_1"), Sayi("bb_2"), Sayi("bb_3"), _
                       Sayi("bb_4"), Sayi("bb_5"), Sayi("bb_6"), Sayi("bb_7"), Sayi("bb_8"), _
                       Sayi("bb_9"), Sayi("bb_10"), Sayi("bs_1"), Sayi("bs_2"), Sayi("bs_3"), _
                       Sayi("bs_4"), Sayi("bs_5"), Sayi("bs_6"), Sayi("bs_7"), Sayi("bs_8"), _
                       Sayi("bs_9"), Sayi("bs_10"), Sayi("en_buyuk_blok"))
        End Sub
    End Class

    Public Class siniflarDataTable
        Inherits veritabaniDataTable
        Public Sub New()
            MyBase.New("siniflar", Metin("sinif_kodu"), Metin("sinif_adi"), Metin("sube_adi"), _
                       Metin("tum_adi"))
        End Sub
    End Class
End Class
