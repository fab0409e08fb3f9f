' Stand-in for the licence server and the cloud backup server that the program reaches over the web (not to be had
' here). Usage: mono Sunucu.exe PORT [KLASOR]: listens on http://127.0.0.1:PORT/ and keeps the backups in KLASOR
' (default "yedekler" in the current folder), one sub-folder per computer code.
'   /lisans_kontrol.php        the licence page (Form1.LisansKontrol); its answer always refuses: the licence is over.
'   /yedek_al_ekders.php       the backup list and delete page (Form22).
'   /yedekler/ekders/KOD/AD    the download of a backup (Form22: Yedekler_Adres & dosyalar_full).
'   /yukle_ekders.php?hdno=KOD&dosya=AD   POST of the zip file's bytes: stores the backup (Form21); answers BASARILI.
Imports System.IO
Imports System.Net

Module Sunucu

    Dim Klasor As String

    Sub Main(args As String())
        Klasor = Path.GetFullPath(If(args.Length > 1, args(1), "yedekler"))
        Dim dinleyici As New HttpListener()
        dinleyici.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        dinleyici.Start()
        Console.WriteLine("Sunucu http://127.0.0.1:" & args(0) & "/ adresinde, yedekler " & Klasor & " klasorunde.")
        Do
            Dim baglam = dinleyici.GetContext()
            Try
                Cevapla(baglam.Request, baglam.Response)
            Catch ex As Exception
                Console.WriteLine(ex.Message)
                baglam.Response.StatusCode = 500
            End Try
            baglam.Response.Close()
        Loop
    End Sub

    Sub Cevapla(istek As HttpListenerRequest, cevap As HttpListenerResponse)
        Dim parcalar = istek.RawUrl.Split("?"c)
        Dim yol = Uri.UnescapeDataString(parcalar(0))
        Dim alanlar = Alanlari_Oku(If(parcalar.Length > 1, parcalar(1), ""))
        If istek.ContentType = "application/x-www-form-urlencoded" Then
            For Each alan In Alanlari_Oku(New StreamReader(istek.InputStream).ReadToEnd())
                alanlar(alan.Key) = alan.Value
            Next
        End If
        Dim deger = Function(ad As String) If(alanlar.ContainsKey(ad), alanlar(ad), "")

        Select Case yol
            Case "/lisans_kontrol.php"
                Dim sonuc As New Dictionary(Of String, String) From {{"kodu", deger("kodu")}, {"program", deger("program")}, {"kbs_durumu", ""}, {"aktifmi", ""}, {"hata", ""}, {"kalan_gun", ""}}
                If alanlar.ContainsKey("tikla_kontrol_ekrani") Then
                    ' Her kod icin ayni cevap: hesap aktif, kalan gun 0 (lisans suresi dolmus).
                    sonuc("aktifmi") = "E" : sonuc("kalan_gun") = "0" : sonuc("kbs_durumu") = "H"
                End If
                Yaz(cevap, Sayfa("lisans_kontrol.php", sonuc, "tikla_kontrol_ekrani"), "text/html")

            Case "/yedek_al_ekders.php"
                Dim sonuc As New Dictionary(Of String, String)
                For Each ad In {"hdno", "sonuc", "dosyalar", "dosyalar_full", "silinecek_yol", "sonuc_silme"}
                    sonuc(ad) = deger(ad)
                Next
                If alanlar.ContainsKey("liste_getir_buton") Then
                    Dim kod = deger("hdno")
                    Dim dosyalar = If(kod <> "" AndAlso Directory.Exists(Path.Combine(Klasor, kod)), Directory.GetFiles(Path.Combine(Klasor, kod)).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(d) d, StringComparer.Ordinal).ToArray(), {})
                    sonuc("sonuc") = If(kod = "", "HATA", If(dosyalar.Length = 0, "DOSYAYOK", "BASARILI"))
                    sonuc("dosyalar") = String.Join("|", dosyalar)
                    sonuc("dosyalar_full") = String.Join("|", dosyalar.Select(Function(d) kod & "/" & d))
                End If
                If alanlar.ContainsKey("sil_buton") Then
                    Dim silinecek = Path.Combine(Klasor, Path.GetFileName(Path.GetDirectoryName(deger("silinecek_yol"))), Path.GetFileName(deger("silinecek_yol")))
                    sonuc("sonuc_silme") = If(File.Exists(silinecek), "BASARILI", "YEDEK BULUNAMADI")
                    If File.Exists(silinecek) Then File.Delete(silinecek)
                End If
                Yaz(cevap, Sayfa("yedek_al_ekders.php", sonuc, "liste_getir_buton", "sil_buton"), "text/html")

            Case "/yukle_ekders.php"
                If deger("hdno") = "" OrElse deger("dosya") = "" Then
                    Yaz(cevap, "HATA", "text/plain")
                    Return
                End If
                Directory.CreateDirectory(Path.Combine(Klasor, deger("hdno")))
                Using dosya = File.Create(Path.Combine(Klasor, deger("hdno"), Path.GetFileName(deger("dosya"))))
                    istek.InputStream.CopyTo(dosya)
                End Using
                Yaz(cevap, "BASARILI", "text/plain")

            Case Else
                If yol.StartsWith("/yedekler/ekders/") AndAlso File.Exists(Klasor & yol.Substring(16)) Then
                    cevap.ContentType = "application/zip"
                    Dim icerik = File.ReadAllBytes(Klasor & yol.Substring(16))
                    cevap.OutputStream.Write(icerik, 0, icerik.Length)
                Else
                    cevap.StatusCode = 404
                End If
        End Select
    End Sub

    Function Alanlari_Oku(metin As String) As Dictionary(Of String, String)
        Dim alanlar As New Dictionary(Of String, String)
        For Each cift In metin.Split({"&"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim ad_deger = cift.Split({"="c}, 2)
            alanlar(Uri.UnescapeDataString(ad_deger(0).Replace("+", " "))) = If(ad_deger.Length > 1, Uri.UnescapeDataString(ad_deger(1).Replace("+", " ")), "")
        Next
        Return alanlar
    End Function

    ' The page's form: one text input per field and one submit input per button, as the program's code reads them.
    Function Sayfa(adres As String, alanlar As Dictionary(Of String, String), ParamArray butonlar As String()) As String
        Dim html As New Text.StringBuilder("<html><head><meta charset=""utf-8""></head><body><form action=""" & adres & """ method=""post"">")
        For Each alan In alanlar
            html.AppendLine("<input type=""text"" id=""" & alan.Key & """ name=""" & alan.Key & """ value=""" & WebUtility.HtmlEncode(alan.Value) & """>")
        Next
        For Each buton In butonlar
            html.AppendLine("<input type=""submit"" id=""" & buton & """ name=""" & buton & """ value=""" & buton & """>")
        Next
        Return html.Append("</form></body></html>").ToString()
    End Function

    Sub Yaz(cevap As HttpListenerResponse, metin As String, tur As String)
        Dim icerik = Text.Encoding.UTF8.GetBytes(metin)
        cevap.ContentType = tur & "; charset=utf-8"
        cevap.OutputStream.Write(icerik, 0, icerik.Length)
    End Sub

End Module
