' Tests the Form4 timesheet that Form20 opens with Kadromu_Ucretmi "K": May 2024 totals with a
' holiday and leave, editing one day through Form23, named backups through Form31 with Form8 and
' Form9, and the automatic exit backup restored on the next opening. VeriKur seeds a fresh
' database, Form4teCalistir opens Form4 modally and runs the test body once it is ready, TabloKur
' builds the May table and Kapat leaves without saving. Message boxes take their answers from the
' Ortam.Cevaplar queue in the order they are asked, so where each Enqueue sits matters. Reflection
' is used to call DataGridView's protected OnCellDoubleClick.
Imports System.Reflection

' Kadrolu ogretmen puantaji (Form20 "K" -> Form4), gun duzenleyici (Form23) ve yedekler (Form31 -> Form8 / Form9, Form39).
Public Class KadroPuantajTestleri

    ' Iki ogretmen ("H", maas karsiligi 15), haftada 20 ve 24 saatlik ders programi, ilkine 15 Mayis 2024 saglik izni.
    Private Shared Function VeriKur() As String
        Dim vt = Path.Combine(Ortam.YeniKlasor(), "veriler.MDB")
        ' The rows fill all 14 current ogretmenler columns. T1's weekly program is 4+4+4+4+4 = 20
        ' hours and T2's is 6+6+4+4+4 = 24. The leave needs both the devamsizlik row and its
        ' single detail row for 15 May.
        Ortam.SqlCalistir(vt, "INSERT INTO ogretmenler VALUES ('T1', 'ALI VELI', 'Matematik', 'OG', 'Ogretmen', '11111111110', '1', 15, 0, 'H', 'H', 'H', 'H', 'H');" &
            "INSERT INTO ogretmenler VALUES ('T2', 'AYSE KARA', 'Fizik', 'OG', 'Ogretmen', '22222222220', '2', 15, 0, 'H', 'H', 'H', 'H', 'H');" &
            "INSERT INTO ders_programlari VALUES ('P1', '2024-01-01', '2024-12-31');" &
            "INSERT INTO ders_programlari_detay VALUES ('P1', 'T1', 4, 4, 4, 4, 4, 0, 0, '');" &
            "INSERT INTO ders_programlari_detay VALUES ('P1', 'T2', 6, 6, 4, 4, 4, 0, 0, '');" &
            "INSERT INTO devamsizlik VALUES ('D1', 'T1', '2024-05-15', '2024-05-15', 'SAGLIK IZNI', '', 'E');" &
            "INSERT INTO devamsizlik_detay VALUES ('D1', 'T1', '2024-05-15', 'SAGLIK IZNI', 'E');")
        Return vt
    End Function

    ' Form20'yi "K" ile acar; Button3 Form4'u ShowDialog ile gosterir. Islem, Form4'un Shown'u (ve onun acabildigi
    ' diyaloglar) bittikten sonra Form4'un icinde calisir; Form4 kapaninca doner.
    Private Shared Sub Form4teCalistir(islem As Action(Of Form4))
        Dim F = Ekderspuantaj.My.MyProject.Forms
        Dim sarici As Action(Of Form) = Nothing
        ' Form4 counts as ready when grid row 0 exists and is ReadOnly, and no other modal form is
        ' open, so prompts Form4 raises while opening have been answered. Otherwise the wrapper
        ' re-registers itself to be tried again.
        sarici = Sub(d)
                     Dim f4 = CType(d, Form4)
                     Dim hazir = f4.DataGridView1.Rows.Count > 0 AndAlso f4.DataGridView1.Rows(0).ReadOnly AndAlso
                         Not Application.OpenForms.Cast(Of Form)().Any(Function(o) o IsNot d AndAlso o.Modal)
                     If hazir Then islem(f4) Else Ortam.Diyaloglar("Form4") = sarici
                 End Sub
        Ortam.Diyaloglar("Form4") = sarici
        ' Kadromu_Ucretmi must be set before Button3, which opens Form4 and returns only after
        ' Form4 closes.
        F.Form20.Kadromu_Ucretmi = "K"
        F.Form20.Show()
        F.Form20.Button3.PerformClick()
    End Sub

    ' Mayis 2024 tablosu (1 Mayis resmi tatil "R"); tablo 29 Nisan - 2 Haziran, gun sutunlari 3'ten baslar.
    Private Shared Sub TabloKur(f As Form4)
        f.DateTimePicker1.Value = New Date(2024, 5, 1)
        f.DateTimePicker2.Value = New Date(2024, 5, 31)
        ' The queued Yes answers the prompt that Button1 raises while building the table.
        Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)
        f.Button1.PerformClick()
    End Sub

    ' CIKIS ile kaydetmeden kapatir (Form4 kapanir ve atilir; sonraki acilis yeni bir Form4 ile baslar).
    Private Shared Sub Kapat(f As Form4)
        Ortam.Cevaplar.Enqueue(MsgBoxResult.No)
        f.Button4.PerformClick()
    End Sub

    Private Shared Function Sutun(gun As Integer) As Integer
        ' The table starts on 29 April at column 3, so 29 Apr is column 3, 30 Apr column 4 and 1
        ' May column 5 = Sutun(1); 15 May is Sutun(15) = 19.
        Return gun + 4
    End Function

    Private Shared Function Toplam(f As Form4, satir As Integer) As Object
        ' The last column is the image column that Goruntu also skips, so the total sits in the
        ' one before it.
        Return f.DataGridView5.Rows(satir).Cells(f.DataGridView5.Columns.Count - 2).Value
    End Function

    ' Tablonun yazisi ve renkleri (resim sutunu haric), karsilastirmak icin.
    Private Shared Function Goruntu(f As Form4) As List(Of String)
        Dim l As New List(Of String)
        For Each r As DataGridViewRow In f.DataGridView5.Rows
            ' Take(Count - 1) drops the image column; each cell is encoded as value/ARGB back
            ' colour/tooltip so whole tables can be compared.
            l.Add(String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Take(r.Cells.Count - 1).Select(Function(c) CStr(c.Value) & "/" & c.Style.BackColor.ToArgb() & "/" & c.ToolTipText)))
        Next
        Return l
    End Function

    <Fact>
    Public Sub Tablo_iki_ogretmen_icin_tatil_ve_izinle_toplamlari_hesaplar()
        VeriKur()
        Ortam.Cevaplar.Enqueue(MsgBoxResult.No)   ' son calisma yuklenmesin
        Dim toplamlar As New List(Of Object), etiketler As New List(Of Object)
        Dim izin As DataGridViewCell = Nothing, tatil As Object = Nothing
        Form4teCalistir(Sub(f)
                            TabloKur(f)
                            For i = 0 To f.DataGridView5.Rows.Count - 1
                                ' Column 2 holds the row label; each teacher has five rows, in the
                                ' order asserted below.
                                etiketler.Add(f.DataGridView5.Rows(i).Cells(2).Value)
                                toplamlar.Add(Toplam(f, i))
                            Next
                            izin = f.DataGridView5.Rows(0).Cells(Sutun(15))
                            tatil = f.DataGridView5.Rows(0).Cells(Sutun(1)).Value
                            Kapat(f)
                        End Sub)
        Assert.Equal({"Ders Programi", "Maas Karsiligi", "101-Gündüz", "Planlama", "Rehberlik ve Kulüp",
                      "Ders Programi", "Maas Karsiligi", "101-Gündüz", "Planlama", "Rehberlik ve Kulüp"}, etiketler.Select(Function(x) CStr(x)))
        ' Ali Veli: 23 is gunu - tatil - izin = 21 gun x 4 = 84; haftada 15 maas karsiligi, fazlasi 101 (tatil ve izin
        ' haftasinda 1, digerlerinde 5; 29-30 Nisan sayilmaz); planlama haftalik 16 saatte 1, 20'de 2.
        ' Ayse Kara: 22 gunde 104 saat.
        Assert.Equal({84, 68, 16, 7, 0, 104, 66, 38, 8, 0}, toplamlar.Select(Function(x) CInt(x)))
        ' Worked example for Ayse Kara's 104: 4 Mondays and 4 Tuesdays × 6 = 48, 4 working
        ' Wednesdays (1 May is off) × 4 = 16, 5 Thursdays and 5 Fridays × 4 = 40. Row 0 at
        ' Sutun(1) is 1 May and carries R.
        Assert.Equal("R", CStr(tatil))
        Assert.Equal("S", CStr(izin.Value))
        Assert.Equal("SAGLIK IZNI", izin.ToolTipText)
        ' The leave day shows S, the leave type as tooltip and a purple background.
        Assert.Equal(Color.FromArgb(163, 73, 164), izin.Style.BackColor)
    End Sub

    <Fact>
    Public Sub Gun_duzenleyici_izni_kaldirir_ve_tablo_yeniden_hesaplanir()
        VeriKur()
        Ortam.Cevaplar.Enqueue(MsgBoxResult.No)
        Dim onceki As Object = Nothing, sonraki As New List(Of Object), hucre As DataGridViewCell = Nothing
        Dim acilan As Integer = -1
        Form4teCalistir(Sub(f)
                            TabloKur(f)
                            onceki = Toplam(f, 0)
                            Ortam.Diyaloglar("Form23") = Sub(d)
                                                             Dim f23 = CType(d, Form23)
                                                             ' Form23 opens with the cell's current state
                                                             ' selected; index 0 means no leave, and TextBox1
                                                             ' gives the hours for that day.
                                                             acilan = f23.ComboBox1.SelectedIndex
                                                             f23.ComboBox1.SelectedIndex = 0   ' IZIN YOK
                                                             f23.TextBox1.Text = "4"
                                                             f23.Button1.PerformClick()
                                                         End Sub
                            hucre = f.DataGridView5.Rows(0).Cells(Sutun(15))
                            f.DataGridView5.CurrentCell = hucre
                            f.DataGridView5.BeginEdit(False)   ' Mono'da cift tiklamanin ikinci tiklamasi duzenlemeyi baslatir
                            ' OnCellDoubleClick is protected, so it is called by reflection to act
                            ' as the double-click that opens Form23 for this cell.
                            GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView5, {New DataGridViewCellEventArgs(hucre.ColumnIndex, 0)})
                            For i = 0 To 3
                                sonraki.Add(Toplam(f, i))
                            Next
                            Kapat(f)
                        End Sub)
        Assert.Equal(2, acilan)   ' saglik izni secili acildi
        ' The cell now holds 4 hours with no tooltip, and the totals are read again after Form23
        ' closed.
        Assert.Equal("4", CStr(hucre.Value))
        Assert.Equal("", hucre.ToolTipText)
        Assert.Equal(84, CInt(onceki))
        ' Izin haftasi 20 saate cikar: 101 satiri 1 yerine 5, planlama 1 yerine 2.
        Assert.Equal({88, 68, 20, 8}, sonraki.Select(Function(x) CInt(x)))
    End Sub

    <Fact>
    Public Sub Adli_yedek_Form8_ile_alinir_Form9_ile_ayni_tablo_geri_gelir_ve_silinir()
        Dim vt = VeriKur()
        Ortam.Cevaplar.Enqueue(MsgBoxResult.No)
        Dim once, sonra As List(Of String), arada As Integer = -1, silinmeden As Object = Nothing
        Form4teCalistir(Sub(f)
                            Dim Fm = Ekderspuantaj.My.MyProject.Forms
                            TabloKur(f)
                            once = Goruntu(f)
                            Ortam.Diyaloglar("Form31") = Sub(d)
                                                             ' PictureBox4 opens Form31. Button1 leads to Form8,
                                                             ' where the table is saved under a name; Button13
                                                             ' leads to Form9, which lists backups.
                                                             Fm.Form31.Button1.PerformClick()
                                                             d.Close()
                                                             d.Dispose()
                                                         End Sub
                            Ortam.Diyaloglar("Form8") = Sub(d)
                                                            CType(d, Form8).TextBox1.Text = "Mayis_Puantaj"
                                                            CType(d, Form8).Button1.PerformClick()
                                                        End Sub
                            Ortam.Tikla(f.PictureBox4)
                            ' Baska bir ay secilince tablo bosalir.
                            f.DateTimePicker1.Value = New Date(2024, 6, 3)
                            ' Choosing June empties the table, so a matching table afterwards can
                            ' only come from the backup.
                            arada = f.DataGridView5.Rows.Count
                            Ortam.Diyaloglar("Form31") = Sub(d) Fm.Form31.Button13.PerformClick()
                            Ortam.Diyaloglar("Form9") = Sub(d) CType(d, Form9).Button1.PerformClick()
                            Ortam.Tikla(f.PictureBox4)
                            sonra = Goruntu(f)
                            ' Two teachers × five rows = 10 rows in yedek2_ana_tablo for the saved
                            ' table.
                            silinmeden = Ortam.SqlDeger(vt, "SELECT COUNT(*) FROM yedek2_ana_tablo")
                            Ortam.Diyaloglar("Form31") = Sub(d)
                                                             Fm.Form31.Button13.PerformClick()
                                                             d.Close()
                                                             d.Dispose()
                                                         End Sub
                            Ortam.Diyaloglar("Form9") = Sub(d)
                                                            ' The Yes is queued inside the handler so it is the
                                                            ' next answer when Button2 asks to confirm the
                                                            ' delete.
                                                            Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)
                                                            CType(d, Form9).Button2.PerformClick()
                                                            d.Close()
                                                            d.Dispose()
                                                        End Sub
                            Ortam.Tikla(f.PictureBox4)
                            Kapat(f)
                        End Sub)
        Assert.Contains(Ortam.Mesajlar, Function(m) m.StartsWith("Yedeginiz Basariyla Kaydedildi"))
        Assert.Equal(0, arada)
        Assert.Equal(once, sonra)
        Assert.Equal(10L, CLng(silinmeden))
        Assert.Contains(Ortam.Mesajlar, Function(m) m.StartsWith("Yedeginiz Sistemden Basariyla Silindi"))
        ' Deleting clears both the backup's header row and its table rows.
        Assert.Equal(0L, CLng(Ortam.SqlDeger(vt, "SELECT COUNT(*) FROM yedek2_bilgi")))
        Assert.Equal(0L, CLng(Ortam.SqlDeger(vt, "SELECT COUNT(*) FROM yedek2_ana_tablo")))
    End Sub

    <Fact>
    Public Sub Cikista_alinan_otomatik_yedek_sonraki_acilista_Form39_ile_geri_yuklenir()
        Dim vt = VeriKur()
        Ortam.Cevaplar.Enqueue(MsgBoxResult.No)
        Dim once, sonra As List(Of String)
        Form4teCalistir(Sub(f)
                            TabloKur(f)
                            once = Goruntu(f)
                            ' Answering Yes to the save question on exit stores the backup
                            ' 'otomatik_yedek' checked below.
                            Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)   ' kaydedilsin mi
                            f.Button4.PerformClick()
                        End Sub)
        Assert.Equal(1L, CLng(Ortam.SqlDeger(vt, "SELECT COUNT(*) FROM yedek2_bilgi WHERE yedek_no = 'otomatik_yedek'")))
        ' Queued before reopening, this Yes answers the load-last-work prompt, so the table shows
        ' up without calling TabloKur.
        Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)   ' son calisma yuklensin
        Form4teCalistir(Sub(f)
                            sonra = Goruntu(f)
                            Kapat(f)
                        End Sub)
        Assert.Equal(once, sonra)
    End Sub

    <Fact>
    Public Sub Reddeder_tablosuz_yedek_tatil_gunu_duzenleme_ayni_adli_yedek_ve_yedeksiz_geri_yukleme()
        Dim vt = VeriKur()
        ' With no previous work saved, this Yes leads to "Daha Once Yaptiginiz Bir Calisma
        ' Bulunamadi".
        Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)   ' son calisma yuklensin: hic yok
        Dim duzenleyiciAcildi As Boolean
        Form4teCalistir(Sub(f)
                            Dim Fm = Ekderspuantaj.My.MyProject.Forms
                            Ortam.Diyaloglar("Form31") = Sub(d)
                                                             Fm.Form31.Button1.PerformClick()
                                                             d.Close()
                                                             d.Dispose()
                                                         End Sub
                            ' A backup asked for before any table exists is refused with "Henuz
                            ' Tablo Olusturulmamis.".
                            Ortam.Tikla(f.PictureBox4)
                            ' 45 gunden uzun aralik uyarilir; tablo onceki takvimle kurulur.
                            f.DateTimePicker1.Value = New Date(2024, 3, 1)
                            f.DateTimePicker2.Value = New Date(2024, 5, 31)
                            Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("45 Gunden Uzun"))
                            Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)
                            f.Button1.PerformClick()
                            TabloKur(f)
                            Ortam.Diyaloglar("Form23") = Sub(d)
                                                             duzenleyiciAcildi = True
                                                             CType(d, Form23).Button2.PerformClick()
                                                         End Sub
                            ' Sutun(1) is the 1 May holiday, so the double-click gives "Resmi
                            ' Tatil Gunudur" and Form23 must not open.
                            f.DataGridView5.CurrentCell = f.DataGridView5.Rows(0).Cells(Sutun(1))
                            GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView5, {New DataGridViewCellEventArgs(Sutun(1), 0)})
                            ' Yazilmakta olan hucre de duzenleyiciyi acmaz.
                            f.DataGridView5.CurrentCell = f.DataGridView5.Rows(0).Cells(Sutun(2))
                            ' The cell is put in edit mode with changed text, the double-click is
                            ' ignored there, and CancelEdit discards the "7". The handler is then
                            ' removed so it cannot catch a later dialog.
                            f.DataGridView5.BeginEdit(False)
                            f.DataGridView5.EditingControl.Text = "7"
                            f.DataGridView5.NotifyCurrentCellDirty(True)
                            GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView5, {New DataGridViewCellEventArgs(Sutun(2), 0)})
                            f.DataGridView5.CancelEdit()
                            Ortam.Diyaloglar.Remove("Form23")
                            ' Saving twice under "Mayis" makes the second save refused with "Mayis
                            ' Adiyla Daha Once Alinmis", leaving one yedek2_bilgi row. Only on the
                            ' second pass does the handler close and dispose Form8.
                            For i = 1 To 2
                                Ortam.Diyaloglar("Form31") = Sub(d)
                                                                 Fm.Form31.Button1.PerformClick()
                                                                 d.Close()
                                                                 d.Dispose()
                                                             End Sub
                                Ortam.Diyaloglar("Form8") = Sub(d)
                                                                CType(d, Form8).TextBox1.Text = "Mayis"
                                                                CType(d, Form8).Button1.PerformClick()
                                                                If i = 2 Then d.Close() : d.Dispose()
                                                            End Sub
                                Ortam.Tikla(f.PictureBox4)
                            Next
                            Kapat(f)
                        End Sub)
        Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Daha Once Yaptiginiz Bir Calisma Bulunamadi"))
        Assert.Contains("Henuz Tablo Olusturulmamis.", Ortam.Mesajlar)
        Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Resmi Tatil Gunudur"))
        Assert.False(duzenleyiciAcildi)
        Assert.Contains(Ortam.Mesajlar, Function(m) m.StartsWith("Mayis Adiyla Daha Once Alinmis"))
        Assert.Equal(1L, CLng(Ortam.SqlDeger(vt, "SELECT COUNT(*) FROM yedek2_bilgi")))
    End Sub

End Class
