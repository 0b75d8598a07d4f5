''' <summary>
''' The stand-in licence and backup server (stubs/Server, Server.exe beside the tests) as a child
''' process on a free loopback port, keeping what it stores in a fresh folder, with the program
''' pointed at it: http_proxy and MONO_BROWSER_ENGINE=webkit as the README's start sets them. Mono
''' reads http_proxy once per process, so each new server is also made the default proxy.
''' Dispose stops the server and deletes its folder.
''' </summary>
Public NotInheritable Class Sunucu
    Implements IDisposable

    Public ReadOnly Klasor As String
    Private ReadOnly islem As Process

    Public Sub New()
        Dim bos As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        bos.Start()
        Dim port = CType(bos.LocalEndpoint, Net.IPEndPoint).Port
        bos.Stop()
        Klasor = IO.Path.Combine(IO.Path.GetTempPath(), "ortaksinav-sunucu-" & Guid.NewGuid().ToString("N"))
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Server.exe")
        islem = New Process With {.StartInfo = New ProcessStartInfo("mono", """" & exe & """ " & port & " """ & Klasor & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}}
        Dim hazir As New Threading.ManualResetEvent(False)
        AddHandler islem.OutputDataReceived, Sub(s, e) If e.Data IsNot Nothing AndAlso e.Data.StartsWith("Listening") Then hazir.Set()
        islem.Start()
        islem.BeginOutputReadLine()
        If Not hazir.WaitOne(20000) Then
            Dispose()
            Throw New InvalidOperationException("The stand-in server did not start: " & exe)
        End If
        Dim adres = "http://127.0.0.1:" & port
        Environment.SetEnvironmentVariable("http_proxy", adres)
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy(adres)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not islem.HasExited Then islem.Kill()
        islem.WaitForExit()
        islem.Dispose()
        If IO.Directory.Exists(Klasor) Then IO.Directory.Delete(Klasor, True)
    End Sub
End Class

''' <summary>
''' A backup server that answers every page but leaves the result of a click empty, as a server
''' that errors out does: a loopback HttpListener in the test process, made the program's proxy.
''' With Dosya set, the list click answers that one backup, so only the delete stays unanswered.
''' </summary>
Public NotInheritable Class CevapsizSunucu
    Implements IDisposable

    Public Dosya As String = ""
    Private ReadOnly dinleyici As New Net.HttpListener

    Public Sub New()
        Dim bos As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        bos.Start()
        Dim port = CType(bos.LocalEndpoint, Net.IPEndPoint).Port
        bos.Stop()
        dinleyici.Prefixes.Add("http://*:" & port & "/")
        dinleyici.Start()
        Dim dinle As New Threading.Thread(AddressOf Cevapla) With {.IsBackground = True}
        dinle.Start()
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & port)
    End Sub

    Private Sub Cevapla()
        Try
            Do
                Dim istek = dinleyici.GetContext()
                Dim liste = New IO.StreamReader(istek.Request.InputStream).ReadToEnd().Contains("liste_getir_buton") AndAlso Dosya <> ""
                Dim degerler As New Dictionary(Of String, String) From {{"sonuc", If(liste, "BASARILI", "")}, {"dosyalar", If(liste, Dosya, "")}, {"dosyalar_full", If(liste, "hd/" & Dosya, "")}}
                Dim sayfa As New Text.StringBuilder("<html><body><form method=""post"" action=""" & istek.Request.Url.AbsolutePath & """>")
                For Each ad In {"hdno", "sonuc", "dosyalar", "dosyalar_full", "tarih_saat", "silinecek_yol", "sonuc_silme"}
                    sayfa.Append("<input type=""text"" id=""" & ad & """ name=""" & ad & """ value=""" & If(degerler.ContainsKey(ad), degerler(ad), "") & """>")
                Next
                For Each ad In {"liste_getir_buton", "sil_buton"}
                    sayfa.Append("<input type=""submit"" id=""" & ad & """ name=""" & ad & """ value=""" & ad & """>")
                Next
                Dim veri = Text.Encoding.UTF8.GetBytes(sayfa.Append("</form></body></html>").ToString())
                istek.Response.ContentType = "text/html; charset=utf-8"
                istek.Response.OutputStream.Write(veri, 0, veri.Length)
                istek.Response.Close()
            Loop
        Catch ex As Net.HttpListenerException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dinleyici.Close()
    End Sub
End Class
