' Testlerin ortak yardimcilari: her test icin yeni bir program klasoru (veriler.MDB, Tampon, blttampon),
' mesaj kutularini ve beklenen diyaloglari test yerine cevaplayan zamanlayici, tiklama.
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Ortam
    Public ReadOnly Mesajlar As New List(Of String)
    Public ReadOnly Cevaplar As New Queue(Of MsgBoxResult)
    Public ReadOnly Diyaloglar As New Dictionary(Of String, Action(Of Form))
    Private WithEvents Saat As Timer
    Public Yazdir As Boolean
    Private ReadOnly DiyalogHatalari As New List(Of Exception)

    ' Programin klasorunu kurar; program |DataDirectory| ile CurrentDirectory'nin ayni klasor oldugunu varsayar.
    Public Function YeniKlasor() As String
        Dim k = Path.Combine(Path.GetTempPath(), "ekders_" & Guid.NewGuid().ToString("N"))
        Dim kaynak = AppDomain.CurrentDomain.BaseDirectory
        For Each d In {"Tampon", "blttampon", "blttampon2"}
            Directory.CreateDirectory(Path.Combine(k, d))
        Next
        For Each f In Directory.GetFiles(Path.Combine(kaynak, "Tampon"))
            File.Copy(f, Path.Combine(k, "Tampon", Path.GetFileName(f)))
        Next
        SqlCalistir(Path.Combine(k, "veriler.MDB"), File.ReadAllText(Path.Combine(kaynak, "veriler.sql")))
        AppDomain.CurrentDomain.SetData("DataDirectory", k)
        Environment.CurrentDirectory = k
        Mesajlar.Clear() : Cevaplar.Clear() : Diyaloglar.Clear() : DiyalogHatalari.Clear()
        If Saat IsNot Nothing Then Saat.Dispose()
        Saat = New Timer With {.Interval = 50}
        Saat.Start()
        Return k
    End Function

    Public Sub SqlCalistir(dosya As String, sql As String)
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & dosya)
            c.Open()
            Using k = c.CreateCommand()
                k.CommandText = sql
                k.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Function SqlDeger(dosya As String, sql As String) As Object
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & dosya)
            c.Open()
            Using k = c.CreateCommand()
                k.CommandText = sql
                Return k.ExecuteScalar()
            End Using
        End Using
    End Function

    ' Mesaj kutusunu cevaplar (sirada cevap yoksa Tamam); adi beklenen modal formda testin islemini calistirir.
    Private Sub Saat_Tick(sender As Object, e As EventArgs) Handles Saat.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                If f.DialogResult <> DialogResult.None Then Continue For
                Mesajlar.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                If Yazdir Then Console.WriteLine(Mesajlar.Last())
                f.DialogResult = If(Cevaplar.Count > 0, CType(Cevaplar.Dequeue(), DialogResult), DialogResult.OK)
            ElseIf f.Modal AndAlso Diyaloglar.ContainsKey(f.Name) Then
                Dim islem = Diyaloglar(f.Name)
                Diyaloglar.Remove(f.Name)
                f.BeginInvoke(islem, f)
            End If
        Next
    End Sub

    ' Etiket ve resim kutularinin Click olayini kullanicinin tiklamasi gibi calistirir.
    Public Sub Tikla(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Public Sub Bekle(Optional ms As Integer = 300)
        Dim son = DateTime.Now.AddMilliseconds(ms)
        Do While DateTime.Now < son
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ' Ayarlarin gosterdigi sunucuyu (stubs/Sunucu, 127.0.0.1:8765) yedekleri gecici bir klasorde tutarak baslatir.
    Public Function SunucuBaslat() As Process
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Sunucu.exe")
        Dim klasor = Path.Combine(Path.GetTempPath(), "ekders_bulut_" & Guid.NewGuid().ToString("N"))
        Dim p = Process.Start(New ProcessStartInfo("mono", """" & exe & """ 8765 """ & klasor & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        p.StandardOutput.ReadLine()
        ' Mono ayarlari giris derlemesinin .config dosyasindan okur; testhost'ta giris derlemesi yok, ayarlar varsayilanda
        ' kalirdi: programin ayarlarina test projesinin .config'indeki (src/App.config) degerler verilir.
        Dim bolum = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/Ekderspuantaj.My.MySettings"), Configuration.ClientSettingsSection)
        For Each ayar As Configuration.SettingElement In bolum.Settings
            Ekderspuantaj.My.Settings(ayar.Name) = ayar.Value.ValueXml.InnerText
        Next
        Return p
    End Function

    ' Diyaloglar(ad) gibi; islemin hatasini saklar ve formu her durumda kapatir (hata penceresi testi asili birakmaz).
    Public Sub Diyalogda(ad As String, islem As Action(Of Form))
        Diyaloglar(ad) = Sub(f)
                             Try
                                 islem(f)
                             Catch ex As Exception
                                 DiyalogHatalari.Add(ex)
                             End Try
                             If Not f.IsDisposed Then f.Close()
                         End Sub
    End Sub

    ' Diyalogda verilen form acildi mi, islemi hatasiz bitti mi.
    Public Sub DiyalogAcildi(ad As String)
        If DiyalogHatalari.Count > 0 Then Throw New Exception(ad & " diyalogunda hata", DiyalogHatalari(0))
        Assert.False(Diyaloglar.ContainsKey(ad), ad & " acilmadi")
    End Sub
End Module
