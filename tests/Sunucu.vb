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
