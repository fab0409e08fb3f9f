Imports System.Reflection

Public Class AnaMenuTestleri

    <Fact>
    Public Sub Baslangic_Form1_ana_menusunu_acar()
        Ortam.YeniKlasor()
        Dim uygulama As New Ekderspuantaj.My.MyApplication()
        Dim tur = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        tur.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(uygulama, Nothing)
        Dim ana = CType(tur.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(uygulama), Form)
        Assert.IsType(Of Form1)(ana)
        ana.Show()
        Ortam.Bekle()
        Assert.True(ana.Visible)
        Assert.False(CType(ana, Form1).ExcelBekle.Visible)
        ana.Close()
    End Sub

    <Fact>
    Public Sub Lisans_kontrolu_reddeder_ve_arkasindaki_menu_acilmaz()
        Dim sunucu = Ortam.SunucuBaslat()
        Try
            Dim bilgi As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ekderspuantaj.Tests.exe") & """ lisans") With {.UseShellExecute = False, .RedirectStandardOutput = True}
            Dim p = Process.Start(bilgi)
            Dim okunan = p.StandardOutput.ReadToEndAsync()
            If Not p.WaitForExit(120000) Then p.Kill()
            Dim cikti = okunan.Result
            Assert.Contains("LISANS SURENIZ DOLMUSTUR", cikti)
            Assert.DoesNotContain("ACILDI", cikti)
        Finally
            sunucu.Kill()
        End Try
    End Sub

End Class
