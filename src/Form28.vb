Imports System.Management
Imports System.IO
Imports System.IO.Compression

Public Class Form28

#Region "DEĞİŞKENLER"

    Dim Surum As String
    Dim HardDiskNo As String
    Dim Kaynak_Yolu As String = My.Computer.FileSystem.CurrentDirectory & "\"
    Dim Hedef_Yolu As String = "http://backup.example/yukle_kelebek.php"
    Dim Eski_Yedek_Bul_Adres As String = "http://backup.example/yedek_al_kelebek.php"
    Dim Yedekler_Adres As String = "http://backup.example/yedekler/kelebek/"

#End Region
#Region "HARDWARE LOCK"

    ''' <summary>
    ''' The external library's disk serial functions are declared here; HDNBUL calls SetLicenseKey
    ''' before GetSerialNumber on every run.
    ''' </summary>
    Declare Sub SetLicenseKey Lib "GetDiskSerial.dll" (ByVal RegCode As String)
    Declare Function GetSerialNumber Lib "GetDiskSerial.dll" (ByVal DriveIndex As Byte) As String

    ''' <summary>
    ''' HDNBUL picks one disk serial to identify this machine. It lists the WMI physical media
    ''' serials, then picks the first one that contains the library's serial for drive 0. If none
    ''' does, it takes the first WMI serial longer than that serial. If neither is found, it uses
    ''' the library's serial itself. The chosen value is trimmed of spaces and returned.
    ''' </summary>
    Function HDNBUL()

        Dim objWMIService As System.Management.ManagementObjectSearcher = New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia")
        Dim diskler(50) As String     ' Max 50 DİSK BUL 
        Dim Bulunan_Disk_No As String    ' BU FONKSİYONUN DÖNDÜRDÜĞÜ SERİ NUMARASI--------------------------------------------
        Dim pc_disk_no As String
        Dim obj As System.Management.ManagementObject
        Dim item As String
        Bulunan_Disk_No = "YOK"

        Dim Key As String = "LICENSE-KEY-PLACEHOLDER"
        Call SetLicenseKey(Key)

        pc_disk_no = GetSerialNumber(0) 'System Hard diskin seri numarasını verir

        ' ÖNCELİKLE KAYITLARDAKİ DİSK NUMARALARININ TAMAMINI DİZİ İÇERİSİNE ALIYORUM / DOLDURUYORUM----------------------
        Dim DISK_SAYISI As Integer = 0
        ' The counter rises before the slot is written, so serials start at index 1 and index 0
        ' stays unused.
        For Each obj In objWMIService.Get()
            DISK_SAYISI += 1
            ' A missing SerialNumber has length 0 and is stored as "", which keeps slot numbers in
            ' step with DISK_SAYISI.
            item = obj("SerialNumber")
            If Len(item) > 0 Then
                diskler(DISK_SAYISI) = obj("SerialNumber")
            Else
                diskler(DISK_SAYISI) = ""
            End If
        Next
        ' DOLDURDUM-------------------------------------------------------------------------------------------------------

        Dim i_try As Boolean
        i_try = False
        Dim s As String
        Dim c As Integer

        ' CİHAZDAKİ DİSK NUMARALARI İÇİNDE PC'NİN DİSK NUMARASI VARSA O DURUM KAZANIR-------------------------------------
        For c = 1 To DISK_SAYISI
            s = diskler(c)
            ' Underscores and dots are removed only for the comparison; Bulunan_Disk_No still
            ' takes the unchanged entry from diskler.
            s = s.Replace("_", "")

            s = s.Replace(".", "")

            ' Example: if the library gives "ABC123" and WMI gives " WD-AB_C1.23", the stripped
            ' text " WD-ABC123" contains "ABC123". The result is then "WD-AB_C1.23" after Trim.
            If s.IndexOf(pc_disk_no) > -1 Then
                i_try = True
                Bulunan_Disk_No = diskler(c)
                Exit For

            End If
        Next
        ' KONTROL ET----------------------------------------------------------------------------------------------------

        ' BİRDE PC'NİN DISK NUMARASINDAN FARKLI BİR DISK VARSA O DİSK NUMARASI ALINACAK----------------------------------------
        If i_try = False Then
            For c = 1 To DISK_SAYISI
                s = diskler(c)
                ' This second pass compares raw lengths only, so a 20-character WMI serial beats
                ' an 8-character library serial even if the two share nothing.
                If Len(s) > Len(pc_disk_no) Then
                    i_try = True
                    Bulunan_Disk_No = diskler(c)
                    Exit For

                End If
            Next
            If i_try = False Then
                ' With no WMI entry matching or longer, the library's own serial becomes the
                ' result.
                Bulunan_Disk_No = pc_disk_no
            End If
        End If
        ' KONTROL ET - PC DİSK NUMARASINDAN FARKLI DİSK VARSA O ALINACAK VE "Bulunan_Disk_No" DEĞİŞKENİNDE SAKLANACAK----------

        Return Trim(Bulunan_Disk_No)

    End Function

