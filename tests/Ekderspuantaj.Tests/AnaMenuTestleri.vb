' Checks the main menu form Form1 in three ways. First, the application's startup step creates
' Form1 as its main form. Second, a license check run in a separate process rejects the license
' and never opens the menu behind it. Third, the license, guide and link labels open their
' dialogs. Dialogs are modal, so each test registers its handler with Ortam.Diyalogda before
' clicking the label, then confirms with Ortam.DiyalogAcildi that the dialog actually opened.
' Reflection reaches the non-public OnCreateMainForm and MainForm members of
' WindowsFormsApplicationBase.
Imports System.Reflection

Public Class AnaMenuTestleri

    <Fact>
    Public Sub Baslangic_Form1_ana_menusunu_acar()
        Ortam.YeniKlasor()
        Dim uygulama As New Ekderspuantaj.My.MyApplication()
        Dim tur = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        ' Both members are non-public on the base class, so they are looked up on
        ' WindowsFormsApplicationBase, not on MyApplication. Invoking OnCreateMainForm creates the
        ' main form the same way startup does, without starting a message loop.
        tur.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(uygulama, Nothing)
        Dim ana = CType(tur.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(uygulama), Form)
        Assert.IsType(Of Form1)(ana)
        ana.Show()
        Ortam.Bekle()
        Assert.True(ana.Visible)
        ' Once the form has been shown and pending events have run, the waiting label ExcelBekle
        ' must be hidden.
        Assert.False(CType(ana, Form1).ExcelBekle.Visible)
        ana.Close()
    End Sub

    <Fact>
    Public Sub Lisans_kontrolu_reddeder_ve_arkasindaki_menu_acilmaz()
        Dim sunucu = Ortam.SunucuBaslat()
        Try
            ' The test executable is started again under mono with the single argument "lisans",
            ' so the license check runs in its own process and is judged only by what it writes to
            ' standard output.
            Dim bilgi As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ekderspuantaj.Tests.exe") & """ lisans") With {.UseShellExecute = False, .RedirectStandardOutput = True}
            Dim p = Process.Start(bilgi)
            ' Output is read asynchronously before waiting, so a full output pipe cannot stall the
            ' child while WaitForExit blocks. After 120000 ms (two minutes) the child is killed
            ' and only what was read up to then is checked.
            Dim okunan = p.StandardOutput.ReadToEndAsync()
            If Not p.WaitForExit(120000) Then p.Kill()
            Dim cikti = okunan.Result
            Assert.Contains("LISANS SURENIZ DOLMUSTUR", cikti)
            ' "ACILDI" must be absent, which shows the menu never opened after the rejection.
            Assert.DoesNotContain("ACILDI", cikti)
        Finally
            sunucu.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub Lisans_bilgisi_kilavuz_ve_baglantilar_menuden_acilir()
        Ortam.YeniKlasor()
        Dim ana = Ekderspuantaj.My.MyProject.Forms.Form1
        ana.Show()
        Ortam.Bekle()
        Dim kod As String = Nothing, surum As String = Nothing
        ' The handler is registered before the click because the click blocks until the modal
        ' Form38 closes, so the values are captured into locals inside the callback.
        Ortam.Diyalogda("Form38", Sub(f)
                                      kod = CType(f, Form38).TextBox1.Text
                                      surum = CType(f, Form38).Label3.Text
                                  End Sub)
        Ortam.Tikla(ana.Label25)
        Ortam.DiyalogAcildi("Form38")
        ' The code Form38 shows must equal Form22.HDNBUL(), the same value the cloud tests use as
        ' the prefix of backup file names.
        Assert.Equal(Form22.HDNBUL(), kod)
        Assert.Equal("Versiyon : 5.9", surum)

        Dim adresler As New List(Of String)
        Ortam.Diyalogda("Form37", Sub(f)
                                      For Each l In f.Controls.OfType(Of LinkLabel)()
                                          adresler.Add(CStr(l.Tag))
                                      Next
                                  End Sub)
        Ortam.Tikla(ana.Label24)
        Ortam.DiyalogAcildi("Form37")
        ' Distinct guards against two links sharing one address, so ten separate .mp4 addresses
        ' are required.
        Assert.Equal(10, adresler.Distinct().Count())
        Assert.All(adresler, Sub(a) Assert.EndsWith(".mp4", a))

        ' Videolar ve urun sitesi: acacak bir program yoksa hata yutulur, menu acik kalir.
        Ortam.Tikla(ana.Label1)
        Ortam.Tikla(ana.Label16)
        Assert.True(ana.Visible)
        ana.Close()
    End Sub

End Class
