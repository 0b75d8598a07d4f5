Imports OrtakSinav.My

''' <summary>
''' The start: Form1's licence panel against the stand-in licence server, which keeps accounts
''' and never grants a licence.
''' </summary>
<Collection("Formlar")>
Public Class AnaPencereTests

    ''' <summary>
    ''' Panel3.Left that the tests expect while the registration panel Panel5 is shown. It is
    ''' compared exactly, so moving Panel3 in Form1's designer breaks these asserts.
    ''' </summary>
    Private Const AcikSol As Integer = 177
    ''' <summary>
    ''' Panel3.Left expected once registration has gone through, both right after Button4 and on the
    ''' next start of Form1.
    ''' </summary>
    Private Const KapaliSol As Integer = 1057

    ''' <summary>
    ''' Uses Form1's default instance from MyProject.Forms, so setting that instance to Nothing
    ''' beforehand makes this call build and load a new form, as a fresh program start would.
    ''' </summary>
    Private Shared Function Ac() As OrtakSinav.Form1
        Dim f = MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    ''' <summary>A click on a label, as a person's click raises it.</summary>
    Private Shared Sub Tikla(ByVal etiket As Label)
        ' Label has no PerformClick, so the protected Control.OnClick is invoked by reflection on
        ' the label, which runs its Click handlers.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(etiket, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Fills every registration box. Only TextBox2 varies between calls, so a test can hit the
    ''' school-code check alone.
    ''' </summary>
    Private Shared Sub KayitDoldur(ByVal f As OrtakSinav.Form1, ByVal okulKodu As String)
        f.TextBox2.Text = okulKodu
        f.TextBox3.Text = "Atatürk Anadolu Lisesi"
        f.TextBox4.Text = "Ankara"
        f.TextBox5.Text = "03120000000"
        f.TextBox6.Text = "Şule Kaya"
        f.TextBox7.Text = "okul@example.org"
        f.TextBox8.Text = "Mehmet Öztürk"
        f.TextBox9.Text = "05550000000"
    End Sub

    <Fact>
    Public Sub FirstStart_ShowsTheRegistrationForm()
        ' Disposal runs in reverse order, so Mesajlar stops answering boxes before Ortam resets
        ' the forms and the current folder.
        Using s As New Sunucu, o As New Ortam, m As New Mesajlar()
            Dim f = Ac()
            Assert.True(f.Panel5.Visible)
            Assert.Equal(AcikSol, f.Panel3.Left)
            Assert.Equal("0", f.Label68.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Registration_RefusesAShortSchoolCode_ThenClosesThePanel_AndTheNextStartClosesItByItself()
        Using s As New Sunucu, o As New Ortam, m As New Mesajlar()
            Dim f = Ac()
            ' A three-character code is refused with a message while Panel3 stays at AcikSol. The
            ' six-character code below then passes and closes the panel.
            KayitDoldur(f, "123")
            f.Button4.PerformClick()
            Assert.Contains("Okul Kodu Bilgisini Eksik Girdiniz", m.Son)
            Assert.Equal(AcikSol, f.Panel3.Left)
            KayitDoldur(f, "752341")
            f.Button4.PerformClick()
            Assert.False(f.Panel5.Visible)
            Assert.Equal(KapaliSol, f.Panel3.Left)
            ' The account, with its school code, lands in hesaplar.txt in the folder that Sunucu
            ' exposes as Klasor.
            Assert.Contains("752341", IO.File.ReadAllText(IO.Path.Combine(s.Klasor, "hesaplar.txt")))

            ' Dropping the default instance lets Ac build a new Form1, so this checks that a
            ' second start finds the stored account and keeps the panel closed.
            MyProject.Forms.Form1 = Nothing
            f = Ac()
            Assert.Equal(KapaliSol, f.Panel3.Left)
            Assert.Equal("0", f.Label68.Text)
            Assert.True(f.Label68.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ListsAndReports_AreRefusedWithoutALicence()
        Using s As New Sunucu, o As New Ortam, m As New Mesajlar()
            Dim f = Ac()
            KayitDoldur(f, "752341")
            f.Button4.PerformClick()
            ' The callback would close Form22 if it were shown. Yapildi staying False proves the
            ' click was refused before any list opened.
            Using acilan As New Acilinca("Form22", Sub(a) a.Close())
                Tikla(f.Label25)
                Assert.False(acilan.Yapildi)
            End Using
            Assert.Contains("Lisans Sureniz Yoktur", f.Label22.Text)
            Assert.Equal(AcikSol, f.Panel3.Left)
        End Using
    End Sub

    <Fact>
    Public Sub Entries_OpenTheirScreens()
        Using s As New Sunucu, o As New Ortam, m As New Mesajlar()
            Dim f = Ac()
            ' girisler and ekranlar are parallel arrays: index i pairs a label with the form its
            ' click must open, so both must change together.
            Dim girisler = {f.Label6, f.Label8, f.Label23, f.Label24, f.Label26, f.Label27, f.Label28, f.Label29}
            Dim ekranlar = {"Form5", "Form10", "Form16", "Form20", "Form27", "Form28", "Form29", "Form30"}
            For i = 0 To girisler.Length - 1
                Using acilan As New Acilinca(ekranlar(i), Sub(a) a.Close())
                    Tikla(girisler(i))
                    ' The form name is passed as the assert's message, so a failure names the
                    ' screen that did not open.
                    Assert.True(acilan.Yapildi, ekranlar(i))
                End Using
            Next
        End Using
    End Sub
End Class
