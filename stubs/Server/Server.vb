' Stand-in for the licence server and the backup server that Form1, Form27 and Form28 name. The
' program reaches it with http_proxy=http://127.0.0.1:PORT; it answers by path, whatever the host.
' Its pages carry in one form every element id the forms use. The licence side keeps accounts and
' never grants a licence. Start: mono Server.exe PORT FOLDER (accounts and backups are kept in FOLDER).
Imports System.IO
Imports System.Net
Imports System.Text

Module Server

    Private ReadOnly LicenceFields As String() = {"kodu", "program", "macadres", "hesap_varmi", "aktifmi", "kalan_gun", "hata", "mesaj", "msc", "okul_kod", "okul_adi", "ili", "telefon", "yetkili_adi", "maili", "mudur", "med", "telefon_kullanici", "kay_cev"}
    Private ReadOnly LicenceButtons As String() = {"tikla", "mesajsil", "panelden_kayit"}
    Private ReadOnly AccountFields As String() = {"kodu", "okul_kod", "okul_adi", "ili", "telefon", "yetkili_adi", "maili", "mudur", "macadres", "med", "telefon_kullanici"}
    Private ReadOnly BackupFields As String() = {"hdno", "sonuc", "dosyalar", "dosyalar_full", "tarih_saat", "silinecek_yol", "sonuc_silme"}
    Private ReadOnly BackupButtons As String() = {"liste_getir_buton", "sil_buton"}
    Private Folder As String
    Private Backups As String

    Sub Main(args As String())
        Folder = Path.GetFullPath(args(1))
        Backups = Path.Combine(Folder, "yedekler")
        Directory.CreateDirectory(Backups)
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://*:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Listening on port " & args(0) & ", keeping " & Folder)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Answer(context.Request, context.Response)
            Catch ex As Exception
                Console.WriteLine(ex)
                context.Response.StatusCode = 500
            End Try
            context.Response.Close()
        Loop
    End Sub

    Private Sub Answer(request As HttpListenerRequest, response As HttpListenerResponse)
        Dim address As String = Uri.UnescapeDataString(request.Url.AbsolutePath)
        Console.WriteLine(request.HttpMethod & " " & address)
        If address.EndsWith("/kontrol_panel.php") Then
            Send(response, Page(address, LicenceFields, LicenceButtons, Licence(Posted(request))))
        ElseIf address.EndsWith("/yedek_al_kelebek.php") Then
            Send(response, Page(address, BackupFields, BackupButtons, Backup(Posted(request))))
        ElseIf address.EndsWith("/yukle_kelebek.php") Then
            Upload(request)
            Send(response, "OK")
        ElseIf address.StartsWith("/yedekler/kelebek/") AndAlso File.Exists(BackupPath(address.Substring(18))) Then
            Send(response, File.ReadAllBytes(BackupPath(address.Substring(18))), "application/zip")
        Else
            response.StatusCode = 404
        End If
    End Sub

    ' A click on tikla tells whether kodu has an account ("EH": an account without a licence, "H": none);
    ' a click on panelden_kayit with every field filled opens an account.
    Private Function Licence(values As Dictionary(Of String, String)) As Dictionary(Of String, String)
        Dim accounts As String = Path.Combine(Folder, "hesaplar.txt")
        Dim kodu As String = Value(values, "kodu")
        If values.ContainsKey("tikla") Then
            Dim known As Boolean = File.Exists(accounts) AndAlso File.ReadLines(accounts).Any(Function(line) line.Split(vbTab)(0) = kodu)
            values("hesap_varmi") = If(known, "EH", "H")
            values("aktifmi") = "E"
            values("kalan_gun") = "0"
            values("hata") = ""
            values("mesaj") = ""
        ElseIf values.ContainsKey("panelden_kayit") Then
            Dim account As String() = AccountFields.Select(Function(name) Value(values, name).Replace(vbTab, " ")).ToArray()
            ' The MAC address is the machine's, not a field of the form: a loopback-only machine sends none.
            If AccountFields.Where(Function(name) name <> "macadres").Any(Function(name) Value(values, name).Trim() = "") Then
                values("kay_cev") = "HATA"
            Else
                File.AppendAllText(accounts, String.Join(vbTab, account) & vbLf)
                values("kay_cev") = "Mcf8Lhv4"
            End If
        End If
        Return values
    End Function

    ' Backups are kept as yedekler/HDNO/NAME, from the uploaded file HDNO~NAME.
    Private Function Backup(values As Dictionary(Of String, String)) As Dictionary(Of String, String)
        values("tarih_saat") = DateTime.Now.ToString("yyyyÄMMÄddžHH°mm°ss", Globalization.CultureInfo.InvariantCulture)
        If values.ContainsKey("liste_getir_buton") Then
            Dim hdno As String = Value(values, "hdno")
            Dim names As String() = {}
            If hdno <> "" AndAlso Directory.Exists(BackupPath(hdno)) Then names = Directory.GetFiles(BackupPath(hdno)).Select(Function(name) Path.GetFileName(name)).OrderBy(Function(name) name).ToArray()
            values("sonuc") = If(names.Length > 0, "BASARILI", "DOSYAYOK")
            values("dosyalar") = String.Join("|", names)
            values("dosyalar_full") = String.Join("|", names.Select(Function(name) hdno & "/" & name))
        ElseIf values.ContainsKey("sil_buton") Then
            Dim target As String = BackupPath(Value(values, "silinecek_yol"))
            If File.Exists(target) Then
                File.Delete(target)
                values("sonuc_silme") = "BASARILI"
            Else
                values("sonuc_silme") = "DOSYAYOK"
            End If
        End If
        Return values
    End Function

    ' Stores the file that WebClient.UploadFile posts as multipart/form-data.
    Private Sub Upload(request As HttpListenerRequest)
        Dim boundary As Byte() = Encoding.ASCII.GetBytes(vbCrLf & "--" & request.ContentType.Split("="c).Last().Trim(""""c))
        Dim body As Byte()
        Using copy As New MemoryStream
            request.InputStream.CopyTo(copy)
            body = copy.ToArray()
        End Using
        Dim headerEnd As Integer = Find(body, Encoding.ASCII.GetBytes(vbCrLf & vbCrLf), 0) + 4
        Dim header As String = Encoding.UTF8.GetString(body, 0, headerEnd)
        Dim name As String = Path.GetFileName(header.Substring(header.IndexOf("filename=""") + 10).Split(""""c)(0))
        Dim target As String = BackupPath(name.Substring(0, name.IndexOf("~")) & "/" & name.Substring(name.IndexOf("~") + 1))
        Directory.CreateDirectory(Path.GetDirectoryName(target))
        File.WriteAllBytes(target, body.Skip(headerEnd).Take(Find(body, boundary, headerEnd) - headerEnd).ToArray())
    End Sub

    Private Function Find(data As Byte(), part As Byte(), start As Integer) As Integer
        For i As Integer = start To data.Length - part.Length
            Dim matched As Integer = 0
            Do While matched < part.Length AndAlso data(i + matched) = part(matched)
                matched += 1
            Loop
            If matched = part.Length Then Return i
        Next
        Return -1
    End Function

    ' A path under the backups folder; none outside it.
    Private Function BackupPath(relative As String) As String
        Dim full As String = Path.GetFullPath(Path.Combine(Backups, relative))
        If Not full.StartsWith(Backups & Path.DirectorySeparatorChar) Then Throw New ArgumentException("Outside the backups: " & relative)
        Return full
    End Function

    Private Function Posted(request As HttpListenerRequest) As Dictionary(Of String, String)
        Dim values As New Dictionary(Of String, String)
        If request.HttpMethod <> "POST" Then Return values
        Using reader As New StreamReader(request.InputStream, Encoding.UTF8)
            For Each pair As String In reader.ReadToEnd().Split("&"c).Where(Function(text) text <> "")
                Dim parts As String() = pair.Split("="c)
                values(WebUtility.UrlDecode(parts(0))) = WebUtility.UrlDecode(If(parts.Length > 1, parts(1), ""))
            Next
        End Using
        Return values
    End Function

    Private Function Value(values As Dictionary(Of String, String), name As String) As String
        Return If(values.ContainsKey(name), values(name), "")
    End Function

    Private Function Page(address As String, fields As String(), buttons As String(), values As Dictionary(Of String, String)) As String
        Dim html As New StringBuilder("<html><head><meta charset=""utf-8""></head><body><form method=""post"" action=""" & WebUtility.HtmlEncode(address) & """>" & vbLf)
        For Each name As String In fields
            html.AppendLine("<input type=""text"" id=""" & name & """ name=""" & name & """ value=""" & WebUtility.HtmlEncode(Value(values, name)) & """>")
        Next
        For Each name As String In buttons
            html.AppendLine("<input type=""submit"" id=""" & name & """ name=""" & name & """ value=""" & name & """>")
        Next
        Return html.Append("</form></body></html>").ToString()
    End Function

    Private Sub Send(response As HttpListenerResponse, text As String)
        Send(response, Encoding.UTF8.GetBytes(text), "text/html; charset=utf-8")
    End Sub

    Private Sub Send(response As HttpListenerResponse, data As Byte(), contentType As String)
        response.ContentType = contentType
        response.OutputStream.Write(data, 0, data.Length)
    End Sub

End Module
