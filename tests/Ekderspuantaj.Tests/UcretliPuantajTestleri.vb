' Ders ucretli ogretmen puantaji (Form20 "U" -> Form14), yedekleri (Form14 yedekleyici, Form16 geri getirme / silme)
' ve tahakkuk cetveli (Form17, Form6).
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel

Public Class UcretliPuantajTestleri

    ' 29.04.2024 Pazartesi - 12.05.2024 Pazar: 1 Mayis resmi tatil (R); T2'nin programi 6 Mayis'ta degisir.
    Private Shared ReadOnly Bas As New Date(2024, 4, 29), Bit As New Date(2024, 5, 12)
    ''' <summary>
    ''' Each entry is the name, the 14 day values from 29 April, then the total. For Ahmet,
    ''' 4+3+R+5+1+0+0 and 4+3+2+5+1+0+0 give 28, with 1 May counting 0. Burcu's second week follows
    ''' P2 (3,0,4,0,1), so her total is 8 + 8 = 16.
    ''' </summary>
    Private Shared ReadOnly Beklenen As String() = {
        "Ahmet Yilmaz|4|3|R|5|1|0|0|4|3|2|5|1|0|0|28",
        "Burcu Kaya|2|2|R|2|2|0|0|3|0|4|0|1|0|0|16"}

    ''' <summary>
    ''' T3, titled Ogretmen rather than Ucretli Ogretmen, gets no row in the expected table. P1 ends
    ''' on Sunday 5 May and P2 starts on Monday 6 May, which is where Burcu's hours change. T1's EK1
    ''' entry appears as its own row in the Form17 sheet.
    ''' </summary>
    Private Shared Sub Veri_Hazirla(k As String)
        Ortam.SqlCalistir(Path.Combine(k, "veriler.MDB"),
            "INSERT INTO ogretmenler VALUES ('T2','BURCU KAYA','FIZIK','U1','Ucretli Ogretmen','22222222222','S2',0,0,'Cr','E','H','H','H');" &
            "INSERT INTO ogretmenler VALUES ('T1','AHMET YILMAZ','MATEMATIK','U1','Ucretli Ogretmen','11111111111','S1',0,0,'Pt','E','H','H','H');" &
            "INSERT INTO ogretmenler VALUES ('T3','CEM KADRO','KIMYA','K1','Ogretmen','33333333333','S3',15,0,'Pt','H','H','H','H');" &
            "INSERT INTO ders_programlari VALUES ('P1','2024-04-01','2024-05-05'), ('P2','2024-05-06','2024-06-30');" &
            "INSERT INTO ders_programlari_detay VALUES ('P1','T1',4,3,2,5,1,0,0,''), ('P1','T2',2,2,2,2,2,0,0,''), ('P1','T3',6,6,6,6,6,0,0,''), " &
            "('P2','T1',4,3,2,5,1,0,0,''), ('P2','T2',3,0,4,0,1,0,0,'');" &
            "INSERT INTO ek_ders_bilgileri VALUES ('T1','EK1','Egzersiz');")
    End Sub

    ' Tarihleri secer (bitis sonra: arada baslangic bitisten ileri olmaz) ve tabloyu onaylayarak olusturur.
    Private Shared Sub Tabloyu_Olustur(p As Form14)
        p.DateTimePicker1.Value = Bas
        p.DateTimePicker2.Value = Bit
        Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)
        p.Button1.PerformClick()
    End Sub

    ' DataGridView5: ad, gunler ve toplam.
    Private Shared Function Tablo(p As Form14) As String()
        ' Columns from 16 to the last are the day columns followed by the total, so a 14-day
        ' period gives 15 values after the name.
        Return p.DataGridView5.Rows.Cast(Of DataGridViewRow)().Select(
            Function(r) String.Join("|", {r.Cells(5).Value}.Concat(Enumerable.Range(16, p.DataGridView5.ColumnCount - 16).Select(Function(i) r.Cells(i).Value)))).ToArray()
    End Function

    ' Form14'u Form20'nin actigi gibi acar (Ogrtmn_Turu "E").
    Private Shared Function Form14_Ac() As Form14
        Dim p = Ekderspuantaj.My.MyProject.Forms.Form14
        p.Ogrtmn_Turu = "E"
        p.Show()
        Ortam.Bekle(200)
        Return p
    End Function

    ' Modal acilan formda islemi calistirir; hata olursa formu kapatip hatayi teste tasir.
    Private Shared Sub Diyalogda(ad As String, islem As Action(Of Form), hatalar As List(Of Exception))
        ' An exception in the handler is stored in hatalar instead of propagating, and each test
        ' asserts the list is empty once the opener returns.
        Ortam.Diyaloglar(ad) = Sub(f)
                                   Try
                                       islem(f)
                                   Catch ex As Exception
                                       hatalar.Add(ex)
                                       If Not f.IsDisposed Then f.Close()
                                   End Try
                               End Sub
    End Sub

    <Fact>
    Public Sub Form20_U_Form14_gunleri_programdan_tatille_ve_toplamlariyla_olusturur()
        Dim k = Ortam.YeniKlasor() : Veri_Hazirla(k)
        Dim Fm = Ekderspuantaj.My.MyProject.Forms
        ' These are filled inside the handler while Form14 is open and are checked only after
        ' Button3 returns.
        Dim hatalar As New List(Of Exception), satirlar As String() = Nothing, tatil As String = Nothing
        Dim hs As Color, gun_adi As String = Nothing
        Diyalogda("Form14", Sub(f)
                                Dim p = CType(f, Form14)
                                Ortam.Bekle(200)
                                Tabloyu_Olustur(p)
                                satirlar = Tablo(p)
                                ' Column 2 of DataGridView1 row 1 is 1 May, the third day, which
                                ' carries R.
                                tatil = p.DataGridView1.Rows(1).Cells(2).Value
                                ' Index 5 is the sixth day, Saturday 4 May. The same offset from
                                ' column 16 gives the colour checked below.
                                gun_adi = p.DataGridView3.Rows(0).Cells(5).Value
                                hs = p.DataGridView5.Rows(0).Cells(16 + 5).Style.BackColor
                                p.Button4.PerformClick()
                            End Sub, hatalar)
        Fm.Form20.Kadromu_Ucretmi = "U"
        Fm.Form20.Show()
        Fm.Form20.Button3.PerformClick()
        Assert.Empty(hatalar)
        Assert.Equal(Beklenen, satirlar)
        Assert.Equal("R", tatil)
        Assert.Equal("Ct", gun_adi)
        ' ToArgb is compared because Color equality also compares names, so a named colour and an
        ' ARGB colour with the same value would differ.
        Assert.Equal(Color.FromArgb(239, 82, 82).ToArgb(), hs.ToArgb())
    End Sub

    <Fact>
    Public Sub Form14_yedegi_Form16_ile_ayni_tabloyu_geri_getirir()
        Dim k = Ortam.YeniKlasor() : Veri_Hazirla(k)
        Dim p = Form14_Ac()
        Tabloyu_Olustur(p)
        ' Changing Burcu's first day from 2 to 5 raises her total from 16 to 19 before the backup
        ' is taken.
        p.DataGridView5.Rows(1).Cells(16).Value = "5"   ' elle duzeltme: satir toplami yeniden hesaplanir
        Dim once = Tablo(p), not8 = p.Label8.Text
        Assert.Equal("Burcu Kaya|5|2|R|2|2|0|0|3|0|4|0|1|0|0|19", once(1))
        p.TextBox1.Text = "Mayis_Puantaj"
        p.Button3.PerformClick()
        Assert.Contains("Yedeginiz Basariyla Kaydedildi.!", Ortam.Mesajlar)
        ' Baska bir donem secilince tablo bosalir.
        p.DateTimePicker1.Value = New Date(2024, 6, 3)
        p.DateTimePicker2.Value = New Date(2024, 6, 9)
        Assert.Equal(0, p.DataGridView5.Rows.Count)

        Dim hatalar As New List(Of Exception)
        Diyalogda("Form16", Sub(f)
                                Dim g = CType(f, Form16).Yedek_bilgiDataGridView
                                g.CurrentCell = g.Rows(0).Cells(1)   ' kullanicinin tiklamasi gibi
                                CType(f, Form16).Button1.PerformClick()
                            End Sub, hatalar)
        ' Button5 opens Form16, whose handler restores the selected backup with Button1.
        p.Button5.PerformClick()
        Assert.Empty(hatalar)
        Assert.Equal(once, Tablo(p))
        Assert.Equal(not8, p.Label8.Text)
        ' Pt and Cr come from T1 and T2, in table row order.
        Assert.Equal({"Pt", "Cr"}, p.DataGridView6.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
        Assert.Equal("R", p.DataGridView1.Rows(1).Cells(2).Value)
        Assert.Equal(Bas, p.DateTimePicker1.Value.Date)
        Assert.Equal(Bit, p.DateTimePicker2.Value.Date)
        ' 29 April to 12 May inclusive is 14 days.
        Assert.Equal(14, p.Gun_Sayisi)
        p.Close()
    End Sub

    <Fact>
    Public Sub Form16_silme_listeyi_D_yedekleriyle_sinirli_tutar()
        Dim k = Ortam.YeniKlasor() : Veri_Hazirla(k)
        Dim db = Path.Combine(k, "veriler.MDB")
        Dim p = Form14_Ac()
        Tabloyu_Olustur(p)
        For Each ad In {"Birinci", "Ikinci"}
            p.TextBox1.Text = ad
            p.Button3.PerformClick()
            Ortam.Bekle(20)
        Next
        ' A backup of another type is inserted directly; it must not appear in Form16's list.
        Ortam.SqlCalistir(db, "INSERT INTO yedek_bilgi (yedek_no, yedek_adi, gun_sayisi, yedek_turu) VALUES ('X1', 'Baska_Tur', 14, 'X')")
        Dim liste As String() = Nothing, hatalar As New List(Of Exception)
        Diyalogda("Form16", Sub(f)
                                Dim g = CType(f, Form16).Yedek_bilgiDataGridView
                                Dim satir = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "Birinci")
                                g.CurrentCell = satir.Cells(1)
                                Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)
                                CType(f, Form16).Button2.PerformClick()
                                ' The list is read after the delete and before the form closes.
                                liste = g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
                                f.Close()
                            End Sub, hatalar)
        p.Button5.PerformClick()
        Assert.Empty(hatalar)
        ' Only Ikinci is left: Birinci was deleted and X1 is kept out by its type.
        Assert.Equal({"Ikinci"}, liste)
        Assert.Equal(0L, Ortam.SqlDeger(db, "SELECT COUNT(*) FROM yedek_bilgi WHERE yedek_adi = 'Birinci'"))
        ' COUNT comes back as a Long, hence 0L and 2L. Two yedek_dagilim rows remain after Birinci
        ' is deleted.
        Assert.Equal(2L, Ortam.SqlDeger(db, "SELECT COUNT(*) FROM yedek_dagilim"))
        p.Close()
    End Sub

    <Fact>
    Public Sub Form17_tahakkuk_cetvelini_Form14_tablosuyla_yazar()
        Dim k = Ortam.YeniKlasor() : Veri_Hazirla(k)
        Dim p = Form14_Ac()
        Tabloyu_Olustur(p)
        Dim hatalar As New List(Of Exception), uyari As String = Nothing
        Diyalogda("Form17", Sub(f)
                                Dim r = CType(f, Form17)
                                ' Form6's handler is registered before Form17's buttons are
                                ' clicked, since one of them opens it. Its label text is kept for
                                ' the check on "taslak".
                                Diyalogda("Form6", Sub(u)
                                                       uyari = CType(u, Form6).Label1.Text
                                                       CType(u, Form6).Button1.PerformClick()
                                                   End Sub, hatalar)
                                r.Button2.PerformClick()
                                r.Button1.PerformClick()
                                r.Close()
                            End Sub, hatalar)
        ' Button2 of Form14 opens Form17.
        p.Button2.PerformClick()
        p.Close()
        Assert.Empty(hatalar)
        Assert.Contains("taslak", uyari)

        Using fs = File.OpenRead(Path.Combine(k, "taslak.xlsm"))
            Dim wb As New XSSFWorkbook(fs)
            Dim s = wb.GetSheetAt(0)
            ' The evaluator turns formula cells into their computed values, so totals compare as
            ' plain numbers such as 44.
            Dim ev = wb.GetCreationHelper().CreateFormulaEvaluator()
            Dim yazi = Function(r As Integer, c As Integer)
                           Dim h = s.GetRow(r - 1)?.GetCell(c - 1)
                           If h Is Nothing Then Return ""
                           If h.CellType = CellType.Formula Then Return ev.Evaluate(h).FormatAsString()
                           Return h.ToString()
                       End Function
            ' Kutular 2 ve 3 (saymanlik, unvan) isaretsiz: sutunlari silinir; S.N., TC, ad, brans, nitelik, 14 gun, toplam.
            Dim satir = Function(r As Integer) String.Join("|", Enumerable.Range(3, 18).Select(Function(c) yazi(r, c)))
            Assert.Equal("Ahmet Yilmaz|MATEMATIK|Maaş Karşılığı|4|3|R|5|1|0|0|4|3|2|5|1|0|0|28", satir(9))
            ' Row 10, between the two teachers, is Ahmet's EK1 item from ek_ders_bilgileri.
            Assert.Equal("EK1-Egzersiz", yazi(10, 5))
            Assert.Equal("Burcu Kaya|FIZIK|Maaş Karşılığı|2|2|R|2|2|0|0|3|0|4|0|1|0|0|16", satir(11))
            Assert.Equal("11111111111", yazi(9, 2))
            ' Column 20 of row 12 adds the teacher totals: 28 + 16 = 44.
            Assert.Equal("44", yazi(12, 20))
            ' Birlestirilen basliklar: GUNLER, ilk gunun tarihi, aylik toplam.
            Assert.Equal({"GÜNLER", Bas.ToLongDateString(), "Aylık Okutulan Ders Saatleri Toplamı"}, {yazi(5, 5), yazi(5, 6), yazi(4, 20)})
            ' KBS aktarimi icin ikinci sayfa: ilk ve son gun sutunu (F=6, S=19).
            Dim ayar = wb.GetSheetAt(1).GetRow(0)
            ' F is column 6, and the 14 days end at 6 + 14 - 1 = 19, column S.
            Assert.Equal({6.0, 19.0}, {ayar.GetCell(2).NumericCellValue, ayar.GetCell(3).NumericCellValue})
        End Using
    End Sub

    <Fact>
    Public Sub Form20_G_secimi_gorevlendirme_ogretmeni_yoksa_uyarip_kapanir()
        Dim k = Ortam.YeniKlasor() : Veri_Hazirla(k)
        Dim Fm = Ekderspuantaj.My.MyProject.Forms
        Fm.Form20.Kadromu_Ucretmi = "U"
        Fm.Form20.Show()
        ' No seeded teacher matches this choice, so a warning is shown and Form14 stays hidden.
        Fm.Form20.RadioButton2.Checked = True
        Fm.Form20.Button3.PerformClick()
        Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Ders Ucretli Hicbir Ogretmen Bulunamadi"))
        Assert.False(Fm.Form14.Visible)
    End Sub

    <Fact>
    Public Sub Form14_34_gunden_uzun_donemi_reddeder_ve_elle_girilen_tatil_kodlarini_uygular()
        Dim k = Ortam.YeniKlasor() : Veri_Hazirla(k)
        Dim p = Form14_Ac()
        ' 1 April to 12 May is 42 days, over 34, so no table is built and no answer needs queuing.
        p.DateTimePicker1.Value = New Date(2024, 4, 1)
        p.DateTimePicker2.Value = Bit
        p.Button1.PerformClick()
        Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Cok Fazla"))
        Assert.Equal(0, p.DataGridView5.Rows.Count)

        p.DateTimePicker1.Value = Bas
        ' Entries typed into DataGridView1 are turned to upper case, as the check after them
        ' shows.
        p.DataGridView1.Rows(1).Cells(0).Value = "s"   ' saglik izni: gun 0 olur
        p.DataGridView1.Rows(1).Cells(1).Value = "r"   ' resmi tatil
        Assert.Equal("S", p.DataGridView1.Rows(1).Cells(0).Value)
        Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)
        p.Button1.PerformClick()
        ' With 29 April as S and 30 April as R, Ahmet's first two days become 0 and R, so his
        ' total is 28 - 4 - 3 = 21.
        Assert.Equal("Ahmet Yilmaz|0|R|R|5|1|0|0|4|3|2|5|1|0|0|21", Tablo(p)(0))
        p.Close()
    End Sub

End Class
