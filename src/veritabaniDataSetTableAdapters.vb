Namespace veritabaniDataSetTableAdapters

    ''' <summary>Reads and writes the dagitim_1 table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class dagitim_1TableAdapter
        Inherits OdbcTableAdapter
        ''' <summary>
        ''' Fill hands the query to Doldur, which clears the table first while ClearBeforeFill is
        ''' True, so a second call replaces the rows rather than doubling them. The return value is
        ''' the number of rows the data adapter added. With ClearBeforeFill False, rows are
        ''' appended, or merged by key if the DataTable has a primary key.
        ''' </summary>
        Public Function Fill(ByVal dataTable As veritabaniDataSet.dagitim_1DataTable) As Integer
            Return Doldur(dataTable, "SELECT * FROM dagitim_1")
        End Function

        ''' <summary>
        ''' Tumunu_Sil runs a DELETE with no WHERE, so every row goes. It returns the count that
        ''' Calistir gets from ExecuteNonQuery, so an already empty table gives 0 rather than an
        ''' error.
        ''' </summary>
        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM dagitim_1")
        End Function
    End Class

    ''' <summary>Reads and writes the dagitim_2 table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class dagitim_2TableAdapter
        Inherits OdbcTableAdapter
        ''' <summary>
        ''' This clears dagitim_2 apart from dagitim_1. Each Calistir call opens its own connection
        ''' and no transaction spans the two, so one delete can succeed while the other fails.
        ''' </summary>
        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM dagitim_2")
        End Function
    End Class

    ''' <summary>Reads and writes the gozetmenler table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class gozetmenlerTableAdapter
        Inherits OdbcTableAdapter
        ''' <summary>
        ''' The session code goes in as the single ? parameter, so quotes inside it are data and not
        ''' SQL. If oturum_kodu is Nothing, Komut sends DBNull. Because "= NULL" matches no row in
        ''' SQL, the table is then left cleared and empty.
        ''' </summary>
        Public Function Oturum_Gozetmenleri(ByVal dataTable As veritabaniDataSet.gozetmenlerDataTable, ByVal oturum_kodu As String) As Integer
            Return Doldur(dataTable, "SELECT * FROM gozetmenler WHERE oturum_kodu = ?", oturum_kodu)
        End Function

        ''' <summary>
        ''' Sil removes only the gozetmenler rows of that session and returns how many went. A code
        ''' that no row has gives 0, and rows of other sessions stay.
        ''' </summary>
        Public Function Sil(ByVal oturum_kodu As String) As Integer
            Return Calistir("DELETE FROM gozetmenler WHERE oturum_kodu = ?", oturum_kodu)
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM gozetmenler")
        End Function
    End Class

    ''' <summary>Reads and writes the kayit_ogrenciler table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class kayit_ogrencilerTableAdapter
        Inherits OdbcTableAdapter
        ''' <summary>
        ''' Bul fills the table with every registered student of one session. Because
        ''' ClearBeforeFill is True by default, students of a session read earlier do not remain in
        ''' the table.
        ''' </summary>
        Public Function Bul(ByVal dataTable As veritabaniDataSet.kayit_ogrencilerDataTable, ByVal oturum_kodu As String) As Integer
            Return Doldur(dataTable, "SELECT * FROM kayit_ogrenciler WHERE oturum_kodu = ?", oturum_kodu)
        End Function

        ''' <summary>
        ''' ODBC binds ? marks by position and ignores the "?" names, so the argument order must
        ''' follow the SQL. For example, Salon_Koduna_Gore_Bul(dt, "S1", "O2") searches salon_kodu =
        ''' 'S1' AND oturum_kodu = 'O2'. A room code paired with another session's code therefore
        ''' gives 0 rows.
        ''' </summary>
        Public Function Salon_Koduna_Gore_Bul(ByVal dataTable As veritabaniDataSet.kayit_ogrencilerDataTable, ByVal salon_kodu As String, ByVal oturum_kodu As String) As Integer
            Return Doldur(dataTable, "SELECT * FROM kayit_ogrenciler WHERE salon_kodu = ? AND oturum_kodu = ?", salon_kodu, oturum_kodu)
        End Function

        ''' <summary>
        ''' The order differs from Salon_Koduna_Gore_Bul: here the session comes first and sinifi
        ''' second, matching the order of the ? marks in this SQL.
        ''' </summary>
        Public Function Sinifa_Gore(ByVal dataTable As veritabaniDataSet.kayit_ogrencilerDataTable, ByVal oturum_kodu As String, ByVal sinifi As String) As Integer
            Return Doldur(dataTable, "SELECT * FROM kayit_ogrenciler WHERE oturum_kodu = ? AND sinifi = ?", oturum_kodu, sinifi)
        End Function

        ''' <summary>
        ''' This command names only kayit_ogrenciler. The same session's rows in kayit_salonlar,
        ''' kayit_sinavlar, kayit_oturumlar and gozetmenler each have their own Sil taking the same
        ''' code. Every call is a separate statement on its own connection, so a failure midway
        ''' leaves the earlier deletions done.
        ''' </summary>
        Public Function Sil(ByVal oturum_kodu As String) As Integer
            Return Calistir("DELETE FROM kayit_ogrenciler WHERE oturum_kodu = ?", oturum_kodu)
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM kayit_ogrenciler")
        End Function
    End Class

    ''' <summary>Reads and writes the kayit_oturumlar table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class kayit_oturumlarTableAdapter
        Inherits OdbcTableAdapter
        ''' <summary>
        ''' Fill reads every session row through Doldur, with the same clearing rule as the other
        ''' Fill methods.
        ''' </summary>
        Public Function Fill(ByVal dataTable As veritabaniDataSet.kayit_oturumlarDataTable) As Integer
            Return Doldur(dataTable, "SELECT * FROM kayit_oturumlar")
        End Function

        ''' <summary>
        ''' The count comes through Deger, which returns ExecuteScalar's single value. For example,
        ''' if two sessions are named "Deneme", the scalar is 2 and the method returns 2.
        ''' </summary>
        Public Function Oturum_Adi_Say(ByVal oturum_adi As String) As Global.System.Nullable(Of Integer)
            Dim sayi As Object = Deger("SELECT COUNT(*) FROM kayit_oturumlar WHERE oturum_adi = ?", oturum_adi)
            ' A missing or null scalar becomes a Nullable without a value instead of an exception.
            ' COUNT(*) always answers one row, so a name that no row has gives 0, not Nothing.
            If sayi Is Nothing OrElse TypeOf sayi Is Global.System.DBNull Then Return Nothing
            ' CInt turns whatever numeric type the driver returned into an Integer, which then
            ' widens into the Nullable(Of Integer) result.
            Return CInt(sayi)
        End Function

        ''' <summary>
        ''' Sil deletes the session row or rows with that code from kayit_oturumlar alone and
        ''' returns how many were removed.
        ''' </summary>
        Public Function Sil(ByVal oturum_kodu As String) As Integer
            Return Calistir("DELETE FROM kayit_oturumlar WHERE oturum_kodu = ?", oturum_kodu)
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM kayit_oturumlar")
        End Function
    End Class

    ''' <summary>Reads and writes the kayit_salonlar table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class kayit_salonlarTableAdapter
        Inherits OdbcTableAdapter
        ''' <summary>
        ''' Bul fills the table with the rooms of one session, keyed by oturum_kodu in the same way
        ''' as the other session lookups.
        ''' </summary>
        Public Function Bul(ByVal dataTable As veritabaniDataSet.kayit_salonlarDataTable, ByVal oturum_kodu As String) As Integer
            Return Doldur(dataTable, "SELECT * FROM kayit_salonlar WHERE oturum_kodu = ?", oturum_kodu)
        End Function

        Public Function Sil(ByVal oturum_kodu As String) As Integer
            Return Calistir("DELETE FROM kayit_salonlar WHERE oturum_kodu = ?", oturum_kodu)
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM kayit_salonlar")
        End Function
    End Class

    ''' <summary>Reads and writes the kayit_sinavlar table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class kayit_sinavlarTableAdapter
        Inherits OdbcTableAdapter
        ''' <summary>
        ''' Bul fills the table with the exams registered for one session. A Nothing code matches no
        ''' row.
        ''' </summary>
        Public Function Bul(ByVal dataTable As veritabaniDataSet.kayit_sinavlarDataTable, ByVal oturum_kodu As String) As Integer
            Return Doldur(dataTable, "SELECT * FROM kayit_sinavlar WHERE oturum_kodu = ?", oturum_kodu)
        End Function

        Public Function Sil(ByVal oturum_kodu As String) As Integer
            Return Calistir("DELETE FROM kayit_sinavlar WHERE oturum_kodu = ?", oturum_kodu)
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM kayit_sinavlar")
        End Function
    End Class

    ''' <summary>Reads and writes the kullanici_bilgileri table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class kullanici_bilgileriTableAdapter
        Inherits OdbcTableAdapter
        ''' <summary>
        ''' Fill reads the whole kullanici_bilgileri table, since SELECT * has no condition.
        ''' </summary>
        Public Function Fill(ByVal dataTable As veritabaniDataSet.kullanici_bilgileriDataTable) As Integer
            Return Doldur(dataTable, "SELECT * FROM kullanici_bilgileri")
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM kullanici_bilgileri")
        End Function
    End Class

    ''' <summary>Reads and writes the kurulum_bilgi table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class kurulum_bilgiTableAdapter
        Inherits OdbcTableAdapter
        ''' <summary>
        ''' SET's ? comes before WHERE's ?, so bilgi is bound first and kod second. For example,
        ''' guncelle("x", 3) sets bilgi to 'x' where kod = 3. If no row has that kod, it returns 0
        ''' and no row is added.
        ''' </summary>
        Public Function guncelle(ByVal bilgi As String, ByVal kod As Integer) As Integer
            ' kod travels as an Integer, so AddWithValue gives that parameter a numeric ODBC type
            ' rather than a text one.
            Return Calistir("UPDATE kurulum_bilgi SET bilgi = ? WHERE kod = ?", bilgi, kod)
        End Function
    End Class

    ''' <summary>Reads and writes the ogrenciler table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class ogrencilerTableAdapter
        Inherits OdbcTableAdapter
        ''' <summary>
        ''' Fill reads every student row into the typed ogrenciler table.
        ''' </summary>
        Public Function Fill(ByVal dataTable As veritabaniDataSet.ogrencilerDataTable) As Integer
            Return Doldur(dataTable, "SELECT * FROM ogrenciler")
        End Function

        ''' <summary>
        ''' The seven values bind in the order of the column list, and any Nothing argument is
        ''' stored as NULL by Komut. The return value is the number of rows inserted. No existence
        ''' check happens here; Ogrenci_Say answers whether a number is already present.
        ''' </summary>
        Public Function Insert(ByVal ogrenci_no As String, ByVal adi_soyadi As String, ByVal sinif_kodu As String, ByVal sinif_adi As String, ByVal sube_adi As String, ByVal tum_adi As String, ByVal cinsiyeti As String) As Integer
            Return Calistir("INSERT INTO ogrenciler (ogrenci_no, adi_soyadi, sinif_kodu, sinif_adi, sube_adi, tum_adi, cinsiyeti) VALUES (?, ?, ?, ?, ?, ?, ?)", _
                            ogrenci_no, adi_soyadi, sinif_kodu, sinif_adi, sube_adi, tum_adi, cinsiyeti)
        End Function

        ''' <summary>
        ''' Ogrenci_Say returns 0 when no row has that number, 1 for one row, and more when the
        ''' number repeats. CInt converts the driver's numeric scalar to Integer.
        ''' </summary>
        Public Function Ogrenci_Say(ByVal ogrenci_no As String) As Integer
            Return CInt(Deger("SELECT COUNT(*) FROM ogrenciler WHERE ogrenci_no = ?", ogrenci_no))
        End Function

        ''' <summary>
        ''' ogrenci_no comes last because its ? sits in the WHERE clause after the six SET marks.
        ''' The result is the number of rows changed; an unknown number gives 0 and inserts nothing.
        ''' </summary>
        Public Function Ogrenci_Guncelle(ByVal adi_soyadi As String, ByVal sinif_kodu As String, ByVal sinif_adi As String, ByVal sube_adi As String, ByVal tum_adi As String, ByVal cinsiyeti As String, ByVal ogrenci_no As String) As Integer
            Return Calistir("UPDATE ogrenciler SET adi_soyadi = ?, sinif_kodu = ?, sinif_adi = ?, sube_adi = ?, tum_adi = ?, cinsiyeti = ? WHERE ogrenci_no = ?", _
                            adi_soyadi, sinif_kodu, sinif_adi, sube_adi, tum_adi, cinsiyeti, ogrenci_no)
        End Function

        ''' <summary>
        ''' Ogrenci_Sil deletes every row carrying that student number, so duplicates all go, and
        ''' returns their count.
        ''' </summary>
        Public Function Ogrenci_Sil(ByVal ogrenci_no As String) As Integer
            Return Calistir("DELETE FROM ogrenciler WHERE ogrenci_no = ?", ogrenci_no)
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM ogrenciler")
        End Function
    End Class

    ''' <summary>Reads and writes the ogretmenler table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class ogretmenlerTableAdapter
        Inherits OdbcTableAdapter
        Public Function Fill(ByVal dataTable As veritabaniDataSet.ogretmenlerDataTable) As Integer
            Return Doldur(dataTable, "SELECT * FROM ogretmenler")
        End Function

        ''' <summary>
        ''' ogretmen_kodu is the last argument because its ? follows the two SET marks. For example,
        ''' ("A B", "Math", "T1") updates the row whose ogretmen_kodu = 'T1'.
        ''' </summary>
        Public Function Ogretmen_Guncelle(ByVal adi_soyadi As String, ByVal bransi As String, ByVal ogretmen_kodu As String) As Integer
            Return Calistir("UPDATE ogretmenler SET adi_soyadi = ?, bransi = ? WHERE ogretmen_kodu = ?", adi_soyadi, bransi, ogretmen_kodu)
        End Function

        ''' <summary>
        ''' Ogretmen_Sil deletes by teacher code and returns how many rows were removed; 0 means no
        ''' teacher had that code.
        ''' </summary>
        Public Function Ogretmen_Sil(ByVal ogretmen_kodu As String) As Integer
            Return Calistir("DELETE FROM ogretmenler WHERE ogretmen_kodu = ?", ogretmen_kodu)
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM ogretmenler")
        End Function
    End Class

    ''' <summary>Reads and writes the sinav_kayit table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class sinav_kayitTableAdapter
        Inherits OdbcTableAdapter
        Public Function Fill(ByVal dataTable As veritabaniDataSet.sinav_kayitDataTable) As Integer
            Return Doldur(dataTable, "SELECT * FROM sinav_kayit")
        End Function

        ''' <summary>
        ''' Sil touches only sinav_kayit. The same exam's rows in sinav_kayit_dagitim_1,
        ''' sinav_kayit_dgv1, sinav_kayit_dgv2, sinav_kayit_dgv3 and sinav_kayit_secili_salonlar go
        ''' through those adapters' own Sil with the same sinav_kodu, each as a separate statement.
        ''' </summary>
        Public Function Sil(ByVal sinav_kodu As String) As Integer
            Return Calistir("DELETE FROM sinav_kayit WHERE sinav_kodu = ?", sinav_kodu)
        End Function
    End Class

    ''' <summary>Reads and writes the sinav_kayit_dagitim_1 table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class sinav_kayit_dagitim_1TableAdapter
        Inherits OdbcTableAdapter
        ''' <summary>
        ''' Bul fills the table with one exam's rows, matched on sinav_kodu. The dgv1, dgv2, dgv3
        ''' and secili_salonlar adapters below follow this same Bul and Sil pattern for their own
        ''' tables.
        ''' </summary>
        Public Function Bul(ByVal dataTable As veritabaniDataSet.sinav_kayit_dagitim_1DataTable, ByVal sinav_kodu As String) As Integer
            Return Doldur(dataTable, "SELECT * FROM sinav_kayit_dagitim_1 WHERE sinav_kodu = ?", sinav_kodu)
        End Function

        Public Function Sil(ByVal sinav_kodu As String) As Integer
            Return Calistir("DELETE FROM sinav_kayit_dagitim_1 WHERE sinav_kodu = ?", sinav_kodu)
        End Function
    End Class

    ''' <summary>Reads and writes the sinav_kayit_dgv1 table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class sinav_kayit_dgv1TableAdapter
        Inherits OdbcTableAdapter
        Public Function Bul(ByVal dataTable As veritabaniDataSet.sinav_kayit_dgv1DataTable, ByVal sinav_kodu As String) As Integer
            Return Doldur(dataTable, "SELECT * FROM sinav_kayit_dgv1 WHERE sinav_kodu = ?", sinav_kodu)
        End Function

        Public Function Sil(ByVal sinav_kodu As String) As Integer
            Return Calistir("DELETE FROM sinav_kayit_dgv1 WHERE sinav_kodu = ?", sinav_kodu)
        End Function
    End Class

    ''' <summary>Reads and writes the sinav_kayit_dgv2 table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class sinav_kayit_dgv2TableAdapter
        Inherits OdbcTableAdapter
        Public Function Bul(ByVal dataTable As veritabaniDataSet.sinav_kayit_dgv2DataTable, ByVal sinav_kodu As String) As Integer
            Return Doldur(dataTable, "SELECT * FROM sinav_kayit_dgv2 WHERE sinav_kodu = ?", sinav_kodu)
        End Function

        Public Function Sil(ByVal sinav_kodu As String) As Integer
            Return Calistir("DELETE FROM sinav_kayit_dgv2 WHERE sinav_kodu = ?", sinav_kodu)
        End Function
    End Class

    ''' <summary>Reads and writes the sinav_kayit_dgv3 table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class sinav_kayit_dgv3TableAdapter
        Inherits OdbcTableAdapter
        Public Function Bul(ByVal dataTable As veritabaniDataSet.sinav_kayit_dgv3DataTable, ByVal sinav_kodu As String) As Integer
            Return Doldur(dataTable, "SELECT * FROM sinav_kayit_dgv3 WHERE sinav_kodu = ?", sinav_kodu)
        End Function

        Public Function Sil(ByVal sinav_kodu As String) As Integer
            Return Calistir("DELETE FROM sinav_kayit_dgv3 WHERE sinav_kodu = ?", sinav_kodu)
        End Function
    End Class

    ''' <summary>Reads and writes the sinav_kayit_secili_salonlar table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class sinav_kayit_secili_salonlarTableAdapter
        Inherits OdbcTableAdapter
        Public Function Bul(ByVal dataTable As veritabaniDataSet.sinav_kayit_secili_salonlarDataTable, ByVal sinav_kodu As String) As Integer
            Return Doldur(dataTable, "SELECT * FROM sinav_kayit_secili_salonlar WHERE sinav_kodu = ?", sinav_kodu)
        End Function

        Public Function Sil(ByVal sinav_kodu As String) As Integer
            Return Calistir("DELETE FROM sinav_kayit_secili_salonlar WHERE sinav_kodu = ?", sinav_kodu)
        End Function
    End Class

    ''' <summary>Reads and writes the sinav_salon_kapatma table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class sinav_salon_kapatmaTableAdapter
        Inherits OdbcTableAdapter
        ''' <summary>
        ''' Tumunu_Sil empties sinav_salon_kapatma completely; there is no per-exam or per-room
        ''' delete in this class.
        ''' </summary>
        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM sinav_salon_kapatma")
        End Function
    End Class

    ''' <summary>Reads and writes the sinav_salonlari table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class sinav_salonlariTableAdapter
        Inherits OdbcTableAdapter
        Public Function Fill(ByVal dataTable As veritabaniDataSet.sinav_salonlariDataTable) As Integer
            Return Doldur(dataTable, "SELECT * FROM sinav_salonlari")
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM sinav_salonlari")
        End Function
    End Class

    ''' <summary>Reads and writes the siniflar table of veritabani.MDB.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class siniflarTableAdapter
        Inherits OdbcTableAdapter
        Public Function Fill(ByVal dataTable As veritabaniDataSet.siniflarDataTable) As Integer
            Return Doldur(dataTable, "SELECT * FROM siniflar")
        End Function

        ''' <summary>
        ''' Koda_Gore_Bul matches sinif_kodu with = as a ? parameter. With clearing on, the table
        ''' holds only this lookup's rows, so a return of 0 means no class has that code.
        ''' </summary>
        Public Function Koda_Gore_Bul(ByVal dataTable As veritabaniDataSet.siniflarDataTable, ByVal sinif_kodu As String) As Integer
            Return Doldur(dataTable, "SELECT * FROM siniflar WHERE sinif_kodu = ?", sinif_kodu)
        End Function

        ''' <summary>
        ''' tum_adi is compared with = and not LIKE, so % or _ in the argument are ordinary
        ''' characters and no wildcard matching happens.
        ''' </summary>
        Public Function Tum_Adina_Gore_Bul(ByVal dataTable As veritabaniDataSet.siniflarDataTable, ByVal tum_adi As String) As Integer
            Return Doldur(dataTable, "SELECT * FROM siniflar WHERE tum_adi = ?", tum_adi)
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM siniflar")
        End Function
    End Class

    ''' <summary>
    ''' Holds the TableAdapters the designers hand it. The forms save through the adapters'
    ''' own queries, so it only keeps what it is given.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' The enum has one member, with the value 0, so the default value of UpdateOrder is
        ''' InsertUpdateDelete.
        ''' </summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property UpdateOrder() As UpdateOrderOption

        ''' <summary>
        ''' As a Boolean auto-property, BackupDataSetBeforeUpdate starts as False until it is set.
        ''' </summary>
        Public Property BackupDataSetBeforeUpdate() As Boolean

        ''' <summary>
        ''' Each adapter property starts as Nothing and stores whatever instance it is given, with
        ''' no check, so a caller must assign an adapter before using it through the manager.
        ''' </summary>
        Public Property dagitim_1TableAdapter() As dagitim_1TableAdapter

        Public Property dagitim_2TableAdapter() As dagitim_2TableAdapter

        Public Property gozetmenlerTableAdapter() As gozetmenlerTableAdapter

        Public Property kayit_ogrencilerTableAdapter() As kayit_ogrencilerTableAdapter

        Public Property kayit_oturumlarTableAdapter() As kayit_oturumlarTableAdapter

        Public Property kayit_salonlarTableAdapter() As kayit_salonlarTableAdapter

        Public Property kayit_sinavlarTableAdapter() As kayit_sinavlarTableAdapter

        Public Property kullanici_bilgileriTableAdapter() As kullanici_bilgileriTableAdapter

        Public Property kurulum_bilgiTableAdapter() As kurulum_bilgiTableAdapter

        Public Property ogrencilerTableAdapter() As ogrencilerTableAdapter

        Public Property ogretmenlerTableAdapter() As ogretmenlerTableAdapter

        Public Property sinav_kayitTableAdapter() As sinav_kayitTableAdapter

        Public Property sinav_kayit_dagitim_1TableAdapter() As sinav_kayit_dagitim_1TableAdapter

        Public Property sinav_kayit_dgv1TableAdapter() As sinav_kayit_dgv1TableAdapter

        Public Property sinav_kayit_dgv2TableAdapter() As sinav_kayit_dgv2TableAdapter

        Public Property sinav_kayit_dgv3TableAdapter() As sinav_kayit_dgv3TableAdapter

        Public Property sinav_kayit_secili_salonlarTableAdapter() As sinav_kayit_secili_salonlarTableAdapter

        Public Property sinav_salon_kapatmaTableAdapter() As sinav_salon_kapatmaTableAdapter

        Public Property sinav_salonlariTableAdapter() As sinav_salonlariTableAdapter

        Public Property siniflarTableAdapter() As siniflarTableAdapter

    End Class
End Namespace
