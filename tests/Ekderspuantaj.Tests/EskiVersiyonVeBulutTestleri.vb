' Eski versiyondan veri cekme (Form18, Form1 Label15), buluta yedekleme (Form21, Label13) ve buluttaki
' yedekleri listeleme, geri getirme, silme (Form22, Label14); bulut yerine stubs/Sunucu.
Public Class EskiVersiyonVeBulutTestleri

    ''' <summary>
    ''' My.Forms default instances are shared by every test here, so each test that shows Form1
    ''' closes it in Finally.
    ''' </summary>
    Private ReadOnly Formlar As Ekderspuantaj.My.MyProject.MyForms = Ekderspuantaj.My.MyProject.Forms

    ' Eski versiyonun veriler.mdb'si: yeni tablolarla ayni, yalniz ogretmenler 13 sutun (rehberlik_kulup_isle yok)
    ' ve kurum 30 sutun (panmy_sabit_* yok).
    Private Shared Function EskiVeritabani(klasor As String) As String
        ' The old database lives in the subfolder "eski", apart from the current veriler.MDB that
        ' the program uses.
        Dim yol = Path.Combine(klasor, "eski", "veriler.mdb")
        Directory.CreateDirectory(Path.GetDirectoryName(yol))
        ' The current schema script runs first; then ogretmenler and kurum are recreated in the
        ' narrower old shape. The LINQ builds 4 prefixes × 5 suffixes = 20 columns in prefix-major
        ' order (mudur_sabit_pt … rehberlikci_sabit_cm), which with the 10 named columns gives the
        ' 30 that the kurum INSERT fills. ' Ali Veli ' is stored with surrounding spaces to check
        ' trimming.
        Ortam.SqlCalistir(yol, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "veriler.sql")) &
            "DROP TABLE ogretmenler; CREATE TABLE ogretmenler (ogretmen_kodu TEXT, adi TEXT, bransi TEXT, unvan_kodu TEXT, unvan_adi TEXT, tc_no TEXT, saymanlik_no TEXT, maas_karsiligi INTEGER, planlama INTEGER, rehberlik TEXT, ders_ucretli TEXT, kulup TEXT, yuksek_lisans TEXT);" &
            "DROP TABLE kurum; CREATE TABLE kurum (kurum_adi TEXT, il_ilce TEXT, duzenleyen_ad TEXT, duzenleyen_unvan TEXT, onaylayan_ad TEXT, onaylayan_unvan TEXT, veriyolu TEXT, mudur_sabit_ekders INTEGER, mudury_sabit_ekders INTEGER, hesaplama_yontemi TEXT, " &
            String.Join(", ", From k In {"mudur", "mudury", "mudurby", "rehberlikci"}, g In {"pt", "sl", "cr", "pr", "cm"} Select k & "_sabit_" & g & " INTEGER") & ");" &
            "INSERT INTO kurum VALUES ('Eski Lise', 'Ankara / Cankaya', 'Ayse Yilmaz', 'Mudur Yardimcisi', 'Veli Demir', 'Okul Muduru', 'C:\KASIF', 30, 22, 'b', 1, 2, 3, 4, 5, 1, 1, 1, 1, 1, 0, 0, 0, 0, 0, 2, 2, 2, 2, 2);" &
            "INSERT INTO ogretmenler VALUES ('101', ' Ali Veli ', 'Matematik', '1', 'Ogretmen', '11111111111', 'S1', 15, 2, 'Pazartesi', 'H', 'var', 'E');" &
            "INSERT INTO ogretmenler VALUES ('102', 'Zehra Kara', 'Fizik', '2', 'Ogretmen', '22222222222', 'S2', 15, 0, NULL, 'U', 'yok', 'H');" &
            "INSERT INTO devamsizlik VALUES ('D1', '101', '2020-10-05', '2020-10-06', 'R', 'Rapor', 'E');" &
            "INSERT INTO ders_programlari VALUES ('P1', '2020-09-14', '2021-06-18');" &
            "INSERT INTO ders_programlari_detay VALUES ('P1', '101', 2, 3, 0, 0, 1, 0, 0, 'Sali');" &
            "INSERT INTO yedek2_bilgi VALUES ('Y1', 'Eylul', '2020-09-01', '2020-09-30', 2, 'K');" &
            "INSERT INTO yedek2_ana_tablo (yedek_no, sut01, sut02, satir_no) VALUES ('Y1', '101', 'Ali Veli', 0);")
        Return yol
    End Function

    ' Form1'in etiketine tiklar; acilan modal formda, hazir(form) dogru olunca islemi yapar, sonra formu kapatir.
    Private Shared Sub Diyalogda(etiket As Control, ad As String, hazir As Func(Of Form, Boolean), islem As Action(Of Form))
        ' The callback re-registers itself under ad each time hazir is false, so the next
        ' invocation from Ortam retries it, up to 1200 attempts. Any exception from islem, or the
        ' timeout, is stored rather than thrown inside the modal loop, and is rethrown only after
        ' the click has returned.
        Dim hata As Exception = Nothing
        Dim deneme = 0
        Dim acilan As Form = Nothing
        Dim adim As Action(Of Form) = Nothing
        adim = Sub(f)
                   acilan = f
                   deneme += 1
                   If Not hazir(f) AndAlso deneme < 1200 Then Ortam.Diyaloglar(ad) = adim : Return
                   Try
                       If deneme >= 1200 Then Throw New TimeoutException(ad & " hazir olmadi")
                       islem(f)
                   Catch ex As Exception
                       hata = ex
                   End Try
                   ' islem may already have closed the form, so Close runs only on a form that is
                   ' still alive.
                   If Not f.IsDisposed Then f.Close()
               End Sub
        Ortam.Diyaloglar(ad) = adim
        Try
            Ortam.Tikla(etiket)
        Finally
            ' The cleanup runs even when the click threw. It disposes any open form named ad, plus
            ' the captured one, so no leftover dialog reaches the next test.
            For Each kalan As Form In Application.OpenForms.Cast(Of Form)().Where(Function(a) a.Name = ad).ToList()
                kalan.Dispose()
            Next
            If acilan IsNot Nothing Then acilan.Dispose()
        End Try
        ' The original error is kept as InnerException; the message is prefixed with the form
        ' name.
        If hata IsNot Nothing Then Throw New Exception(ad & ": " & hata.Message, hata)
    End Sub

    ' Form18'in Gozat dugmesi: acilan dosya penceresine yolu yazip Open'a basar, kullanicinin sectigi gibi.
    Private Shared Sub Gozat(d As Form18, yol As String)
        ' The handler is registered before Button3 opens the file dialog. It writes yol into the
        ' last editable ComboBox of exactly type ComboBox in the dialog's control tree, then
        ' presses the button labelled "Open", as a user choosing the file would.
        Ortam.Diyaloglar("") = Sub(f)
                                   Dim hepsi = Tum_Denetimler(f)
                                   hepsi.OfType(Of ComboBox)().Last(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = yol
                                   hepsi.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                               End Sub
        d.Button3.PerformClick()
    End Sub

    Private Shared Function Tum_Denetimler(c As Control) As IEnumerable(Of Control)
        ' Flattens recursively: each control is followed by all of its descendants, depth first.
        ' Evaluation is lazy, so the tree is walked when the caller enumerates.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Tum_Denetimler(x)))
    End Function

    Private Shared Function Deger(sql As String) As String
        ' Reads the program's own database by its relative name. Convert.ToString turns both a
        ' missing row and a NULL into an empty string, which the rejection test relies on.
        Return Convert.ToString(Ortam.SqlDeger("veriler.MDB", sql))
    End Function

    ' Form22 listeyi Shown'da getirir; bekleme etiketi gizlenince liste hazirdir.
    Private Shared Function Liste_Hazir(f As Form) As Boolean
        ' Both conditions are needed, because the handler can run before Shown has finished
        ' fetching the list.
        Return f.Visible AndAlso Not CType(f, Form22).ExcelBekle.Visible
    End Function

    Private Shared Function Satirlar(d As Form22) As List(Of String())
        ' Each grid row becomes three cell texts. The tests treat column 0 as the displayed name,
        ' column 1 as the file name (HDNBUL prefix, .zip) and column 2 as the version.
        Return d.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) {CStr(r.Cells(0).Value), CStr(r.Cells(1).Value), CStr(r.Cells(2).Value)}).ToList()
    End Function

    Private Sub Buluta_Yukle()
        ' Form21 only has to be visible; Button1 starts the upload, whose result message the tests
        ' look for.
        Diyalogda(Formlar.Form1.Label13, "Form21", Function(f) f.Visible, Sub(f) CType(f, Form21).Button1.PerformClick())
    End Sub

    <Fact>
    Public Sub Eski_versiyonun_bilgileri_yeni_veritabanina_aktarilir()
        Dim klasor = Ortam.YeniKlasor()
        Dim eski = EskiVeritabani(klasor)
        ' The new database already holds teacher 900 and a devamsizlik row with the same kayit_no
        ' D1 as the old data. The final assertion shows the import replaces them instead of adding
        ' a duplicate.
        Ortam.SqlCalistir("veriler.MDB", "INSERT INTO ogretmenler (ogretmen_kodu, adi) VALUES ('900', 'Yeni Surumdeki Ogretmen');" &
            "INSERT INTO devamsizlik (kayit_no, ogretmen_no) VALUES ('D1', '900')")
        Dim liste As New List(Of String)
        Formlar.Form1.Show()
        Try
            Diyalogda(Formlar.Form1.Label15, "Form18", Function(f) f.Visible,
                      Sub(f)
                          Dim d = CType(f, Form18)
                          ' The path goes in through the file dialog, and the textbox must then
                          ' hold the chosen path.
                          Gozat(d, eski)
                          Assert.Equal(eski, d.VeriyoluTextBox.Text)
                          ' Button9 loads the old teachers into DataGridView1, and the rows are
                          ' captured before Button1 imports. The queued Yes answers Button1's
                          ' confirmation.
                          d.Button9.PerformClick()
                          For Each r As DataGridViewRow In d.DataGridView1.Rows
                              liste.Add(r.Cells(0).Value & "|" & r.Cells(1).Value & "|" & r.Cells(2).Value)
                          Next
                          Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)
                          d.Button1.PerformClick()
                      End Sub)
        Finally
            Formlar.Form1.Close()
        End Try
        ' The old ' Ali Veli ' is listed trimmed.
        Assert.Equal({"Ali Veli|Matematik|11111111111", "Zehra Kara|Fizik|22222222222"}, liste)
        Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Basariyla Alindi"))
        ' Ogretmenler yenilerin yerine: kulup hep "yok", rehberlik_kulup_isle hep "E", metinler kirpilmis.
        Assert.Equal("2", Deger("SELECT COUNT(*) FROM ogretmenler"))
        ' Worked example: old row 101 had kulup 'var' and no rehberlik_kulup_isle column, yet
        ' after import it reads kulup 'yok' and rehberlik_kulup_isle 'E'.
        Assert.Equal("Ali Veli|Matematik|S1|15|Pazartesi|H|yok|E|E", Deger("SELECT adi || '|' || bransi || '|' || saymanlik_no || '|' || maas_karsiligi || '|' || rehberlik || '|' || ders_ucretli || '|' || kulup || '|' || yuksek_lisans || '|' || rehberlik_kulup_isle FROM ogretmenler WHERE ogretmen_kodu = '101'"))
        ' Kurum: eski 30 deger, panmy_sabit_* 5.
        Assert.Equal("Eski Lise|C:\KASIF|30|22|b|3|2|5", Deger("SELECT kurum_adi || '|' || veriyolu || '|' || mudur_sabit_ekders || '|' || mudury_sabit_ekders || '|' || hesaplama_yontemi || '|' || mudur_sabit_cr || '|' || rehberlikci_sabit_cm || '|' || panmy_sabit_pt FROM kurum"))
        Assert.Equal("1", Deger("SELECT COUNT(*) FROM kurum"))
        ' Program ve yedek.
        Assert.Equal(#9/14/2020#, CDate(Ortam.SqlDeger("veriler.MDB", "SELECT baslangic_tarihi FROM ders_programlari WHERE program_kodu = 'P1'")))
        Assert.Equal(#6/18/2021#, CDate(Ortam.SqlDeger("veriler.MDB", "SELECT bitis_tarihi FROM ders_programlari WHERE program_kodu = 'P1'")))
        Assert.Equal("101|2|3|1|Sali", Deger("SELECT ogretmen_kodu || '|' || pazartesi || '|' || sali || '|' || cuma || '|' || rehberlik_gunu FROM ders_programlari_detay WHERE program_kodu = 'P1'"))
        Assert.Equal("Eylul|2|K", Deger("SELECT yedek_adi || '|' || ogretmen_sayisi || '|' || ogretmenin_turu FROM yedek2_bilgi WHERE yedek_no = 'Y1'"))
        Assert.Equal(#9/30/2020#, CDate(Ortam.SqlDeger("veriler.MDB", "SELECT picker_bitis FROM yedek2_bilgi")))
        Assert.Equal("101|Ali Veli|0", Deger("SELECT sut01 || '|' || sut02 || '|' || satir_no FROM yedek2_ana_tablo WHERE yedek_no = 'Y1'"))
        ' Yeni surumdeki devamsizliklar da silinir: ayni kayit_no iki kez olmaz.
        Assert.Equal("D1|101", Deger("SELECT group_concat(kayit_no || '|' || ogretmen_no) FROM devamsizlik"))
    End Sub

    <Fact>
    Public Sub Eski_versiyon_aktarimi_yanlis_dosyayi_bos_listeyi_ve_onaysizi_reddeder()
        Dim klasor = Ortam.YeniKlasor()
        Dim eski = EskiVeritabani(klasor)
        ' baska is a byte-for-byte copy of the old database under another file name, so the
        ' rejection that follows cannot come from its content, only from its path.
        Dim baska = Path.Combine(klasor, "eski", "yedek.mdb")
        File.Copy(eski, baska)
        Ortam.SqlCalistir("veriler.MDB", "INSERT INTO ogretmenler (ogretmen_kodu, adi) VALUES ('900', 'Yeni Surumdeki Ogretmen')")
        Dim satir_sayilari As New List(Of Integer)
        Formlar.Form1.Show()
        Try
            Diyalogda(Formlar.Form1.Label15, "Form18", Function(f) f.Visible,
                      Sub(f)
                          Dim d = CType(f, Form18)
                          d.VeriyoluTextBox.Text = baska
                          d.Button9.PerformClick()
                          satir_sayilari.Add(d.OgretmenlerDataGridView.Rows.Count)
                          ' Button1 with an empty list gives "Hicbir Ogretmen Yok". The second
                          ' load lists 2 teachers, and the queued No to the confirmation cancels
                          ' the import.
                          d.Button1.PerformClick()
                          d.VeriyoluTextBox.Text = eski
                          d.Button9.PerformClick()
                          satir_sayilari.Add(d.DataGridView1.Rows.Count)
                          Ortam.Cevaplar.Enqueue(MsgBoxResult.No)
                          d.Button1.PerformClick()
                      End Sub)
        Finally
            Formlar.Form1.Close()
        End Try
        ' 0 then 2 rows, exactly three messages in this order, and afterwards only teacher 900 is
        ' left and kurum_adi is empty, so nothing was imported.
        Assert.Equal({0, 2}, satir_sayilari)
        Assert.Equal(3, Ortam.Mesajlar.Count)
        Assert.Contains("Ek Ders Puantaj Programina Ait Bir Veritabani Degil", Ortam.Mesajlar(0))
        Assert.Contains("Hicbir Ogretmen Yok", Ortam.Mesajlar(1))
        Assert.Contains("Devam Edip Aktarma Islemini Tamamlamak", Ortam.Mesajlar(2))
        Assert.Equal("Yeni Surumdeki Ogretmen", Deger("SELECT group_concat(adi) FROM ogretmenler"))
        Assert.Equal("", Deger("SELECT kurum_adi FROM kurum"))
    End Sub

    <Fact>
    Public Sub Buluta_yedek_bu_bilgisayarin_koduyla_yuklenir_ve_listelenir()
        Ortam.YeniKlasor()
        Dim sunucu = Ortam.SunucuBaslat()
        Dim liste As List(Of String()) = Nothing
        ' The start time is set one second early because the listed time has whole-second
        ' precision and would otherwise fall before the start.
        Dim baslangic = Now.AddSeconds(-1)
        Formlar.Form1.Show()
        Try
            Buluta_Yukle()
            Diyalogda(Formlar.Form1.Label14, "Form22", AddressOf Liste_Hazir, Sub(f) liste = Satirlar(CType(f, Form22)))
        Finally
            Formlar.Form1.Close()
            sunucu.Kill()
        End Try
        Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Buluta Basariyla Yuklendi"))
        Dim yedek = Assert.Single(liste)
        ' The file name is this computer's HDNBUL code, a slash, then the backup name ending in
        ' .zip.
        Assert.StartsWith(Form22.HDNBUL() & "/", yedek(1))
        Assert.EndsWith(".zip", yedek(1))
        ' Form22'nin cozdugu ad: yukleme ani ve surum.
        Assert.InRange(Date.ParseExact(yedek(0).Substring(0, 23), "yyyy/MM/dd  |  HH:mm:ss", Globalization.CultureInfo.InvariantCulture), baslangic, Now)
        Assert.EndsWith("  |  53", yedek(0))
        Assert.Equal("53", yedek(2))
        ' Upload leaves the local buffer folder blttampon empty.
        Assert.Empty(Directory.GetFiles("blttampon"))
    End Sub

    <Fact>
    Public Sub Buluttaki_yedeklerden_biri_geri_getirilir_digeri_silinir()
        Dim klasor = Ortam.YeniKlasor()
        Dim sunucu = Ortam.SunucuBaslat()
        Dim ilk As List(Of String()) = Nothing, sonra As List(Of String()) = Nothing, kalan As List(Of String()) = Nothing
        Formlar.Form1.Show()
        Try
            ' Birinci yedek: bugunku veritabani.
            Ortam.SqlCalistir("veriler.MDB", "INSERT INTO ogretmenler (ogretmen_kodu, adi, rehberlik_kulup_isle) VALUES ('201', 'Ayse Kaya', 'H')")
            Buluta_Yukle()
            ' The wait exceeds one second so the second backup's name, which carries the time to
            ' the second, differs from the first.
            Ortam.Bekle(1100)
            ' Ikinci yedek (adi bir saniye sonra): rehberlik_kulup_isle sutunu eklenmeden onceki ogretmenler tablosu.
            Ortam.SqlCalistir("veriler.MDB", "DROP TABLE ogretmenler; CREATE TABLE ogretmenler (ogretmen_kodu TEXT, adi TEXT, bransi TEXT, unvan_kodu TEXT, unvan_adi TEXT, tc_no TEXT, saymanlik_no TEXT, maas_karsiligi INTEGER, planlama INTEGER, rehberlik TEXT, ders_ucretli TEXT, kulup TEXT, yuksek_lisans TEXT);" &
                              "INSERT INTO ogretmenler (ogretmen_kodu, adi, bransi) VALUES ('202', 'Mehmet Can', 'Tarih')")
            Buluta_Yukle()
            ' Su anki veritabani baska bir ogretmenle.
            File.Delete("veriler.MDB")
            Ortam.SqlCalistir("veriler.MDB", File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "veriler.sql")) &
                              "INSERT INTO ogretmenler (ogretmen_kodu, adi) VALUES ('203', 'Zeki Su')")

            Diyalogda(Formlar.Form1.Label14, "Form22", AddressOf Liste_Hazir,
                      Sub(f)
                          Dim d = CType(f, Form22)
                          ilk = Satirlar(d)
                          ' Row 1 is the backup the success message names and whose contents (202
                          ' Mehmet Can, old table shape) come back, so it is the later of the two
                          ' uploads. Button3 restores it after the queued Yes.
                          d.DataGridView1.CurrentCell = d.DataGridView1.Rows(1).Cells(0)
                          Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)
                          d.Button3.PerformClick()
                      End Sub)
            Diyalogda(Formlar.Form1.Label14, "Form22", AddressOf Liste_Hazir,
                      Sub(f)
                          Dim d = CType(f, Form22)
                          sonra = Satirlar(d)
                          ' The second opening deletes row 0 with Button4, and the list is read
                          ' again after the delete.
                          d.DataGridView1.CurrentCell = d.DataGridView1.Rows(0).Cells(0)
                          Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)
                          d.Button4.PerformClick()
                          kalan = Satirlar(d)
                      End Sub)
        Finally
            Formlar.Form1.Close()
            sunucu.Kill()
        End Try
        Assert.Equal(2, ilk.Count)
        Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains(ilk(1)(0) & " Adli Yedeginiz Buluttan Basariyla Yuklendi"))
        ' Geri getirilen veritabani programin kullandigi veriler.MDB'dir; eksik sutun eklenip "E" ile doldurulmustur.
        Dim ogretmenler As New Ekderspuantaj.verilerDataSet.ogretmenlerDataTable()
        ' Reading through the program's generated table adapter shows the restored file is the one
        ' the program reads. The column the old-shaped table lacked is present and filled with
        ' "E".
        Call New Ekderspuantaj.verilerDataSetTableAdapters.ogretmenlerTableAdapter().Fill(ogretmenler)
        Assert.Equal({"202|Mehmet Can|Tarih|E"}, ogretmenler.Select(Function(o) o.ogretmen_kodu & "|" & o.adi & "|" & o.bransi & "|" & o.rehberlik_kulup_isle))
        Assert.Empty(Directory.GetFiles("blttampon2"))
        ' Geri getirme buluttaki yedegi silmez; silme secileni siler, listede digeri kalir.
        Assert.Equal(ilk.Select(Function(s) s(1)), sonra.Select(Function(s) s(1)))
        Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Yedeginiz Basariyla Silinmistir"))
        Assert.Equal(ilk(1)(1), Assert.Single(kalan)(1))
    End Sub

    <Fact>
    Public Sub Buluttan_geri_getirme_yedek_yoksa_ve_baska_surumun_yedegini_reddeder()
        Ortam.YeniKlasor()
        Dim sunucu = Ortam.SunucuBaslat()
        Ortam.SqlCalistir("veriler.MDB", "INSERT INTO ogretmenler (ogretmen_kodu, adi) VALUES ('203', 'Zeki Su')")
        Dim yok_etiketi = False
        Formlar.Form1.Show()
        Try
            Diyalogda(Formlar.Form1.Label14, "Form22", AddressOf Liste_Hazir,
                      Sub(f)
                          Dim d = CType(f, Form22)
                          ' With no backup in the cloud, Label2 is shown, and Button3 with nothing
                          ' selected gives "Hicbir Yedeginiz Yoktur".
                          yok_etiketi = d.Label2.Visible
                          d.Button3.PerformClick()
                      End Sub)
            ' Eski surumun (52) bulutta duran yedegi.
            Dim ad = "2019Ä01Ä02ž03°04°05ž52Š52.zip"
            ' The name is uploaded directly to Hedef_Yolu with the hdno and dosya query
            ' parameters, under the same HDNBUL code that Form22 lists by. The next dialog checks
            ' how Form22 shows it and that restoring it is refused with a message naming Surum.52.
            Call New System.Net.WebClient().UploadData(Ekderspuantaj.My.Settings.Hedef_Yolu & "?hdno=" & Uri.EscapeDataString(Form22.HDNBUL()) & "&dosya=" & Uri.EscapeDataString(ad), File.ReadAllBytes("veriler.MDB"))
            Diyalogda(Formlar.Form1.Label14, "Form22", AddressOf Liste_Hazir,
                      Sub(f)
                          Dim d = CType(f, Form22)
                          Assert.Equal("2019/01/02  |  03:04:05  |  52", Satirlar(d).Single()(0))
                          d.DataGridView1.CurrentCell = d.DataGridView1.Rows(0).Cells(0)
                          d.Button3.PerformClick()
                      End Sub)
            ' Bu surumun yedeginden sonra listelenen, adinda surum bilgisi olmayan yedek onun surumunu almaz.
            For Each ad In {"2019Ä01Ä03ž03°04°05ž53Š53.zip", "eski.zip"}
                Call New System.Net.WebClient().UploadData(Ekderspuantaj.My.Settings.Hedef_Yolu & "?hdno=" & Uri.EscapeDataString(Form22.HDNBUL()) & "&dosya=" & Uri.EscapeDataString(ad), File.ReadAllBytes("veriler.MDB"))
            Next
            Diyalogda(Formlar.Form1.Label14, "Form22", AddressOf Liste_Hazir,
                      Sub(f)
                          Dim d = CType(f, Form22)
                          Assert.Equal("____/__/__  |  __:__:__  |  eski", Satirlar(d)(2)(0))
                          d.DataGridView1.CurrentCell = d.DataGridView1.Rows(2).Cells(0)
                          d.Button3.PerformClick()
                      End Sub)
        Finally
            Formlar.Form1.Close()
            sunucu.Kill()
        End Try
        Assert.True(yok_etiketi)
        ' Exactly three refusals, in this order, and the database still holds only Zeki Su, so
        ' none of the restores was applied.
        Assert.Equal(3, Ortam.Mesajlar.Count)
        Assert.Contains("Hicbir Yedeginiz Yoktur", Ortam.Mesajlar(0))
        Assert.Contains("Surum.52", Ortam.Mesajlar(1))
        Assert.Contains("( Surum.)", Ortam.Mesajlar(2))
        Assert.Equal("Zeki Su", Deger("SELECT group_concat(adi) FROM ogretmenler"))
    End Sub

End Class