#End Region
#Region "YENİ - BEKLE SUB / WEBBROWSER"
    ''' <summary>
    ''' BEKLE sets Tag to "Loading" and pumps messages until the DocumentCompleted handler changes
    ''' it to "Loaded". It then clears Tag and returns 1. It must be called right after Navigate,
    ''' and the loop has no time limit.
    ''' </summary>
    Public Function BEKLE()
        WebBrowser1.Tag = "Loading"
        Do
            Application.DoEvents()
        Loop While WebBrowser1.Tag IsNot "Loaded"
        WebBrowser1.Tag = ""
        Return 1
    End Function
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Tag is changed only while a BEKLE wait is running, so page completions outside a wait
        ' leave it alone.
        If WebBrowser1.Tag Is "Loading" Then
            WebBrowser1.Tag = "Loaded"
        End If
        Application.DoEvents()
    End Sub
#End Region
#Region "TAMPON DOSYALARI TEMİZLE"
    ''' <summary>
    ''' Deletes every file directly inside both scratch folders, so files left over from earlier
    ''' runs are never extracted or copied. Both folders must already exist, because GetFiles throws
    ''' on a missing directory.
    ''' </summary>
    Public Function Tamponlari_Temizle()
        For Each file As String In My.Computer.FileSystem.GetFiles( _
                   Kaynak_Yolu & "blttampon")
            My.Computer.FileSystem.DeleteFile(file)
        Next
        For Each file As String In My.Computer.FileSystem.GetFiles( _
                   Kaynak_Yolu & "blttampon2")
            My.Computer.FileSystem.DeleteFile(file)
        Next
        Return 1
    End Function
