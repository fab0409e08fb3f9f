' Seeds a two-teacher timetable, builds Form4's table for 6–15 March 2024, then drives the report
' forms that read it and checks the files they write by reading them back with NPOI. PuantajKur
' prepares the database and Form4, TahakkukYaz sends the table through Form5 into taslak.xlsm, and
' KbsYaz feeds that file to Form10, which writes KBS.xls. Expected values come from Form4's own
' grids: each DataGridView7 row gives a teacher's first and last row index, DataGridView5 holds
' one item row per index after the first, and day values start at column 3 + CikarilanGunSayisi.
Imports NPOI.SS.UserModel

' Form4'un puantajindan yazilan raporlar: tahakkuk cetveli (Form5), KBS aktarimi (Form10), devamsizlik defteri (Form34).
Public Class RaporTestleri

    ' Iki kadrolu ogretmen (ikincinin TC'si verilebilir ya da bos), ders programi, birinciye 7 Mart'ta saglik izni;
    ' Form4 Form20'nin Button3'u gibi kurulup 6-15 Mart 2024 (Carsamba-Cuma) icin tablosunu olusturur.
    Private Function PuantajKur(Optional ikinciTc As String = "22222222222", Optional tatil As String = "") As Form4
        Dim k = Ortam.YeniKlasor()
        Dim vt = Path.Combine(k, "veriler.MDB")
        ' The statements are joined with semicolons and sent in one call. P1 spans all of 2024, so
        ' both teachers' hour rows apply to the whole period. The second TC is spliced in from
        ' ikinciTc, so an empty argument leaves that teacher without one.
        Ortam.SqlCalistir(vt, "UPDATE kurum SET kurum_adi='Deneme Lisesi', il_ilce='Merkez', duzenleyen_ad='Ali Veli', duzenleyen_unvan='Mudur Yrd', onaylayan_ad='Ayse Kaya', onaylayan_unvan='Mudur';" &
            "INSERT INTO ogretmenler VALUES ('T1','AHMET YILMAZ','Matematik','OG','Ogretmen','11111111111','S1',15,0,'H','H','H','H','H');" &
            "INSERT INTO ogretmenler VALUES ('T2','MEHMET DEMIR','Fizik','OG','Ogretmen','" & ikinciTc & "','S2',15,0,'H','H','H','H','H');" &
            "INSERT INTO ders_programlari VALUES ('P1','2024-01-01','2024-12-31');" &
            "INSERT INTO ders_programlari_detay VALUES ('P1','T1',6,5,4,6,5,0,0,'');" &
            "INSERT INTO ders_programlari_detay VALUES ('P1','T2',4,4,4,4,4,0,0,'');" &
            "INSERT INTO devamsizlik_detay VALUES ('D1','T1','2024-03-07','SAGLIK IZNI','E');")
        Dim F = Ekderspuantaj.My.MyProject.Forms
        Dim f4 = F.Form4
        f4.Hesaplama_Yontemi = "a"
        f4.Ogretmenin_Turu = "H"
        Ortam.Cevaplar.Enqueue(MsgBoxResult.No)       ' son calismanin tablosu yuklenmesin
        f4.Show()
        Ortam.Bekle()
        ' Hesapla is off while the start date changes and back on before the end date changes, so
        ' only the end-date change happens with it on.
        f4.Hesapla = False
        f4.DateTimePicker1.Value = New Date(2024, 3, 6)
        f4.Hesapla = True
        f4.DateTimePicker2.Value = New Date(2024, 3, 15)
        ' The holiday code goes in before Button1 builds the table, so the built rows already
        ' reflect it.
        If tatil <> "" Then f4.DataGridView1.Rows(1).Cells(f4.CikarilanGunSayisi + 2).Value = tatil   ' 8 Mart
        Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)      ' tablo olusturulsun mu
        f4.Button1.PerformClick()
        Ortam.Bekle()
        Assert.Equal(2, f4.DataGridView7.Rows.Count)
        Return f4
    End Function

    ''' <summary>
    ''' WorkbookFactory picks the format from the stream, so this one helper reads the .xlsm, .xlsx
    ''' and .xls outputs.
    ''' </summary>
    Private Function Oku(dosya As String) As IWorkbook
        Using s = File.OpenRead(dosya)
            Return WorkbookFactory.Create(s)
        End Using
    End Function

    ''' <summary>
    ''' Row and column are 1-based, like the sheet's own numbering, and are shifted to NPOI's
    ''' 0-based indexes. A missing row or cell reads as "". Numbers go through CStr, so 6 becomes
    ''' "6". Formula cells return their formula text, which is why a total is checked as
    ''' "SUM(F9:O9)".
    ''' </summary>
    Private Function Deger(sayfa As ISheet, satir As Integer, sutun As Integer) As String
        Dim h = sayfa.GetRow(satir - 1)?.GetCell(sutun - 1)
        If h Is Nothing Then Return ""
        If h.CellType = CellType.Numeric Then Return CStr(h.NumericCellValue)
        If h.CellType = CellType.Formula Then Return h.CellFormula
        Return h.StringCellValue
    End Function

    ' Form4'un PictureBox2'si Form5'i acar; Form5 sablonun kopyasina (taslak.xlsm) yazar.
    Private Function TahakkukYaz(f4 As Form4) As String
        ' When Form5 opens, the handler clicks Button1 to write the file and then closes the form.
        Ortam.Diyaloglar("Form5") = Sub(f)
                                        CType(f, Form5).Button1.PerformClick()
                                        f.Close()
                                    End Sub
        Ortam.Tikla(f4.PictureBox2)
        Return Path.Combine(Environment.CurrentDirectory, "taslak.xlsm")
    End Function

    <Fact>
    Public Sub Form5_Form4_tablosunu_tahakkuk_cetveline_ve_Bilgi_sayfasina_yazar()
        Dim f4 = PuantajKur()
        Try
            Dim kitap = Oku(TahakkukYaz(f4))
            Dim acilis = kitap.GetSheet("AÇILIŞ")
            Dim bilgi = kitap.GetSheet("Bilgi")
            ' TC ve brans kalir (varsayilan secim): S.N., TC, Adi, Brans, kalem, sonra 10 gun (6-15 Mart).
            Assert.Equal("6", Deger(bilgi, 1, 3))
            Assert.Equal("15", Deger(bilgi, 1, 4))
            Assert.Equal("2", Deger(bilgi, 1, 5))
            Dim satir = 9
            For ogr = 0 To 1
                Dim bas As Integer = f4.DataGridView7.Rows(ogr).Cells(0).Value
                Dim son As Integer = f4.DataGridView7.Rows(ogr).Cells(1).Value
                Assert.Equal(CStr(satir), Deger(bilgi, ogr + 1, 1))
                ' Bilgi column 2 is the teacher's last sheet row. The items are grid rows bas+1 to
                ' son, which is son-bas of them. With bas 0 and son 3, the teacher spans rows 9 to
                ' 11, and 11 is expected.
                Assert.Equal(CStr(satir + son - bas - 1), Deger(bilgi, ogr + 1, 2))
                Assert.Equal(f4.DataGridView6.Rows(bas).Cells(3).Value, Deger(acilis, satir, 2))
                For k = bas + 1 To son
                    Dim kalem As String = f4.DataGridView5.Rows(k).Cells(2).Value
                    ' The item name is copied, except that "Maas Karsiligi" appears with Turkish
                    ' letters.
                    Assert.Equal(If(kalem = "Maas Karsiligi", "Maaş Karşılığı", kalem), Deger(acilis, satir, 5))
                    For gun = 0 To 9
                        Assert.Equal(CStr(f4.DataGridView5.Rows(k).Cells(3 + f4.CikarilanGunSayisi + gun).Value), Deger(acilis, satir, 6 + gun))
                    Next
                    satir += 1
                Next
            Next
            ' Birinci ogretmen: 6 Mart'ta maas karsiligi dolu, 7 Mart (saglik izni) bos; satir toplami formul.
            Assert.NotEqual("", Deger(acilis, 9, 6))
            Assert.Equal("", Deger(acilis, 9, 7))
            ' Column 16 (P) follows the ten day columns and holds the row total as a formula. The
            ' name is written in title case, although the database holds it in capitals.
            Assert.Equal("SUM(F9:O9)", Deger(acilis, 9, 16))
            Assert.Equal("Ahmet Yilmaz", Deger(acilis, 9, 3))
        Finally
            f4.Close()
        End Try
    End Sub

    ' Lisans sayfasinin yaptigi gibi KBS_Durumu "E"; Form10 secilen cetvelden hedef klasore KBS dosyasini yazar.
    Private Function KbsYaz(cetvel As String, hedef As String) As Form10
        Dim F = Ekderspuantaj.My.MyProject.Forms
        ' The last test sets this flag to "H" and expects a refusal, so it is set on Form1's
        ' default instance before Form10 is used.
        F.Form1.KBS_Durumu = "E"
        Dim f10 = F.Form10
        f10.Show()
        Ortam.Bekle(100)
        f10.TextBox1.Text = cetvel
        f10.TextBox2.Text = hedef
        f10.Button2.PerformClick()
        Ortam.Bekle(100)
        Return f10
    End Function

    ' 8 Mart "S" tatili: Form4 ogretmenlere 110 satiri ekler, Form5 onu da tasir, Form10 her kodlu satiri yazar.
    <Fact>
    Public Sub Form10_cetvelden_ogretmenlerin_TC_kod_ve_gun_degerleriyle_KBS_dosyasi_yazar()
        Dim f4 = PuantajKur(tatil:="S")
        Try
            Dim cetvel = TahakkukYaz(f4)
            Dim hedef = Directory.CreateDirectory(Path.Combine(Environment.CurrentDirectory, "kbs")).FullName
            Dim f10 = KbsYaz(cetvel, hedef)
            Assert.Contains("'\KBS.xls' Adiyla Basarili", Ortam.Mesajlar.Last())
            Dim kbs = Oku(Path.Combine(hedef, "KBS.xls")).GetSheetAt(0)
            Assert.Equal("TCKN", Deger(kbs, 1, 1))
            Assert.Equal("Veri Tip", Deger(kbs, 1, 2))
            Assert.Equal("Gun10", Deger(kbs, 1, 12))
            ' Kodlu her satir bir KBS satiri; 101'e Planlama ve Rehberlik ve Kulup eklenir, sifir bos kalir.
            Dim satir = 2
            For ogr = 0 To 1
                Dim bas As Integer = f4.DataGridView7.Rows(ogr).Cells(0).Value
                Dim son As Integer = f4.DataGridView7.Rows(ogr).Cells(1).Value
                For Each kod In {"101", "110"}
                    Assert.Equal(f4.DataGridView6.Rows(bas).Cells(3).Value, Deger(kbs, satir, 1))
                    Assert.Equal(kod, Deger(kbs, satir, 2))
                    For gun = 0 To 9
                        Dim top = 0
                        For k = bas + 1 To son
                            Dim kalem As String = f4.DataGridView5.Rows(k).Cells(2).Value
                            ' An item starting with the code counts toward that code, and Planlama
                            ' and Rehberlik ve Kulüp count toward 101. Val turns an empty day cell
                            ' into 0, and a sum of 0 is expected as an empty cell.
                            If kalem.StartsWith(kod) Or (kod = "101" And (kalem = "Planlama" Or kalem = "Rehberlik ve Kulüp")) Then top += Val(f4.DataGridView5.Rows(k).Cells(3 + f4.CikarilanGunSayisi + gun).Value)
                        Next
                        Assert.Equal(If(top = 0, "", CStr(top)), Deger(kbs, satir, 3 + gun))
                    Next
                    satir += 1
                Next
            Next
            ' Row 3 is the first teacher's 110 row. Column 5 is the third day, 8 March, where the
            ' "S" code was entered.
            Assert.Equal("3", Deger(kbs, 3, 5))
            Assert.Equal("", Deger(kbs, 6, 2))
            ' Var olan KBS.xls'in ustune yazilmaz.
            f10.Button2.PerformClick()
            Ortam.Bekle(100)
            Assert.True(File.Exists(Path.Combine(hedef, "KBS1.xls")))
            f10.Close()
        Finally
            f4.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Form10_TC_numarasi_eksik_ogretmen_icin_uyarir()
        Dim f4 = PuantajKur("")
        Try
            Dim f10 = KbsYaz(TahakkukYaz(f4), Environment.CurrentDirectory)
            Assert.Contains("T.C. Kimlik Numarasi Programa Girilmemis", Ortam.Mesajlar.Last())
            ' Row 3, column 1 held the first teacher's TC in the previous test's file; here it is
            ' empty.
            Assert.Equal("", Deger(Oku(Path.Combine(Environment.CurrentDirectory, "KBS.xls")).GetSheetAt(0), 3, 1))
            f10.Close()
        Finally
            f4.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Form34_Form4_tablosundan_devamsizlik_defterini_yazar()
        Dim f4 = PuantajKur()
        Try
            Ortam.Diyaloglar("Form34") = Sub(f)
                                             CType(f, Form34).Button1.PerformClick()
                                             f.Close()
                                         End Sub
            Ortam.Tikla(f4.PictureBox5)
            Dim defter = Oku(Path.Combine(Environment.CurrentDirectory, "Taslak2.xlsx")).GetSheetAt(0)
            Assert.StartsWith(UCase("Deneme Lisesi") & " ", Deger(defter, 2, 1))
            ' Hafta Pazartesi E'den baslar: 6 Mart Carsamba G'de, L haftalik toplam, 11 Mart M'de; E ve F gizli.
            Assert.Equal("6", Deger(defter, 5, 7))
            ' Worked example: 6 March sits in G, 7–10 March run from H to K, and L holds the week
            ' total, so Monday 11 March lands in M (13).
            Assert.Equal("11", Deger(defter, 5, 13))
            ' NPOI column indexes are 0-based, so 4, 5 and 6 are E, F and G. Monday and Tuesday,
            ' which fall before the period, are hidden; Wednesday is shown.
            Assert.True(defter.IsColumnHidden(4) And defter.IsColumnHidden(5) And Not defter.IsColumnHidden(6))
            ' Ogretmen basina bes satir: maas karsiligi, ek ders, hafta sonu, izinli, ozursuz.
            Dim bas As Integer = f4.DataGridView7.Rows(0).Cells(0).Value
            Assert.Equal("Ahmet Yilmaz", Deger(defter, 7, 1))
            Assert.Equal("11111111111", Deger(defter, 7, 2))
            Assert.Equal(CStr(f4.DataGridView5.Rows(bas + 1).Cells(f4.CikarilanGunSayisi + 3).Value), Deger(defter, 7, 7))
            ' Row 8 is the second of the five rows and matches grid row bas+2. 11 March is the
            ' sixth day, so its grid column is 3 + CikarilanGunSayisi + 5.
            Assert.Equal(CStr(f4.DataGridView5.Rows(bas + 2).Cells(f4.CikarilanGunSayisi + 8).Value), Deger(defter, 8, 13))
            ' 7 Mart saglik izni: gunde harfi, izinli satirinda 1; ikinci ogretmende izin yok.
            Assert.Equal("S", Deger(defter, 7, 8))
            Assert.Equal("1", Deger(defter, 10, 8))
            ' The second teacher's five-row block starts at 12, so its izinli row is 15, three
            ' rows below.
            Assert.Equal("Mehmet Demir", Deger(defter, 12, 1))
            Assert.Equal("", Deger(defter, 15, 8))
        Finally
            f4.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Form10_lisanssiz_kullaniciya_KBS_dosyasi_yazmaz()
        Ortam.YeniKlasor()
        Dim F = Ekderspuantaj.My.MyProject.Forms
        F.Form1.KBS_Durumu = "H"
        F.Form10.Show()
        F.Form10.TextBox1.Text = "taslak.xlsm"
        F.Form10.TextBox2.Text = Environment.CurrentDirectory
        F.Form10.Button2.PerformClick()
        Assert.Contains("Sadece Lisansli Kullanicilarimiza Aciktir", Ortam.Mesajlar.Last())
        ' The file is looked for relative to the current directory, where TextBox2 pointed Form10.
        Assert.False(File.Exists("KBS.xls"))
        F.Form10.Close()
    End Sub

End Class
