Imports System.Management

Public Class Form17
    ' --------------------------------------------------------------------------
    ' Set the license Key in the DLL
    ' --------------------------------------------------------------------------
    Declare Ansi Sub SetLicenseKey Lib "GetDiskSerial.dll" _
          Alias "SetLicenseKey" (ByVal RegCode As String)

    ' --------------------------------------------------------------------------
    ' GetSerialNumber returns the Serial Number of the First Disk of the system
    ' --------------------------------------------------------------------------
    Declare Ansi Function GetSerialNumber Lib "GetDiskSerial.dll" (ByVal DriveIndex As Byte) As String

    ''' <summary>
    ''' Picks one disk serial string: the DLL's serial for drive 0 is compared with each serial WMI
    ''' reports, and a WMI entry wins when it contains the DLL value once underscores and dots are
    ''' removed. For example, WMI "AB_12.34" stripped to "AB1234" contains DLL "1234", so "AB_12.34"
    ''' is returned unstripped.
    ''' </summary>
    Function HDNBUL()

        Dim Number As Integer
        Dim Drive As Boolean
        Dim Sid As String
        Dim x As String
        Dim i As Integer
        ' Filled from index 1 upward, so index 0 is never used.
        Dim strTemp(50) As String
        Dim Result, S1 As String

        Dim moSearcher As New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia")

        '----------------------------------------------------------------------
        ' Set Default Result value
        '----------------------------------------------------------------------
        Result = "YOK"


        Dim moItem As ManagementObject

        Dim Lic As String

        Lic = "YOUR-LICENSE-KEY" ' Your own one

        ' --------------------------------------------------------------------------
        ' Set Your Own Commercial License Key
        ' --------------------------------------------------------------------------
        SetLicenseKey(Lic)
        ' --------------------------------------------------------------------------
        ' Make read S/N From your hardware
        ' --------------------------------------------------------------------------
        S1 = GetSerialNumber(0)

        ' Number counts the WMI media, so it ends as the count of filled slots.
        Number = 0
        For Each moItem In moSearcher.Get
            Number = Number + 1
            ' A missing serial makes Len return 0, so that slot holds an empty string instead of
            ' nothing.
            x = moItem("SerialNumber")
            If Len(x) > 0 Then
                strTemp(Number) = moItem("SerialNumber")
            Else
                strTemp(Number) = ""
            End If
        Next
        Drive = False

        For i = 1 To Number
            Sid = strTemp(i).Replace("_", "")
            Sid = Sid.Replace(".", "")
            If Sid.IndexOf(S1) > -1 Then
                Drive = True
                Result = strTemp(i)
                Exit For
            End If
        Next

        ' If no WMI serial contains the DLL value, take the first one longer than it, otherwise
        ' the DLL value itself.
        If Drive = False Then
            For i = 1 To Number
                If Len(strTemp(i)) > Len(S1) Then
                    Drive = True
                    Result = strTemp(i)
                    Exit For
                End If
            Next i
            If Drive = False Then
                Result = S1
            End If
        End If

        Return Trim(Result)

    End Function
    Private Sub Form17_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        ' The hardware string is wrapped by the stored Sis11 and Sis12 numbers, and Button1_Click
        ' reads the first and last four characters back as those numbers.
        TextBox2.Text = GetSetting("Clsm", "ClsNo", "Sis11", "") & HDNBUL() & GetSetting("Clsm", "ClsNo", "Sis12", "")

    End Sub

    ''' <summary>
    ''' Expected key layout, traced from the substrings: three digits giving a width, then the check
    ''' number, then a field of that width, then two trailing characters that are ignored.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click


        Dim Ssayi, Ksayi As Integer
        Dim Sayi As String
        Dim b1, b2, Gunlimit As Integer
        Dim a1 As String


        If Len(Trim(TextBox1.Text)) < 7 Then MsgBox("Eksik veya Yanlis Bir Lisans Kodu Girdiniz", MsgBoxStyle.OkOnly, "Hata") : Exit Sub
        ' A non-numeric piece or an out-of-range substring throws here and gets the same message
        ' as a too-short key.
        Try
            Ssayi = TextBox2.Text.Substring(0, 4)
            Ksayi = TextBox2.Text.Substring(TextBox2.Text.Length - 4, 4)
            ' With prefix 1300 and suffix 3000, (4337)/2 = 2168.5, Int gives 2168, and times 3
            ' gives 6504.
            a1 = Int((Ssayi + Ksayi + 37) / 2) * 3
            b1 = Trim(TextBox1.Text).Substring(0, 3)
            ' b1 is the width from the first three digits, and b2 is the b1-character field ending
            ' two characters before the end.
            b2 = Trim(TextBox1.Text).Substring(Len(Trim(TextBox1.Text)) - b1 - 2, b1)
            ' Drops the width digits and the two trailing characters, then the b2 field, leaving
            ' the check number.
            Sayi = Trim(TextBox1.Text).Substring(3, Len(Trim(TextBox1.Text)) - 5)
            Sayi = Sayi.Substring(0, Len(Sayi) - b1)
        Catch ex As Exception
            MsgBox("Eksik veya Yanlis Bir Lisans Kodu Girdiniz", MsgBoxStyle.OkOnly, "Hata")
            Exit Sub
        End Try

        ' a1 is a String, so the comparison is textual, and a check number with leading zeros
        ' fails.
        If Trim(Sayi) = Trim(a1) Then
            Dim gun, ay, yıl1 As Integer

            gun = Today.Date.Day
            ay = Today.Date.Month
            yıl1 = Today.Date.Year

            ' The activation date is stored scaled: day times 7, month times 13, year times 3.
            gun = gun * 7
            ay = ay * 13
            yıl1 = yıl1 * 3

            SaveSetting("Clsm", "ClsNo", "Sis2", "23900")
            SaveSetting("Clsm", "ClsNo", "Sis3", gun)
            SaveSetting("Clsm", "ClsNo", "Sis4", ay)
            SaveSetting("Clsm", "ClsNo", "Sis5", yıl1)

            ' The granted days are stored times 15, and the message divides by 15 to show b2 days.
            Gunlimit = b2 * 15

            SaveSetting("Clsm", "ClsNo", "Sis6", Gunlimit)
            SaveSetting("Clsm", "ClsNo", "Sis7", "98701")
            Dim a As New Random
            Dim b, c As Integer
            ' Random.Next excludes the upper bound, so both values have four digits, matching the
            ' four characters read back; new values change the code shown on the next load.
            b = a.Next(1200, 1600)
            c = a.Next(2500, 5700)
            SaveSetting("Clsm", "ClsNo", "Sis11", b.ToString)
            SaveSetting("Clsm", "ClsNo", "Sis12", c.ToString)
            Form1.Kurulum_bilgiTableAdapter.guncelle("1", 1)
            MsgBox("          TEBRIKLER.. Kasif Kelebek Programinizin " & Gunlimit / 15 & " Gunluk Lisanslama Islemi Basariyla Tamamlandi. Programiniz Simdi Kapanacak. Programi Tekrar Actiginizda, Program " & Gunlimit / 15 & " Gun Sureyle Kaldigi Yerden Calismaya Devam Edecektir." & vbCr & vbCr & "          Programin Lisansini Satin Aldiginiz Icin TESEKKUR EDERIZ.!", MsgBoxStyle.OkOnly, "Lisanslama Basarili")

            End
        Else
            MsgBox("Eksik veya Yanlis Bir Lisans Kodu Girdiniz", MsgBoxStyle.OkOnly, "Hata")
            Exit Sub
        End If

    End Sub
End Class