#End Region
#Region "FORM LOAD - SHOWN"
    Private Sub Form28_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The disk serial is computed here, before the Shown event, because yedekleri_getir writes
        ' it into the page.
        HardDiskNo = HDNBUL()
        ExcelBekle.Visible = True
        ' Surum must match the version read from a backup's name before Button3 will restore it.
        Surum = "26"
    End Sub

    Private Sub Form28_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        yedekleri_getir()
    End Sub

    ''' <summary>
    ''' Loads the server page, writes the disk serial into its "hdno" field and clicks the list
    ''' button. It then polls the "sonuc" field and fills the grid from the page's file lists.
    ''' Button4 also calls it again after a delete, which reloads the page.
    ''' </summary>
    Public Function yedekleri_getir()

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Buluta Yedekleme/Geri Yukleme Islemlerini Gerceklestiremezsiniz.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
            ' With no network the form is disposed and nothing is loaded.
            Me.Dispose()
            Return 1
        End If

        ' Column 0 shows the display name; the hidden columns hold the server path (1) and the
        ' backup version (2), which the buttons read.
        DataGridView1.Columns(1).Visible = False
        DataGridView1.Columns(2).Visible = False
        DataGridView1.Rows.Clear()
        Dim diziler_ayri() As String
        Dim dizi1 As String
        Dim diziler() As String
        Dim dizi2 As String
        Dim diziler2 As String()
        Dim sonuc As String = ""
        dizi1 = ""
        dizi2 = ""

        'KULLANICI YAPTIĞI YEDEKLER İNCELEMEK İÇİN HAZIR PHP'YE YÖNLENDİRİLİR VE BEKLENİR-----------------------------------
        WebBrowser1.Navigate(Eski_Yedek_Bul_Adres)
        BEKLE()
        WebBrowser1.Document.GetElementById("hdno").SetAttribute("value", HardDiskNo)
        sonuc = WebBrowser1.Document.GetElementById("sonuc").GetAttribute("value")
        '-------------------------------------------------------------------------------------------------

        WebBrowser1.Document.All("liste_getir_buton").InvokeMember("click")
        ' A server that has not filled the result within 30 seconds counts as an error.
        Dim son_zaman As Date = Now.AddSeconds(30)
        ' An empty or one-character value counts as no answer yet. After 30 seconds the value is
        ' forced to "HATA" to end the loop.
        Do While Len(sonuc) < 2
            sonuc = WebBrowser1.Document.GetElementById("sonuc").GetAttribute("value")
            If Len(sonuc) < 2 And Now > son_zaman Then sonuc = "HATA"
            Application.DoEvents()
        Loop

        If sonuc = "HATA" Then
            ExcelBekle.Visible = False
            MsgBox("          Daha Once Alinmis Bulut Yedekleriniz Incelenirken Bir Hata Olustu. Bulut Sunucusundan Kaynakli Gecici Bir Sorun Olabilir. Lutfen Daha Sonra Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, "HATA OLUSTU")
            Me.Dispose()
            Return 1
        End If

        If sonuc = "DOSYAYOK" Then
            ExcelBekle.Visible = False
            Label2.Visible = True
        End If

        If sonuc = "BASARILI" Then

            Dim dosya_1 As String

            ' "dosyalar" and "dosyalar_full" are pipe-separated lists read in parallel, so entry i
            ' of one belongs with entry i of the other.
            dizi1 = WebBrowser1.Document.GetElementById("dosyalar").GetAttribute("value")
            dizi2 = WebBrowser1.Document.GetElementById("dosyalar_full").GetAttribute("value")
            If dizi1.Length > 0 Then
                diziler = dizi1.Split("|")
                diziler2 = dizi2.Split("|")
                For i As Integer = 0 To diziler.Length - 1
                    ' Empty pieces are skipped, for example the last piece of "a.zip|b.zip|".
                    If diziler(i).Length > 0 Then
                        ' Only the text before the first dot is kept, so "name.zip" becomes
                        ' "name".
                        diziler_ayri = Split(diziler(i), ".", -1, CompareMethod.Binary)
                        dosya_1 = diziler_ayri(0)
                        ' Names containing this character are rewritten into date and time display
                        ' form. Names without it get a blank date and time prefix so all rows line
                        ' up.
                        If dosya_1.Contains("Ä") Then
                            dosya_1 = Replace(dosya_1, "Ä", "/")
                            dosya_1 = Replace(dosya_1, "ž", "  |  ")
                            dosya_1 = Replace(dosya_1, "°", ":")
                        Else
                            dosya_1 = "____/__/__  |  __:__:__  |  " + dosya_1
                        End If

                        Dim surum_yedek As String = ""
                        ' The text after this marker becomes the version in hidden column 2. A
                        ' name without it gets an empty version, which never equals Surum, so
                        ' Button3 will not restore that backup.
                        If dosya_1.Contains("Š") Then
                            Dim geciciler() As String = Split(dosya_1, "Š", -1, CompareMethod.Binary)
                            dosya_1 = geciciler(0)
                            surum_yedek = geciciler(1)
                        End If
                        DataGridView1.Rows.Add(dosya_1, diziler2(i), surum_yedek)

                    End If
                Next
                Label2.Visible = False
            Else
                ExcelBekle.Visible = False
                Label2.Visible = True
            End If
        End If
        ' The waiting indicator is hidden on every path that reaches this point.
        ExcelBekle.Visible = False

        Return 1
    End Function
#End Region
#Region "BUTONLAR"

    ''' <summary>
    ''' Restores the selected backup, but only when its version equals Surum. It downloads the zip
    ''' into blttampon, extracts it into blttampon2 and copies the extracted file over
    ''' veritabani.MDB. It then empties both scratch folders.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Daha Onceden Alinmis Hicbir Yedeginiz Yoktur.", MsgBoxStyle.OkOnly, "Yedek Yok")
        Else
            Dim Surum_Yedek As String = DataGridView1.CurrentRow.Cells(2).Value
            Dim Yol_Yedek As String = DataGridView1.CurrentRow.Cells(1).Value
            Dim Isim_Yedek As String = DataGridView1.CurrentRow.Cells(0).Value
            If Surum_Yedek = Surum Then
                If MsgBox("          Su Anki Veritabaninizdaki Bilgilerin Yerine " & Isim_Yedek & " Adli Yedeginizdeki Bilgiler Yuklenecektir. Su Anki Veritabaninizda Bulunan Bilgilere Ihtiyac Duymaniz Halinde Ulasabilmeniz Icin Yedegini Almaniz Onerilir." + vbCr + vbCr + "          Devam Edip " + Isim_Yedek + " Adli Yedegi Buluttan Yuklemek Istediginize Emin Misiniz?", MsgBoxStyle.YesNo, "Onay Alma") = vbNo Then
                    Exit Sub
                End If

                ' The scratch folders are emptied first so that an earlier dvc.zip or extracted
                ' file cannot be mixed into this restore.
                Tamponlari_Temizle()
                ' showUI False: Mono's Visual Basic runtime fails in its own progress dialog.
                Try
                    ' The call passes empty credentials, a 1000 ms connection timeout and
                    ' overwrite True; showUI is False.
                    My.Computer.Network.DownloadFile(Yedekler_Adres & Yol_Yedek, Kaynak_Yolu & "blttampon\dvc.zip", "", "", False, 1000, True)
                Catch ex As Exception
                    Tamponlari_Temizle()
                    MsgBox("          Yedeginiz Buluttan Yuklenirken Bir Hata Olustu. Bulut Sunucusundan Kaynakli Gecici Bir Sorun Olabilir. Lutfen Daha Sonra Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, "HATA OLUSTU")
                    Exit Sub
                End Try
                ZipFile.ExtractToDirectory(Kaynak_Yolu & "blttampon\dvc.zip", Kaynak_Yolu & "blttampon2")

                Dim yedek_veritabani As String
                Dim dosya As String
                ' Only the last file returned is kept, and only top-level files are listed. A
                ' single-file archive therefore yields its database file.
                For Each dosya In My.Computer.FileSystem.GetFiles( _
     Kaynak_Yolu & "blttampon2")
                    yedek_veritabani = dosya
                Next
                ' Overwrite True replaces the current database with the backup file.
                My.Computer.FileSystem.CopyFile(yedek_veritabani, (Kaynak_Yolu & "veritabani.MDB"), True)
                Tamponlari_Temizle()
                MsgBox("          " & Isim_Yedek & " Adli Yedeginiz Buluttan Basariyla Yuklendi.!")
                Me.Dispose()

            Else
                MsgBox("          Yuklemek Istediginiz Yedek, Programin Eski Bir Surumu Tarafindan Alinmistir ( Surum." & Surum_Yedek & ") ve Programinizin Yeni Surumu Ile Uyumsuzdur. Lutfen Ana Sayfadaki, Eski Versiyondan Veri Cekme Islemini Deneyiniz.", MsgBoxStyle.OkOnly, "UYARI")
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Deletes the selected backup through the page that yedekleri_getir last loaded. It writes the
    ''' server path into "silinecek_yol", clicks the delete button and polls "sonuc_silme" for up to
    ''' 30 seconds.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Daha Onceden Alinmis Hicbir Yedeginiz Yoktur.", MsgBoxStyle.OkOnly, "Yedek Yok")
            Exit Sub
        End If
        Dim Yol_Yedek As String = DataGridView1.CurrentRow.Cells(1).Value
        Dim Isim_Yedek As String = DataGridView1.CurrentRow.Cells(0).Value
        If MsgBox(Isim_Yedek & " Adli Yedeginiz Buluttan KALICI OLARAK Silinecektir." + vbCr + vbCr + "          Devam Edip " + Isim_Yedek + " Adli Yedegi Buluttan Silmek Istediginize Emin Misiniz?", MsgBoxStyle.YesNo, "Onay Alma") = vbNo Then
            Exit Sub
        End If

        ExcelBekle.Visible = True
        WebBrowser1.Document.GetElementById("silinecek_yol").SetAttribute("value", Yol_Yedek)
        ' The result field is cleared first; otherwise a "BASARILI" left from an earlier delete
        ' would end the wait loop at once.
        WebBrowser1.Document.GetElementById("sonuc_silme").SetAttribute("value", "")
        Dim dosya_islem_sonuc As String = ""
        WebBrowser1.Document.All("sil_buton").InvokeMember("click")
        ' A server that has not answered the delete within 30 seconds counts as an error.
        Dim son_zaman As Date = Now.AddSeconds(30)
        Do While Len(dosya_islem_sonuc) < 2
            dosya_islem_sonuc = WebBrowser1.Document.GetElementById("sonuc_silme").GetAttribute("value")
            ' A result still under two characters after 30 seconds becomes "ZAMAN ASIMI", which
            ' falls to the error branch.
            If Len(dosya_islem_sonuc) < 2 And Now > son_zaman Then dosya_islem_sonuc = "ZAMAN ASIMI"
            Application.DoEvents()
        Loop

        If dosya_islem_sonuc = "BASARILI" Then
            ' After a successful delete the list is fetched again, so the removed row disappears
            ' from the grid.
            yedekleri_getir()
            ExcelBekle.Visible = False
            MsgBox("          Yedeginiz Basariyla Silinmistir.", MsgBoxStyle.OkOnly, "ISLEM BASARILI")
        Else
            ExcelBekle.Visible = False
            ' Any answer other than "BASARILI", including the timeout value, is shown to the user
            ' as it stands.
            MsgBox("          Yedeginiz Silinirken Bir Hata Olustu : " & dosya_islem_sonuc, MsgBoxStyle.OkOnly, "HATA OLUSTU")
        End If

    End Sub
#End Region
End Class
