' Isler 4-6: ogretmenler Kasif'ten (Form3), nobet gunleri Nobet Atama'dan (Form19), elle girilen ogretmen (Form25).
Public Class OgretmenTestleri

    ' Kasif'in peryod.mdb'sinin kucuk bir kopyasi (programin klasoru disinda); yolu kurum.veriyolu'na yazilir.
    Friend Shared Function KasifVeritabani(k As String, ParamArray ogretmenler() As String) As String
        Dim yol = Path.Combine(k, "Kasif", "peryod.mdb")
        Directory.CreateDirectory(Path.GetDirectoryName(yol))
        Dim sql = "CREATE TABLE TABLO_OGRETMEN ([INDEX] INTEGER, ADI TEXT, KODU TEXT, BRANSI TEXT, UNVAN_ID INTEGER, NOBET_GUN_ID INTEGER, NOBET_YERI TEXT, SAGP TEXT);" &
                  "CREATE TABLE OGRETMEN_HAFTALIK_DERS_PROGRAMI (OGRETMEN_ID INTEGER, GUN_ID INTEGER, TOPLAM_DERS_SAATI INTEGER, OGRETMEN_GUN_ID INTEGER);"
        For Each o In ogretmenler ' "INDEX|ADI|BRANSI"
            Dim p = o.Split("|"c)
            sql &= "INSERT INTO TABLO_OGRETMEN VALUES (" & p(0) & ", '" & p(1) & "', 'K" & p(0) & "', '" & p(2) & "', 1, 0, '', '');"
        Next
        Ortam.SqlCalistir(yol, sql)
        Ortam.SqlCalistir(Path.Combine(k, "veriler.MDB"), "UPDATE kurum SET veriyolu = '" & yol & "'")
        Return yol
    End Function

    Friend Shared Sub OgretmenEkle(k As String, kodu As String, adi As String, Optional rehberlik As String = "yok")
        Ortam.SqlCalistir(Path.Combine(k, "veriler.MDB"), "INSERT INTO ogretmenler VALUES ('" & kodu & "', '" & adi & "', 'Kimya', 'BR', 'Brans Ogretmeni', '111', '222', 18, 0, '" & rehberlik & "', 'E', 'yok', 'H', 'H')")
    End Sub

    <Fact>
    Public Sub Ogretmen_islemleri_menusu_iki_formu_acar()
        Ortam.YeniKlasor()
        Dim Formlar = Ekderspuantaj.My.MyProject.Forms
        Formlar.Form1.Show()
        Ortam.Diyalogda("Form24", Sub(f)
                                      Ortam.Diyalogda("Form3", Sub(g) Assert.True(g.Visible))
                                      CType(f, Form24).Button1.PerformClick()
                                      Ortam.DiyalogAcildi("Form3")
                                      Ortam.Diyalogda("Form25", Sub(g) Assert.True(g.Visible))
                                      CType(f, Form24).Button2.PerformClick()
                                      Ortam.DiyalogAcildi("Form25")
                                  End Sub)
        Ortam.Tikla(Formlar.Form1.Label9)
        Ortam.DiyalogAcildi("Form24")
        Formlar.Form3.Dispose() : Formlar.Form25.Dispose() : Formlar.Form1.Close()
    End Sub

    <Fact>
    Public Sub Kasiften_yeni_ogretmen_eklenir_kayitli_olan_guncellenir_ve_biri_kaydedilir()
        Dim k = Ortam.YeniKlasor()
        Dim vt = Path.Combine(k, "veriler.MDB")
        OgretmenEkle(k, "2", "Ayse Eski", "Pt")
        KasifVeritabani(k, "1|Ali Veli|Matematik", "2|Ayse Kaya|Fizik")
        Dim s = Ekderspuantaj.My.MyProject.Forms.Form3
        s.Show()
        Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)
        s.Button1.PerformClick()
        Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("1 Adet Ogretmen") AndAlso m.Contains("-(Ali Veli)-"))
        Assert.True(File.Exists(Path.Combine(k, "Tampon", "peryod.mdb")))
        Assert.Equal("Ali Veli|Matematik|15|yok|H|E", Ortam.SqlDeger(vt, "SELECT adi||'|'||bransi||'|'||maas_karsiligi||'|'||rehberlik||'|'||ders_ucretli||'|'||rehberlik_kulup_isle FROM ogretmenler WHERE ogretmen_kodu = '1'"))
        Assert.Equal("Ayse Kaya|Fizik|18|Pt", Ortam.SqlDeger(vt, "SELECT adi||'|'||bransi||'|'||maas_karsiligi||'|'||rehberlik FROM ogretmenler WHERE ogretmen_kodu = '2'"))
        Assert.Equal(2, s.OgretmenlerDataGridView.Rows.Count)

        ' Ali Veli'yi sec, bilgilerini getir, duzelt ve kaydet.
        s.OgretmenlerDataGridView.CurrentCell = s.OgretmenlerDataGridView.Rows(1).Cells(1)
        s.Button2.PerformClick()
        Assert.Equal("1", s.TextBox1.Text)
        s.TextBox4.Text = "12345678901"
        s.TextBox6.Text = "20"
        s.ComboBox5.SelectedIndex = s.ComboBox5.Items.IndexOf("BR - Brans Ogretmeni")
        s.RadioButton9.Checked = True ' Sali nobeti: 119 isaretlenir
        s.CheckBox2.Checked = True ' yuksek lisans: 110 isaretlenir
        s.CheckBox4.Checked = False
        Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)
        s.Button3.PerformClick()
        Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Ogretmen Bilgileriniz Basariyla Guncellendi"))
        Assert.Equal("Ali Veli|BR|Brans Ogretmeni|12345678901|20|Sl|H|E|H", Ortam.SqlDeger(vt, "SELECT adi||'|'||unvan_kodu||'|'||unvan_adi||'|'||tc_no||'|'||maas_karsiligi||'|'||rehberlik||'|'||ders_ucretli||'|'||yuksek_lisans||'|'||rehberlik_kulup_isle FROM ogretmenler WHERE ogretmen_kodu = '1'"))
        Assert.Equal("110,119", Ortam.SqlDeger(vt, "SELECT group_concat(ek_ders_kodu) FROM (SELECT ek_ders_kodu FROM ek_ders_bilgileri WHERE ogretmen_kodu = '1' ORDER BY 1)"))
        Assert.Equal("", s.TextBox1.Text)
        s.Close()
    End Sub

    <Fact>
    Public Sub Nobet_gunleri_nobet_atamadan_alinir()
        Dim k = Ortam.YeniKlasor()
        Dim vt = Path.Combine(k, "veriler.MDB")
        OgretmenEkle(k, "1", "Ali Veli")
        OgretmenEkle(k, "2", "Ayse Kaya", "Pt")
        Ortam.SqlCalistir(vt, "INSERT INTO ek_ders_bilgileri VALUES ('2', '119', 'Nobet Gorevi')")
        Dim asistan = Path.Combine(k, "Nobet", "Asistan.MDB")
        Directory.CreateDirectory(Path.GetDirectoryName(asistan))
        Ortam.SqlCalistir(asistan, "CREATE TABLE ogretmen_bilgi (ogretmen TEXT, nobet_dagilimi TEXT);" &
                          "INSERT INTO ogretmen_bilgi VALUES ('Ali Veli', 'Sali - Bahce');" &
                          "INSERT INTO ogretmen_bilgi VALUES ('Ayse Kaya', 'Cumartesi - Kapi');")
        Dim s = Ekderspuantaj.My.MyProject.Forms.Form3
        s.Show()
        Dim liste As String = Nothing
        Ortam.Diyalogda("Form19", Sub(f)
                                      Dim n = CType(f, Form19)
                                      n.VeriyoluTextBox.Text = asistan
                                      n.Button9.PerformClick()
                                      liste = String.Join(";", n.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & "=" & r.Cells(1).Value))
                                      Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)
                                      n.Button1.PerformClick()
                                  End Sub)
        s.Button6.PerformClick()
        Ortam.DiyalogAcildi("Form19")
        Assert.Equal("Ali Veli=Sali;Ayse Kaya=yok", liste)
        Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Nobet Gunleri Basariyla Alinip Guncellendi"))
        Assert.Equal("Sl", Ortam.SqlDeger(vt, "SELECT rehberlik FROM ogretmenler WHERE ogretmen_kodu = '1'"))
        Assert.Equal("yok", Ortam.SqlDeger(vt, "SELECT rehberlik FROM ogretmenler WHERE ogretmen_kodu = '2'"))
        Assert.Equal("1", Ortam.SqlDeger(vt, "SELECT group_concat(ogretmen_kodu) FROM ek_ders_bilgileri WHERE ek_ders_kodu = '119'"))
        s.Close()
    End Sub

    <Fact>
    Public Sub Elle_yeni_ogretmen_ek_ders_kalemleriyle_kaydedilir()
        Dim k = Ortam.YeniKlasor()
        Dim vt = Path.Combine(k, "veriler.MDB")
        Dim s = Ekderspuantaj.My.MyProject.Forms.Form25
        s.Show()
        s.TextBox2.Text = "Zeynep Ak"
        s.TextBox3.Text = "Sinif"
        s.TextBox4.Text = "98765432109"
        s.TextBox5.Text = "77"
        s.TextBox6.Text = "18"
        s.Button1.PerformClick()   ' unvan secilmeden: kutu "-- SECINIZ --" ile acilir
        Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Hicbir Unvan Secmemissiniz"))
        s.ComboBox5.SelectedIndex = s.ComboBox5.Items.IndexOf("SN - Sinif Ogretmeni")
        s.CheckBox1.Checked = True
        s.RadioButton10.Checked = True ' Carsamba nobeti: 119 isaretlenir
        s.DataGridView7.Rows(13).Cells(0).Value = True ' 116 Takviye Kursu - Gunduz
        Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)
        s.Button1.PerformClick()
        Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Ogretmeniniz Programa Basariyla Eklendi"))
        Dim kodu = CStr(Ortam.SqlDeger(vt, "SELECT ogretmen_kodu FROM ogretmenler"))
        Assert.StartsWith(CStr(Now.Year), kodu)
        Assert.Equal("Zeynep Ak|Sinif|SN|Sinif Ogretmeni|98765432109|77|18|Cr|E|H|H", Ortam.SqlDeger(vt, "SELECT adi||'|'||bransi||'|'||unvan_kodu||'|'||unvan_adi||'|'||tc_no||'|'||saymanlik_no||'|'||maas_karsiligi||'|'||rehberlik||'|'||ders_ucretli||'|'||yuksek_lisans||'|'||rehberlik_kulup_isle FROM ogretmenler"))
        Assert.Equal("116,119", Ortam.SqlDeger(vt, "SELECT group_concat(ek_ders_kodu) FROM (SELECT ek_ders_kodu FROM ek_ders_bilgileri WHERE ogretmen_kodu = '" & kodu & "' ORDER BY 1)"))
        Assert.Equal(1, s.OgretmenlerDataGridView.Rows.Count)
        s.Close()
    End Sub

End Class
