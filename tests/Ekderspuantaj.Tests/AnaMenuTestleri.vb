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

End Class
