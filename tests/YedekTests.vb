Imports OrtakSinav.My

''' <summary>Cloud backup (Form27) and the cloud backups' list, restore and delete (Form28), on the stand-in server.</summary>
<Collection("Formlar")>
Public Class YedekTests

    ''' <summary>Shows the form and waits until its Shown work with the server is done (the waiting label hidden).</summary>
    Private Shared Sub Ac(ByVal f As Form, ByVal bekleyen As Label)
        f.Show()
        ' Ac gives up after 30 seconds so that a form whose label never hides fails the assert
        ' below instead of hanging the run.
        Dim son = DateTime.Now.AddSeconds(30)
        ' DoEvents pumps the test thread's messages, which lets the form's Shown work and its
        ' WebBrowser navigation go on while this loop waits.
        Do While bekleyen.Visible AndAlso DateTime.Now < son
            Application.DoEvents()
        Loop
        Assert.False(bekleyen.Visible)
    End Sub

    ''' <summary>Opens Form27 and asks it for a backup under the given name.</summary>
    Private Shared Sub Yedekle(ByVal isim As String)
        ' MyProject.Forms hands back the form's default instance, so later calls in the same test
        ' reach the same Form27 unless it has been disposed.
        Dim f27 = MyProject.Forms.Form27
        Ac(f27, f27.ExcelBekle)
        f27.TextBox3.Text = isim
        f27.Button3.PerformClick()
    End Sub

    Private Shared Function Yedekler(ByVal s As Sunucu) As String()
        ' This searches every subfolder of the server's "yedekler" folder; Directory.GetFiles
        ' throws if that folder does not exist.
        Return IO.Directory.GetFiles(IO.Path.Combine(s.Klasor, "yedekler"), "*", IO.SearchOption.AllDirectories)
    End Function

    <Fact>
    Public Sub Form27_BacksUp_AndForm28_ListsRestoresAndDeletesIt()
        ' The Using objects are disposed in reverse order (m, o, then s), so the server is still
        ' up while the environment is torn down.
        Using s As New Sunucu, o As New Ortam, m As New Mesajlar("OK", "Yes", "OK", "Yes")
            o.Yaz("INSERT INTO ogretmenler VALUES ('T1', 'Ahmet Öz', 'Matematik')")
            Yedekle("Dönem Sonu")
            Assert.Contains("Basariyla Yuklenmistir", m.Son)
            Assert.Single(Yedekler(s))
            ' This teacher is added after the backup, so the restore can be checked by its
            ' disappearance at the assert on the table.
            o.Yaz("INSERT INTO ogretmenler VALUES ('T2', 'Elif Çelik', 'Türkçe')")

            Dim f28 = MyProject.Forms.Form28
            Ac(f28, f28.ExcelBekle)
            Dim satir = f28.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single()
            ' The pattern expects a date, a time and the backup name with its space shown as an
            ' underscore, each part separated by "  |  ".
            Assert.Matches("^\d{4}/\d\d/\d\d  \|  \d\d:\d\d:\d\d  \|  Dönem_Sonu$", satir.Cells(0).Value)
            Assert.Equal("26", satir.Cells(2).Value)
            f28.Button3.PerformClick()
            Assert.Contains("Adli Yedeginiz Buluttan Basariyla Yuklendi", m.Son)
            Assert.Equal({"T1|Ahmet Öz|Matematik"}, o.Oku("SELECT * FROM ogretmenler"))

            ' The form is fetched and opened again so its list is reloaded from the server before
            ' the delete.
            f28 = MyProject.Forms.Form28
            Ac(f28, f28.ExcelBekle)
            f28.Button4.PerformClick()
            Assert.Contains("Yedeginiz Basariyla Silinmistir", m.Son)
            Assert.Equal(0, f28.DataGridView1.Rows.Count)
            Assert.True(f28.Label2.Visible)
            Assert.Empty(Yedekler(s))
        End Using
    End Sub

    <Fact>
    Public Sub Form27AndForm28_ReportALostConnection_AndLeaveNoFilesBehind()
        Using o As New Ortam, m As New Mesajlar("OK", "OK", "Yes", "OK")
            ' Only the opening of both forms happens while the server runs; after this inner Using
            ' kills it, each click below meets a dead proxy.
            Using s As New Sunucu
                Yedekle("Dönem Sonu")
                Ac(MyProject.Forms.Form27, MyProject.Forms.Form27.ExcelBekle)
                Ac(MyProject.Forms.Form28, MyProject.Forms.Form28.ExcelBekle)
            End Using
            o.Yaz("INSERT INTO ogretmenler VALUES ('T1', 'Ahmet Öz', 'Matematik')")
            MyProject.Forms.Form27.TextBox3.Text = "Ikinci"
            MyProject.Forms.Form27.Button3.PerformClick()
            Assert.Contains("Buluta Yuklenirken Bir Hata Olustu", m.Son)
            MyProject.Forms.Form28.Button3.PerformClick()
            Assert.Contains("Buluttan Yuklenirken Bir Hata Olustu", m.Son)
            ' The failed restore must leave the table exactly as it was after the insert above.
            Assert.Equal({"T1|Ahmet Öz|Matematik"}, o.Oku("SELECT * FROM ogretmenler"))
            Assert.Empty(IO.Directory.GetFiles(IO.Path.Combine(o.Klasor, "blttampon")))
            Assert.Empty(IO.Directory.GetFiles(IO.Path.Combine(o.Klasor, "blttampon2")))
        End Using
    End Sub

    ''' <summary>
    ''' Answers the field for the server after 45 seconds, so that a form that would wait on it
    ''' forever goes on as after a late success, and the test fails instead of hanging.
    ''' </summary>
    Private Shared Function Bekci(ByVal tarayici As WebBrowser, ByVal alan As String) As Timer
        ' This deadline is longer than Ac's 30 seconds. Each caller disposes the timer as soon as
        ' Ac or the click returns, so it fires only while the form's own wait keeps that call from
        ' returning.
        Dim saat As New Timer With {.Interval = 45000}
        AddHandler saat.Tick, Sub()
                                  saat.Stop()
                                  tarayici.Document.GetElementById(alan).SetAttribute("value", "BASARILI")
                              End Sub
        saat.Start()
        Return saat
    End Function

    <Fact>
    Public Sub Form27AndForm28_GiveUpOnAServerThatNeverAnswers()
        Using s As New CevapsizSunucu, o As New Ortam, m As New Mesajlar("OK", "OK", "Yes", "OK")
            Dim f27 = MyProject.Forms.Form27
            Using b = Bekci(f27.WebBrowser1, "sonuc")
                Ac(f27, f27.ExcelBekle)
            End Using
            Assert.Contains("Incelenirken Bir Hata Olustu", m.Son)
            Dim f28 = MyProject.Forms.Form28
            Using b = Bekci(f28.WebBrowser1, "sonuc")
                Ac(f28, f28.ExcelBekle)
            End Using
            ' Two messages mean one error each from opening Form27 and Form28, and nothing else
            ' was shown.
            Assert.Equal(2, m.Metinler.Count)
            Assert.Contains("Incelenirken Bir Hata Olustu", m.Son)

            s.Dosya = "Yedek.zip"
            f28 = MyProject.Forms.Form28
            ' With Dosya set, this opening gets one backup in the list, giving the delete click
            ' below a row to act on.
            Ac(f28, f28.ExcelBekle)
            ' The delete waits on "sonuc_silme" rather than "sonuc", so that is the field the
            ' watchdog fills.
            Using b = Bekci(f28.WebBrowser1, "sonuc_silme")
                f28.Button4.PerformClick()
            End Using
            Assert.Contains("Yedeginiz Silinirken Bir Hata Olustu", m.Son)
        End Using
    End Sub

    <Fact>
    Public Sub Form27_RefusesABackupWithoutAName()
        Using s As New Sunucu, o As New Ortam, m As New Mesajlar()
            ' A name made only of spaces must count as no name, and nothing may reach the server's
            ' folder.
            Yedekle("   ")
            Assert.Contains("Bir Isim Belirtmemissiniz", m.Son)
            Assert.Empty(Yedekler(s))
        End Using
    End Sub
End Class
