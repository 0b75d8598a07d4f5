Imports System.Management
Imports System.Net.NetworkInformation
Public Class Form1
    ''' <summary>
    ''' Address of the page that Acilis and Baglan load. Its elements are read and written by id
    ''' (kodu, program, macadres, tikla, hesap_varmi, aktifmi, mesaj, hata, kalan_gun, msc,
    ''' mesajsil, kay_cev and the registration fields), so those ids must match what the page
    ''' serves.
    ''' </summary>
    Dim Sayfa_Adresi As String = "http://kasifdata.yazilim.example/kontrol_panel.php"
    Public Program_Adi As String = "Kasif Kelebek"
    ''' <summary>
    ''' Filled by HDNBUL inside Acilis and Baglan. It is shown in TextBox1 and in the error dialogs,
    ''' including those in Button4_Click, which therefore needs one of those methods to have run
    ''' first.
    ''' </summary>
    Dim HardDiskNo As String
    ''' <summary>
    ''' Set to "E" or "H" by Acilis and Baglan. Button15_Click reads it: "E" only hides the license
    ''' panel, while any other value, including the initial Nothing, ends the application.
    ''' </summary>
    Dim lisans_ekrani_kapama As String

    ''' <summary>
    ''' Native export used by HDNBUL, which calls it before GetSerialNumber.
    ''' </summary>
    Declare Sub SetLicenseKey Lib "GetDiskSerial.dll" (ByVal RegCode As String)
    ''' <summary>
    ''' HDNBUL always asks for drive index 0.
    ''' </summary>
    Declare Function GetSerialNumber Lib "GetDiskSerial.dll" (ByVal DriveIndex As Byte) As String

    ''' <summary>
    ''' Shows the license panel by moving Panel3 to 177,46 rather than changing Visible. The
    ''' returned 1 is a dummy value that no caller uses.
    ''' </summary>
    Public Function Lisans_Ekrani_Getir()

        Panel3.Left = 177
        Panel3.Top = 46
        Return 1
    End Function
    ''' <summary>
    ''' Reverses Lisans_Ekrani_Getir by moving Panel3 to 1057,440.
    ''' </summary>
    Public Function Lisans_Ekrani_Kapat()

        Panel3.Left = 1057
        Panel3.Top = 440
        Return 1
    End Function
    ''' <summary>
    ''' Sets Tag to "Loading", then pumps the message loop until WebBrowser1_DocumentCompleted
    ''' writes "Loaded". It must be called right after Navigate. Clearing Tag afterwards lets the
    ''' next call start from a known state.
    ''' </summary>
    Public Function BEKLE()  'internet sayfası yüklenirken bekletiyor
        WebBrowser1.Tag = "Loading"
        Do
            Application.DoEvents()
        Loop While WebBrowser1.Tag IsNot "Loaded"
        WebBrowser1.Tag = ""
        Return 1
    End Function

    ''' <summary>
    ''' Returns the physical address of the first entry in GetAllNetworkInterfaces as hex digits
    ''' without separators. This value is sent in the "macadres" field.
    ''' </summary>
    Public Function getMacAddress() ' macadress geri dönderir
        Dim nics = NetworkInterface.GetAllNetworkInterfaces()
        Return nics(0).GetPhysicalAddress.ToString()
    End Function
    ''' <summary>
    ''' Sets the Tag value that BEKLE polls on.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        WebBrowser1.Tag = "Loaded"
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Chooses the disk identifier. It gathers WMI Win32_PhysicalMedia serials and takes one serial
    ''' from the native DLL for drive 0. It first prefers a WMI serial that, with "_" and "."
    ''' removed, contains the DLL serial. Failing that, it takes the first WMI serial longer than
    ''' the DLL serial. Otherwise it uses the DLL serial itself.
    ''' </summary>
    Public Function HDNBUL()

        Dim HDNSonuc, ZHDD As String
        ' Slots 1 to 50 are used, because filling starts at index 1. A 51st media object would be
        ' out of range.
        Dim XB(50) As String
        Dim I As Integer
        Dim SayacHDD As Integer
        Dim SerNo As String
        Dim searcher As ManagementObjectSearcher
        Dim m As ManagementObject
        Dim YEKSAN As Boolean
        Dim SHDDNO As String

        searcher = New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia")

        ' Every path below overwrites this initial value.
        HDNSonuc = "YOK"
        Dim reg_kod As String = "YOUR_LICENSE_KEY"
        ' The key must be set before GetSerialNumber runs.
        SetLicenseKey(reg_kod)
        SHDDNO = GetSerialNumber(0)

        SayacHDD = 0

        For Each m In searcher.[Get]()
            SayacHDD = SayacHDD + 1
            SerNo = m("SerialNumber")

            ' Len of Nothing is 0, so a missing SerialNumber also takes the "" branch.
            If Len(SerNo) > 0 Then
                XB(SayacHDD) = m("SerialNumber")
            Else
                XB(SayacHDD) = ""
            End If

        Next m

        YEKSAN = False
        For I = 1 To SayacHDD
            ' Example: the WMI value "WX_12.34" becomes "WX1234". If the DLL returned "1234",
            ' IndexOf finds it at 2, and the untouched "WX_12.34" is returned.
            ZHDD = XB(I).Replace("_", "")
            ZHDD = ZHDD.Replace(".", "")
            If ZHDD.IndexOf(SHDDNO) > -1 Then
                YEKSAN = True
                HDNSonuc = XB(I)
                Exit For
            End If
        Next
        If YEKSAN = False Then
            For I = 1 To SayacHDD
                ' Example: with a DLL serial "ABC" and XB(1)="", XB(2)="S12345", the first entry
                ' is skipped because it is not longer than 3 characters, and "S12345" is chosen.
                If Len(XB(I)) > Len(SHDDNO) Then
                    YEKSAN = True
                    HDNSonuc = XB(I)
                    Exit For
                End If
            Next
            If YEKSAN = False Then
                HDNSonuc = SHDDNO
            End If
        End If

        ' Only the result is trimmed. The comparisons above work on the untrimmed values.
        Return Trim(HDNSonuc)
    End Function
    ''' <summary>
    ''' Runs the startup license check. It resets the UI, shows the license panel, builds the disk
    ''' code and loads the page. It then fills in the request fields, clicks "tikla", and polls
    ''' until the server writes "hesap_varmi". Returns True only for "EE" with remaining days above
    ''' zero, or for an unrecognised code when the account is not suspended.
    ''' </summary>
    Public Function Acilis() As Boolean
        TextBox1.Text = ""
        TextBox1.Visible = False
        Panel5.Visible = False
        Panel1.Visible = False
        Label21.Visible = False
        ' Chr(13) breaks the label text onto two lines.
        Label22.Text = "YUKLENIYOR" & Chr(13) & "LUTFEN BEKLEYINIZ..."

        Lisans_Ekrani_Getir()
        HardDiskNo = HDNBUL()
        WebBrowser1.Navigate(Sayfa_Adresi)
        BEKLE()
        ' If the loaded page lacks one of these ids, GetElementById returns Nothing and the
        ' SetAttribute call throws.
        WebBrowser1.Document.GetElementById("kodu").SetAttribute("value", HardDiskNo)
        WebBrowser1.Document.GetElementById("program").SetAttribute("value", Program_Adi)
        WebBrowser1.Document.GetElementById("macadres").SetAttribute("value", getMacAddress())
        ' Clicking submits the request. The answer arrives in fields of the same document, so the
        ' code polls those fields instead of calling BEKLE again.
        WebBrowser1.Document.All.Item("tikla").InvokeMember("click")
        Dim aktifmi As String
        Dim hesap_varmi As String
        Dim hata_var As String

        ' A non-empty "hesap_varmi" is the only exit condition, so the other response fields are
        ' read only after it appears.
        Do
            hesap_varmi = WebBrowser1.Document.GetElementById("hesap_varmi").GetAttribute("value")
            Application.DoEvents()
        Loop While Len(hesap_varmi) <= 0
        aktifmi = WebBrowser1.Document.GetElementById("aktifmi").GetAttribute("value")
        Dim mesaj As String = WebBrowser1.Document.GetElementById("mesaj").GetAttribute("value")
        hata_var = WebBrowser1.Document.GetElementById("hata").GetAttribute("value")
        ' Assigning the attribute string to an Integer converts it implicitly. An empty or
        ' non-numeric "kalan_gun" throws InvalidCastException here, before any branch runs.
        Dim kalan_gunuz As Integer = WebBrowser1.Document.GetElementById("kalan_gun").GetAttribute("value")

        ' A non-empty error shows the disk code and then End terminates the process at once.
        If Len(hata_var) > 0 Then
            MsgBox("          BAĞLANTI KURULMAYA ÇALIŞILIRKEN HATA OLUŞTU. HATA DETAYLARI:" & Chr(13) & Chr(13) & hata_var & Chr(13) & Chr(13) & "          PROGRAMINIZ ŞİMDİ KAPANACAK, TEKRAR ÇALIŞTIRMAYI DENEYINIZ. HATA DEVAM EDERSE 0 850 000 00 00 NUMARALI MÜŞTERİ HİZMETLERİMİZİ ARAYINIZ." & Chr(13) & Chr(13) & "BİLGİSAYAR KODUNUZ : " & HardDiskNo, MsgBoxStyle.OkOnly, "Hata Oluştu")
            End
        End If

        ' On Yes, "msc" is set to "bekle" and "mesajsil" is clicked. The loop repeats only while
        ' "msc" differs from "bekle", so it ends as soon as the field holds that value again.
        If Len(mesaj) > 0 Then
            If MsgBox(mesaj & Chr(13) & Chr(13) & "          Mesaji Okuduysaniz, Tekrar Goruntulenmemesi Icin Silebilirsiniz. Mesajiniz Silinsin mi?", MsgBoxStyle.YesNo, "1 YENI MESAJINIZ VAR.!") = MsgBoxResult.Yes Then
                WebBrowser1.Document.GetElementById("msc").SetAttribute("value", "bekle")
                WebBrowser1.Document.GetElementById("mesajsil").InvokeMember("click")
                Dim mesaj_cevap As String
                Do
                    mesaj_cevap = WebBrowser1.Document.GetElementById("msc").GetAttribute("value")
                    Application.DoEvents()
                Loop While Trim(mesaj_cevap) <> "bekle"

            End If
        End If

        ' This check comes before the "hesap_varmi" branches, so a suspended account wins over any
        ' license state. Setting "H" makes Button15_Click end the application, and the license
        ' panel stays shown.
        If aktifmi = "H" Then '-------- HESABINIZ GEÇİCİ OLARAK Kİ KİLİTLENDİ NEDENİ
            Label22.Text = "-- HESABINIZ GECICI OLARAK DURDURULMUSTUR --" & Chr(13) & "0 850 000 00 00" & Chr(13) & "Numarali Musteri Hizmetlerimizi Arayiniz."
            lisans_ekrani_kapama = "H"

            TextBox1.Text = HardDiskNo
            TextBox1.Visible = True
            Label21.Visible = True
            Label68.Visible = True
            Label68.Text = "0"

            Return False
        End If
        ' The codes handled are "H" (shows the registration panel Panel5), "EE" (uses kalan_gunuz)
        ' and "EH". They are compared after Trim, while aktifmi is compared untrimmed.
        If Trim(hesap_varmi) = "H" Then 'kayıt yapılmamış ve lisans yok
            lisans_ekrani_kapama = "H"
            Label68.Text = "0"
            Panel5.Visible = True 'kayıt formunun açıldığı yer ve kayıt ekranının gözükmesi sağlanır.
            Return False
        ElseIf Trim(hesap_varmi) = "EE" Then



            ' At startup both "EE" branches close the panel, and only the return value differs.
            ' Example: kalan_gun "0" gives Label68 "0" and returns False, while "12" shows 12 and
            ' returns True.
            If kalan_gunuz <= 0 Then

                Label68.Visible = True
                Label68.Text = "0"
                Lisans_Ekrani_Kapat() 'lisans ekran kapatılır program devam eder
                Return False

            Else

                Label68.Visible = True
                Label68.Text = kalan_gunuz
                Lisans_Ekrani_Kapat() 'lisans ekran kapatılır program devam eder
                Return True

            End If

        ElseIf Trim(hesap_varmi) = "EH" Then 'lisans kaydı yapılmamış
            ' An unregistered license does not block startup here. The panel closes and only the
            ' result is False.
            Lisans_Ekrani_Kapat() 'lisans ekran kapatılır program devam eder
            Label68.Visible = True
            Label68.Text = "0"
            Return False

        End If
        ' Any other code returns True, but the license panel stays where Lisans_Ekrani_Getir put
        ' it and lisans_ekrani_kapama is left unchanged.
        Return True
    End Function

    ''' <summary>
    ''' Repeats the same request as Acilis, before Label25 opens Form22, but applies stricter
    ''' outcomes. An expired "EE" or an "EH" keeps the panel up with an explanation and sets "E", so
    ''' Button15 returns to the main form instead of exiting. Only "EE" with days above zero closes
    ''' the panel and returns True.
    ''' </summary>
    Public Function Baglan() As Boolean
        TextBox1.Text = ""
        TextBox1.Visible = False
        Panel5.Visible = False
        Panel1.Visible = False
        Label21.Visible = False
        Label22.Text = "YUKLENIYOR" & Chr(13) & "LUTFEN BEKLEYINIZ..."

        Lisans_Ekrani_Getir()
        HardDiskNo = HDNBUL()
        WebBrowser1.Navigate(Sayfa_Adresi)
        BEKLE()
        WebBrowser1.Document.GetElementById("kodu").SetAttribute("value", HardDiskNo)
        WebBrowser1.Document.GetElementById("program").SetAttribute("value", Program_Adi)
        WebBrowser1.Document.GetElementById("macadres").SetAttribute("value", getMacAddress())
        WebBrowser1.Document.All.Item("tikla").InvokeMember("click")
        Dim aktifmi As String
        Dim hesap_varmi As String
        Dim hata_var As String

        Do
            hesap_varmi = WebBrowser1.Document.GetElementById("hesap_varmi").GetAttribute("value")
            Application.DoEvents()
        Loop While Len(hesap_varmi) <= 0
        aktifmi = WebBrowser1.Document.GetElementById("aktifmi").GetAttribute("value")
        Dim mesaj As String = WebBrowser1.Document.GetElementById("mesaj").GetAttribute("value")
        hata_var = WebBrowser1.Document.GetElementById("hata").GetAttribute("value")
        Dim kalan_gunuz As Integer = WebBrowser1.Document.GetElementById("kalan_gun").GetAttribute("value")

        If Len(hata_var) > 0 Then
            MsgBox("          BAĞLANTI KURULMAYA ÇALIŞILIRKEN HATA OLUŞTU. HATA DETAYLARI:" & Chr(13) & Chr(13) & hata_var & Chr(13) & Chr(13) & "          PROGRAMINIZ ŞİMDİ KAPANACAK, TEKRAR ÇALIŞTIRMAYI DENEYINIZ. HATA DEVAM EDERSE 0 850 000 00 00 NUMARALI MÜŞTERİ HİZMETLERİMİZİ ARAYINIZ." & Chr(13) & Chr(13) & "BİLGİSAYAR KODUNUZ : " & HardDiskNo, MsgBoxStyle.OkOnly, "Hata Oluştu")
            End
        End If

        If Len(mesaj) > 0 Then
            If MsgBox(mesaj & Chr(13) & Chr(13) & "          Mesaji Okuduysaniz, Tekrar Goruntulenmemesi Icin Silebilirsiniz. Mesajiniz Silinsin mi?", MsgBoxStyle.YesNo, "1 YENI MESAJINIZ VAR.!") = MsgBoxResult.Yes Then
                WebBrowser1.Document.GetElementById("msc").SetAttribute("value", "bekle")
                WebBrowser1.Document.GetElementById("mesajsil").InvokeMember("click")
                Dim mesaj_cevap As String
                Do
                    mesaj_cevap = WebBrowser1.Document.GetElementById("msc").GetAttribute("value")
                    Application.DoEvents()
                Loop While Trim(mesaj_cevap) <> "bekle"

            End If
        End If

        ' Unlike Acilis, a suspended account here sets "E", so closing the panel keeps the program
        ' running.
        If aktifmi = "H" Then '-------- HESABINIZ GEÇİCİ OLARAK Kİ KİLİTLENDİ NEDENİ
            Label22.Text = "-- HESABINIZ GECICI OLARAK DURDURULMUSTUR --" & Chr(13) & "0 850 000 00 00" & Chr(13) & "Numarali Musteri Hizmetlerimizi Arayiniz."
            TextBox1.Text = HardDiskNo
            TextBox1.Visible = True
            Label21.Visible = True
            Label68.Text = "0"
            lisans_ekrani_kapama = "E"
            Return False
        End If
        ' With no account, the registration form is shown and "H" makes Button15 end the
        ' application.
        If Trim(hesap_varmi) = "H" Then 'kayıt yapılmamış ve lisans yok
            Panel5.Visible = True 'kayıt formunun açıldığı yer ve kayıt ekranının gözükmesi sağlanır.
            lisans_ekrani_kapama = "H"
            Return False
        ElseIf Trim(hesap_varmi) = "EE" Then
            ' Example: kalan_gun "-3" shows the license message and returns False. Kalan_gun "30"
            ' shows 30, closes the panel and returns True, and Label25_Click then opens Form22.
            If kalan_gunuz <= 0 Then
                Label22.Text = "-- LISANSINIZ YOK veya SURESI DOLMUS --" & Chr(13) & "Programin Liste ve Raporlama Bolumunu Kullanabilmek Icin Lisansinizin " &
                             "Olmasi Gerekmektedir.Lutfen 0 850 000 00 00" & Chr(13) & "Numarali Musteri Hizmetlerimizi Arayiniz."
                TextBox1.Text = HardDiskNo
                TextBox1.Visible = True
                Label21.Visible = True
                Label68.Text = "0"
                lisans_ekrani_kapama = "E"
                Return False

            Else

                Label68.Visible = True
                Label68.Text = kalan_gunuz

                Lisans_Ekrani_Kapat() 'lisans ekran kapatılır program devam eder

                Return True
            End If

        ElseIf Trim(hesap_varmi) = "EH" Then 'lisans kaydı yapılmamış
            ' Panel stays open with the message, and "E" lets Button15 simply hide it.
            Label22.Text = "Sistemde Kayitli Lisans Sureniz Yoktur. Lutfen 0 850 000 00 00 Numarali Musteri Hizmetlerimizi Arayarak Deneme Suresi Talebinde Bulununuz."
            Label68.Visible = True
            Label68.Text = "0"
            lisans_ekrani_kapama = "E"
            Return False

        End If
        Return True
    End Function

    ''' <summary>
    ''' Closes the license panel; see lisans_ekrani_kapama for which values keep the program
    ''' running.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If lisans_ekrani_kapama = "E" Then '---------- EĞER PROGRAMıIN ÇALIŞMA SÜRESI UZATILMAMIŞ İSE PROGRAM KAPATILIYOR
            Lisans_Ekrani_Kapat()
        Else
            End
        End If
    End Sub
    ''' <summary>
    ''' Explains the school code field of the registration form.
    ''' </summary>
    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click
        MsgBox("Okul Kodu, okulunuza verilmis olan ve sizin okulunuzu temsil eden koddur. Her okulun kendine ait bir okul kodu bulunmaktadir. Bu kodu, bagli " &
                           "oldugunuz Milli Egitim Mudurluklerinden ogrenebilirsiniz.", MsgBoxStyle.OkOnly, "BILGILENDIRME")
    End Sub

    ''' <summary>
    ''' Submits registration into the page already loaded by Acilis or Baglan. Fields are checked in
    ''' order, and the first failure shows a message and exits. The values are then written to the
    ''' page, "panelden_kayit" is clicked and "kay_cev" is polled. Only the expected reply token
    ''' keeps the program running.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        '----- KULLANICI KAYDINI TAMAMLA TIKLAMIŞ
        If Len(Trim(TextBox2.Text)) = 0 Then
            MsgBox("Okul Kodu Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub

        End If
        ' Example: "1234" (4 characters after Trim) is rejected, and "12345" passes on to the next
        ' check.
        If Len(Trim(TextBox2.Text)) < 5 Then

            MsgBox("Okul Kodu Bilgisini Eksik Girdiniz. Lütfen Okul Kodunuzu Kontrol Ediniz.", MsgBoxStyle.OkOnly, "Hatalı Bilgi")


            Exit Sub

        End If
        ' Runs after the length check, so only these exact repeated-digit codes are refused here.
        If Trim(TextBox2.Text) = "11111" Or Trim(TextBox2.Text) = "111111" Or Trim(TextBox2.Text) = "00000" Then

            MsgBox("Okul Kodu Bilgisini Hatalı Girdiniz. Lütfen Okul Kodunuzu Kontrol Ediniz.", MsgBoxStyle.OkOnly, "Hatalı Bilgi")

            Exit Sub

        End If
        If Len(Trim(TextBox3.Text)) = 0 Then
            MsgBox("Okul Adı Bilgisi Boş Bırakılamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        ' The school name must be at least 9 characters after trimming.
        If Len(Trim(TextBox3.Text)) < 9 Then
            MsgBox("Okul Adı Bilgisini Hatalı veya Eksik Girdiniz. Lütfen Okul Adınızı Kontrol Ediniz.", MsgBoxStyle.OkOnly, "Hatalı Bilgi")
            Exit Sub
        End If
        If Len(Trim(TextBox4.Text)) = 0 Then
            MsgBox("Okulun Bulundugu Il Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        If Len(Trim(TextBox5.Text)) = 0 Then
            MsgBox("Irtibat Telefonu Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        If Len(Trim(TextBox6.Text)) = 0 Then
            MsgBox("Kullanici Adi Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        If Len(Trim(TextBox7.Text)) = 0 Then
            MsgBox("Mail Adresi Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        If Len(Trim(TextBox8.Text)) = 0 Then
            MsgBox("Okul Muduru Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        If Len(Trim(TextBox9.Text)) = 0 Then
            MsgBox("Kullanici Telefonu Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If

        '-------------------------- LİSANS KAYİT İÇİN BİLGİLER
        Panel1.Visible = True
        '---------- LİSANS KAYIT BÖLÜMÜ
        WebBrowser1.Document.GetElementById("okul_kod").SetAttribute("value", Trim(TextBox2.Text))
        WebBrowser1.Document.GetElementById("okul_adi").SetAttribute("value", Trim(TextBox3.Text))
        WebBrowser1.Document.GetElementById("ili").SetAttribute("value", Trim(TextBox4.Text))
        WebBrowser1.Document.GetElementById("telefon").SetAttribute("value", Trim(TextBox5.Text))
        WebBrowser1.Document.GetElementById("yetkili_adi").SetAttribute("value", Trim(TextBox6.Text))
        WebBrowser1.Document.GetElementById("maili").SetAttribute("value", Trim(TextBox7.Text))
        WebBrowser1.Document.GetElementById("mudur").SetAttribute("value", Trim(TextBox8.Text))
        WebBrowser1.Document.GetElementById("macadres").SetAttribute("value", getMacAddress())
        WebBrowser1.Document.GetElementById("med").SetAttribute("value", "YOUR_APP_SECRET")
        WebBrowser1.Document.GetElementById("telefon_kullanici").SetAttribute("value", Trim(TextBox9.Text))

        ' The reply is written to "kay_cev" in the same document, so polling replaces any
        ' page-load wait.
        WebBrowser1.Document.All.Item("panelden_kayit").InvokeMember("click")
        Dim cevap As String
        Do
            cevap = WebBrowser1.Document.GetElementById("kay_cev").GetAttribute("value")
            Application.DoEvents()
        Loop While Len(cevap) <= 0

        If Trim(cevap) = "HATA" Then
            MsgBox("Kullanıcı Kaydınız Gerçekleştirilirken Bir Hata Oluştu. Lütfen Daha Sonra Tekrar Deneyiniz. Sorun Devam Ederse 0 850 000 00 00 Nolu Müşteri Hizmetlerimizi Arayınız." & Chr(13) & Chr(13) & "Bilgisayar Kodunuz : " & HardDiskNo, MsgBoxStyle.OkOnly, "HATA")
            End
        End If

        ' The loop above exits only once the length is above zero, so this fires only for a reply
        ' made entirely of spaces.
        If Len(Trim(cevap)) = 0 Then
            MsgBox("Kullanıcı Kaydınız Gerçekleştirilirken Bir Hata Oluştu. Lütfen Daha Sonra Tekrar Deneyiniz. Sorun Devam Ederse 0 850 000 00 00 Nolu Müşteri Hizmetlerimizi Arayınız." & Chr(13) & Chr(13) & "Bilgisayar Kodunuz : " & HardDiskNo, MsgBoxStyle.OkOnly, "HATA")
            End
        End If

        ' Any reply other than the exact token ends the process. Because of that, the check below
        ' is reached only on a match.
        If Trim(cevap) <> "Mcf8Lhv4" Then
            MsgBox("Kullanıcı Kaydınız Gerçekleştirilirken Bir Hata Oluştu. Lütfen Daha Sonra Tekrar Deneyiniz. Sorun Devam Ederse 0 850 000 00 00 Nolu Müşteri Hizmetlerimizi Arayınız. Hata Açıklaması : " & cevap & Chr(13) & Chr(13) & "Bilgisayar Kodunuz : " & HardDiskNo, MsgBoxStyle.OkOnly, "HATA")
            End
        End If
        ' Success hides the registration form, shows the disk code and closes the license panel.
        If Trim(cevap) = "Mcf8Lhv4" Then
            Panel5.Visible = False
            TextBox1.Text = HardDiskNo
            TextBox1.Visible = True
            Label22.Text = ""
            Label21.Visible = True
            Label68.Text = "0"
            Lisans_Ekrani_Kapat()
        End If

    End Sub

    ''' <summary>
    ''' Fills the local data set first, then refuses to run without a network connection. Acilis
    ''' runs synchronously, pumping messages inside its loops, and ExcelBekle is hidden only after
    ''' it returns.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Kullanici_bilgileriTableAdapter.Fill(VeritabaniDataSet.kullanici_bilgileri)
        If My.Computer.Network.IsAvailable = False Then
            '--------- eğer kullanıcı internete bağlı değilse program içinde lisans kontrolü yapılmaz program kapatılır.
            ExcelBekle.Visible = False
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Programin Calistirilip Lisans Kontrolunuzun Yapilabilmesi Icin Bilgisayarinizda Internet Baglantisi Bulunmalidir. " &
                       "Lutfen Internet Baglantinizi Saglayip Programi Tekrar Calistiriniz.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
            End
        End If

        ' The Boolean result is not used. What the user sees depends on the panel and label state
        ' that Acilis leaves behind.
        Acilis() 'bağlantı varsa program açılır ve lisans kontrolü yapılır program çalışır
        ExcelBekle.Visible = False
    End Sub

    Private Sub Label32_Click(sender As Object, e As EventArgs) Handles Label32.Click

        ''----------------------------- İNTERNET SİTESİ AÇILIR SİTEMİZ
        Dim Link As String
        Link = "https://www.yazilim.example/"
        ' Exceptions from Process.Start are swallowed, so a failure to open the link has no
        ' visible effect.
        Try
            System.Diagnostics.Process.Start(Link)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Ends the application immediately.
    ''' </summary>
    Private Sub Label31_Click(sender As Object, e As EventArgs) Handles Label31.Click
        End
    End Sub

    Private Sub Label30_Click(sender As Object, e As EventArgs) Handles Label30.Click
        '--------------- VİDEO BÖLÜMÜ
        Dim Link As String
        Link = "http://www.yazilim.example/videolar/kelebek/01_Giris.mp4"
        Try
            System.Diagnostics.Process.Start(Link)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' Opens the default instance of each form modally; this and the following handlers run no
        ' license check.
        Form2.ShowDialog()
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Form3.ShowDialog()
    End Sub
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Form4.ShowDialog()
    End Sub
    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        Form5.ShowDialog()
    End Sub
    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        Form10.ShowDialog()
    End Sub
    Private Sub Label23_Click(sender As Object, e As EventArgs) Handles Label23.Click
        Form16.ShowDialog()
    End Sub

    Private Sub Label24_Click(sender As Object, e As EventArgs) Handles Label24.Click
        Form20.ShowDialog()
    End Sub

    ''' <summary>
    ''' Unlike the other menu labels, this one requires a network connection and a successful Baglan
    ''' before Form22 opens.
    ''' </summary>
    Private Sub Label25_Click(sender As Object, e As EventArgs) Handles Label25.Click

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Lisans Kontrolunuz Icin Bilgisayarinizda Internet Baglantisi Bulunmalidir. " &
                       "Lutfen Internet Baglantinizi Saglayip Programi Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
            Exit Sub

        End If
        ' A False result leaves the license panel showing the reason Baglan set.
        If Baglan() = False Then Exit Sub

        Form22.ShowDialog()
    End Sub
    Private Sub Label26_Click(sender As Object, e As EventArgs) Handles Label26.Click
        Form27.ShowDialog()
    End Sub

    Private Sub Label27_Click(sender As Object, e As EventArgs) Handles Label27.Click
        Form28.ShowDialog()
    End Sub

    Private Sub Label28_Click(sender As Object, e As EventArgs) Handles Label28.Click
        Form29.ShowDialog()
    End Sub

    Private Sub Label29_Click(sender As Object, e As EventArgs) Handles Label29.Click
        Form30.ShowDialog()
    End Sub

    Private Sub Label34_Click(sender As Object, e As EventArgs) Handles Label34.Click
        Form35.ShowDialog()
    End Sub

    Private Sub Label33_Click(sender As Object, e As EventArgs) Handles Label33.Click
        Form36.ShowDialog()
    End Sub
End Class
