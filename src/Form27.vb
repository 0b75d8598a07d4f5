Imports System.Management
Imports System.IO.Compression

Public Class Form27

    Private Surum As String
    Private HardDiskNo As String
    ''' <summary>
    ''' Base folder for every local path this form uses (veritabani.MDB, blttampon, blttampon2). It
    ''' is read once, when the form is created, and ends with a backslash so names can be appended
    ''' directly.
    ''' </summary>
    Dim Kaynak_Yolu As String = My.Computer.FileSystem.CurrentDirectory & "\"
    Dim Hedef_Yolu As String = "http://backup.example/yukle_kelebek.php"
    Dim Eski_Yedek_Bul_Adres As String = "http://backup.example/yedek_al_kelebek.php"
    Dim Yedekler_Adres As String = "http://backup.example/yedekler/kelebek/"

    Declare Sub SetLicenseKey Lib "GetDiskSerial.dll" (ByVal RegCode As String)
    Declare Function GetSerialNumber Lib "GetDiskSerial.dll" (ByVal DriveIndex As Byte) As String

    ''' <summary>
    ''' Finds the disk serial that identifies this machine. It combines the DLL's serial for drive
    ''' index 0 with the WMI Win32_PhysicalMedia serials, which are stored in Disks from index 1 so
    ''' slot 0 stays unused. Example: the DLL returns "ABC123" and WMI returns "__ABC.123". Removing
    ''' underscores and dots gives "ABC123", which contains the DLL value, so "__ABC.123" is
    ''' returned trimmed. If nothing matches, the first WMI serial longer than the DLL value is
    ''' used; failing that, the DLL value itself.
    ''' </summary>
    Function HDNBUL()

        Dim elendi As String
        Dim HDD As String
        Dim Disks(50) As String
        Dim sayac As Integer
        Dim ara As Integer
        Dim var As Boolean
        Dim Bul As Integer
        Dim drive As String
        Dim ManagementClass As New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia")
        Dim ManagementObject As ManagementObject
        Dim SerialNumber As String
        HDD = "YOK"

        Dim Bunu As String = "YOUR-LICENSE-KEY"
        SetLicenseKey(Bunu)
        drive = GetSerialNumber(0)

        sayac = 0
        For Each ManagementObject In ManagementClass.Get
            sayac = sayac + 1
            SerialNumber = ManagementObject("SerialNumber")
            ' A missing or empty serial is stored as "" so the Replace calls in the matching loop
            ' below always get a string.
            If Len(SerialNumber) > 0 Then
                Disks(sayac) = ManagementObject("SerialNumber")
            Else
                Disks(sayac) = ""
            End If
        Next

        var = False
        For ara = 1 To sayac
            elendi = Disks(ara).Replace("_", "")
            elendi = elendi.Replace(".", "")
            ' If the DLL value is empty, IndexOf returns 0 and the first disk matches.
            Bul = elendi.IndexOf(drive)
            If Bul > -1 Then
                var = True
                HDD = Disks(ara)
                Exit For
            End If
        Next

        If var = False Then
            For ara = 1 To sayac
                If Len(Disks(ara)) > Len(drive) Then
                    var = True
                    HDD = Disks(ara)
                    Exit For
                End If
            Next

            If var = False Then
                HDD = drive
            End If
        End If

        Return Trim(HDD)

    End Function

    Public Sub New()

        ' Bu çağrı tasarımcı için gereklidir.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Blocks until the page requested by the preceding Navigate has loaded, while still pumping
    ''' messages. The handshake runs through WebBrowser1.Tag: it is set to "Loading" here, and the
    ''' DocumentCompleted handler changes it to "Loaded". Tag is then cleared, so later
    ''' DocumentCompleted events no longer change it.
    ''' </summary>
    Function BEKLE()
        WebBrowser1.Tag = "Loading"
        Do
            Application.DoEvents()
        Loop While WebBrowser1.Tag IsNot "Loaded"
        WebBrowser1.Tag = ""
        Return 1
    End Function

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        If WebBrowser1.Tag Is "Loading" Then WebBrowser1.Tag = "Loaded"
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Turns the user's backup name into a file-name-safe fragment by replacing each listed
    ''' character with an underscore. Example: "Yedek 1.5" becomes "Yedek_1_5". It also removes ~, ž
    ''' and Š, which Button3_Click uses as separators in the file name, so the user's text cannot
    ''' create extra fields.
    ''' </summary>
    Function Isim_Temizle(ByVal gelen As String)

        gelen = gelen.Replace(">", "_")
        gelen = gelen.Replace("<", "_")
        gelen = gelen.Replace(":", "_")
        gelen = gelen.Replace("\", "_")
        gelen = gelen.Replace("|", "_")
        gelen = gelen.Replace("/", "_")
        gelen = gelen.Replace("*", "_")
        gelen = gelen.Replace("~", "_")
        gelen = gelen.Replace(".", "_")
        gelen = gelen.Replace("@", "_")
        gelen = gelen.Replace("#", "_")
        gelen = gelen.Replace("÷", "_")
        gelen = gelen.Replace("$", "_")
        gelen = gelen.Replace("%", "_")
        gelen = gelen.Replace(" ", "_")
        gelen = gelen.Replace("!", "_")
        gelen = gelen.Replace("'", "_")
        gelen = gelen.Replace("Ä", "_")
        gelen = gelen.Replace("ž", "_")
        gelen = gelen.Replace("°", "_")
        gelen = gelen.Replace("Š", "_")
        Return gelen

    End Function

    ''' <summary>
    ''' Empties both work folders. blttampon must contain only the new database copy, because the
    ''' whole folder is zipped. blttampon2 holds the zip that gets uploaded.
    ''' </summary>
    Function Tamponlari_Temizle()

        For Each dosya In My.Computer.FileSystem.GetFiles(Kaynak_Yolu & "blttampon")
            My.Computer.FileSystem.DeleteFile(dosya)
        Next
        For Each dosya In My.Computer.FileSystem.GetFiles(Kaynak_Yolu & "blttampon2")
            My.Computer.FileSystem.DeleteFile(dosya)
        Next
        Return 1
    End Function

    Private Sub Form27_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        TextBox3.Text = ""
        TextBox3.Focus()
        ' Computed once per form. The same value is sent to the server in Form27_Shown and
        ' prefixes the backup file names in Button3_Click.
        HardDiskNo = HDNBUL()
        ExcelBekle.Visible = True
        ' Version tag appended to every backup name after the Š separator.
        Surum = "26"
    End Sub

    Private Sub Form27_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Buluta Yedekleme Islemlerini Gerceklestiremezsiniz.", vbOKOnly, "Internet Baglantisi Yok")
            Me.Dispose()
            Exit Sub
        End If
        ' Loads the server page, fills its hdno field and clicks its list button. The page stays
        ' loaded afterwards, because Button3_Click later reads tarih_saat from this same document.
        WebBrowser1.Navigate(Eski_Yedek_Bul_Adres)
        Dim Sonuc As String
        BEKLE()
        WebBrowser1.Document.GetElementById("hdno").SetAttribute("value", HardDiskNo)
        ' Read before the click. If the field already holds two or more characters, the polling
        ' loop below does not run.
        Sonuc = WebBrowser1.Document.GetElementById("sonuc").GetAttribute("value")
        WebBrowser1.Document.All.Item("liste_getir_buton").InvokeMember("click")
        ' A server that has not filled the result within 30 seconds counts as an error.
        Dim Son_Zaman As Date = Now.AddSeconds(30)
        ' Polls until the server writes at least two characters into sonuc. After 30 seconds,
        ' "HATA" is substituted, which ends the loop and takes the error path.
        While Len(Sonuc) < 2
            Sonuc = WebBrowser1.Document.GetElementById("sonuc").GetAttribute("value")
            If Len(Sonuc) < 2 And Now > Son_Zaman Then Sonuc = "HATA"
            Application.DoEvents()
        End While
        If Sonuc = "HATA" Then
            ExcelBekle.Visible = False
            MsgBox("          Daha Once Alinmis Bulut Yedekleriniz Incelenirken Bir Hata Olustu. Bulut Sunucusundan Kaynakli Gecici Bir Sorun Olabilir. Lutfen Daha Sonra Tekrar Deneyiniz.", vbOKOnly, "HATA OLUSTU")
            Me.Dispose()
            Exit Sub
        End If
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim Isim As String = Isim_Temizle(Trim(TextBox3.Text))

        If Isim.Length = 0 Then
            MsgBox("          Alinacak Olan Yedek Icin Bir Isim Belirtmemissiniz. Lutfen Yedeginizi Sonradan Taniyabilmeniz Icin Bir Isim Veriniz.", vbOKOnly, "Isim Yok")
            Exit Sub
        End If

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Buluta Yedekleme Islemini Gerceklestiremezsiniz.", vbOKOnly, "Internet Baglantisi Yok")
            Me.Dispose()
            Exit Sub
        End If

        Dim Yedek_Klasor As String
        Dim Database As String

        ' The server's date/time text becomes the first part of the backup file name. That is why
        ' it is rejected when it contains characters that are invalid in file names.
        Dim Tarih_Saat As String = WebBrowser1.Document.GetElementById("tarih_saat").GetAttribute("value")
        If Tarih_Saat IsNot Nothing AndAlso Tarih_Saat.IndexOfAny(System.IO.Path.GetInvalidFileNameChars()) > -1 Then
            MsgBox("          Bulut Sunucusundan Gelen Tarih Bilgisi Gecersiz. Bulut Sunucusundan Kaynakli Gecici Bir Sorun Olabilir. Lutfen Daha Sonra Tekrar Deneyiniz.", vbOKOnly, "HATA OLUSTU")
            Exit Sub
        End If

        ' Layout of the backup name. Example: Tarih_Saat "X", user name "My Backup" and Surum "26"
        ' give "XžMy_BackupŠ26". The database copy is then named HardDiskNo &
        ' "~XžMy_BackupŠ26.mdb".
        Isim = Tarih_Saat & "ž" & Isim & "Š" & Surum
        ' Cleared first so the archive built below contains only this database copy.
        Tamponlari_Temizle()
        Database = Kaynak_Yolu & "blttampon\" & HardDiskNo & "~" & Isim & ".mdb"
        Yedek_Klasor = Kaynak_Yolu & "blttampon2\" & HardDiskNo & "~" & Isim & ".zip"

        Try
            My.Computer.FileSystem.CopyFile(Kaynak_Yolu & "veritabani.MDB", Database, True)
        Catch ex As Exception
            MsgBox("          Veritabani Yolunuz Bulunamadi veya Veritabaniniz Kullanimda. Programi Farkli Bir Klasorde Calistiriyorsaniz, Klasor Isimlerini Degistirdiyseniz veya Veritabaniniz Uzerinde Su An Herhangi Bir Islem Yapiyorsaniz Bu Uyariyi Alabilirsiniz. Lutfen Islemlerinizi Sonlandiriniz veya Programi Kendi Klasorunde Calistiriniz. YEDEGINIZ BULUTA ALINAMIYOR.", vbOKOnly, "UYARI")
            Exit Sub
        End Try

        ' The archive is written to blttampon2, outside the folder being zipped, so it never
        ' includes itself. The zip name matches the .mdb name apart from the extension.
        ZipFile.CreateFromDirectory(Kaynak_Yolu & "blttampon\", Yedek_Klasor)

        ' showUI False: Mono's Visual Basic runtime fails in its own progress dialog.
        Try
            ' Sends the zip with empty credentials and a 1000 ms timeout. On failure, the buffers
            ' are emptied before the message is shown, so no copy of the database stays behind.
            My.Computer.Network.UploadFile(Yedek_Klasor, Hedef_Yolu, "", "", False, 1000)
        Catch ex As Exception
            Tamponlari_Temizle()
            MsgBox("          Yedeginiz Buluta Yuklenirken Bir Hata Olustu. Bulut Sunucusundan Kaynakli Gecici Bir Sorun Olabilir. Lutfen Daha Sonra Tekrar Deneyiniz.", vbOKOnly, "HATA OLUSTU")
            Exit Sub
        End Try
        ' The buffers are also emptied after a successful upload, leaving both work folders empty.
        Tamponlari_Temizle()
        MsgBox("Yedeginiz Buluta Basariyla Yuklenmistir.!")
        Me.Dispose()

    End Sub
End Class
