''' <summary>
''' What every test works in: a fresh folder as current directory, holding a fresh database made
''' from the schema and the folders the program writes to, and the rows the test puts in or reads.
''' The forms' default instances are reset, so each test opens them as the program would.
''' </summary>
Public NotInheritable Class Ortam
    Implements IDisposable

    Public ReadOnly Klasor As String
    Private ReadOnly eskiKlasor As String

    Public Sub New()
        eskiKlasor = Environment.CurrentDirectory
        Klasor = IO.Path.Combine(IO.Path.GetTempPath(), "ortaksinav-test-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Klasor)
        For Each alt In {"Tampon", "blttampon", "blttampon2"}
            IO.Directory.CreateDirectory(IO.Path.Combine(Klasor, alt))
        Next
        Environment.CurrentDirectory = Klasor
        VeritabaniYap("veritabani.MDB")
    End Sub

    ''' <summary>Makes a database file from veritabani.sql, which the build puts beside the program.</summary>
    Public Shared Sub VeritabaniYap(ByVal dosya As String)
        Dim sema = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "veritabani.sql"))
        For Each komut In sema.Split(";"c).Where(Function(k) k.Trim().Length > 0)
            Calistir(dosya, komut)
        Next
    End Sub

    Private Shared Function Baglanti(ByVal dosya As String) As Odbc.OdbcConnection
        Dim b As New Odbc.OdbcConnection("Driver=SQLite3;Database=" & dosya)
        b.Open()
        Return b
    End Function

    ''' <summary>Runs SQL with ? parameters on a database file of the current folder.</summary>
    Public Shared Sub Calistir(ByVal dosya As String, ByVal sql As String, ParamArray degerler() As Object)
        Using b = Baglanti(dosya), k As New Odbc.OdbcCommand(sql, b)
            For Each d In degerler
                k.Parameters.AddWithValue("?", d)
            Next
            k.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Yaz(ByVal sql As String, ParamArray degerler() As Object)
        Calistir("veritabani.MDB", sql, degerler)
    End Sub

    ''' <summary>The rows a query answers, each as its values joined with "|".</summary>
    Public Function Oku(ByVal sql As String) As List(Of String)
        Dim satirlar As New List(Of String)
        Using b = Baglanti("veritabani.MDB"), k As New Odbc.OdbcCommand(sql, b), r = k.ExecuteReader()
            While r.Read()
                Dim alanlar(r.FieldCount - 1) As Object
                r.GetValues(alanlar)
                satirlar.Add(String.Join("|", alanlar.Select(Function(a) Convert.ToString(a))))
            End While
        End Using
        Return satirlar
    End Function

    ''' <summary>The open default instances of the forms are disposed, so the next use makes them anew.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dim formlar = OrtakSinav.My.MyProject.Forms
        For Each ozellik In formlar.GetType().GetProperties()
            Dim alan = formlar.GetType().GetField("m_" & ozellik.Name, Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If alan IsNot Nothing AndAlso alan.GetValue(formlar) IsNot Nothing Then ozellik.SetValue(formlar, Nothing)
        Next
        Environment.CurrentDirectory = eskiKlasor
        Try
            IO.Directory.Delete(Klasor, True)
        Catch ex As IO.IOException
        End Try
    End Sub
End Class

''' <summary>
''' Answers the message boxes the forms show: a Forms timer, ticking inside the box's own modal
''' loop, records each box's text and presses the next wanted button ("OK" when none is left).
''' </summary>
Public NotInheritable Class Mesajlar
    Implements IDisposable

    Public ReadOnly Metinler As New List(Of String)
    Private ReadOnly cevaplar As Queue(Of String)
    Private WithEvents saat As New Timer With {.Interval = 30}

    Public Sub New(ParamArray cevap() As String)
        cevaplar = New Queue(Of String)(cevap)
        saat.Start()
    End Sub

    Private Sub saat_Tick(sender As Object, e As EventArgs) Handles saat.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name <> "MessageBoxForm" OrElse Not f.Visible Then Continue For
            Metinler.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
            Dim cevap = If(cevaplar.Count > 0, cevaplar.Dequeue(), "OK")
            Dim dugme = f.Controls.OfType(Of Button)().FirstOrDefault(Function(d) d.Text.Replace("&", "") = cevap)
            If dugme Is Nothing Then Throw New InvalidOperationException("No button " & cevap & " on: " & Metinler.Last())
            dugme.PerformClick()
        Next
    End Sub

    ''' <summary>The last message's text, for a test to check what the form said.</summary>
    Public ReadOnly Property Son() As String
        Get
            Return If(Metinler.Count = 0, "", Metinler.Last())
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        saat.Stop()
        saat.Dispose()
    End Sub
End Class

''' <summary>
''' Works on a form when the program shows it, such as a dialog that a click opens with
''' ShowDialog: a Forms timer, ticking inside the dialog's modal loop, finds the visible form by
''' name and runs the given work on it once.
''' </summary>
Public NotInheritable Class Acilinca
    Implements IDisposable

    Public Yapildi As Boolean
    Private ReadOnly formAdi As String
    Private ReadOnly yapilacak As Action(Of Form)
    Private WithEvents saat As New Timer With {.Interval = 30}

    Public Sub New(ByVal formAdi As String, ByVal yapilacak As Action(Of Form))
        Me.formAdi = formAdi
        Me.yapilacak = yapilacak
        saat.Start()
    End Sub

    Private Sub saat_Tick(sender As Object, e As EventArgs) Handles saat.Tick
        Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(a) a.Name = formAdi AndAlso a.Visible)
        If f Is Nothing Then Return
        saat.Stop()
        Yapildi = True
        yapilacak(f)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        saat.Stop()
        saat.Dispose()
    End Sub
End Class
