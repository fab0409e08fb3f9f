' Is 3: okulun sabit bilgileri (Form1 Label5 -> Form2): kaydet ve yeniden ac.
Public Class SabitBilgilerTestleri

    <Fact>
    Public Sub Sabit_bilgiler_kaydedilir_ve_yeniden_acilinca_gelir()
        Dim k = Ortam.YeniKlasor()
        Dim vt = Path.Combine(k, "veriler.MDB")
        Dim Formlar = Ekderspuantaj.My.MyProject.Forms
        Formlar.Form1.Show()
        Ortam.Diyalogda("Form2", Sub(f)
                                     Dim s = CType(f, Form2)
                                     s.Kurum_adiTextBox.Text = "  Ataturk Lisesi "
                                     s.Il_ilceTextBox.Text = "Ankara / Cankaya"
                                     ' A path ending in Peryod.MDB is accepted, unlike the
                                     ' baska.mdb path in the next test.
                                     s.VeriyoluTextBox.Text = "/okul/Kasif/Data/Peryod.MDB"
                                     ' This choice shows up below as hesaplama_yontemi "b".
                                     s.RadioButton2.Checked = True
                                     s.Mudur_sabit_ptNumericUpDown.Value = 3
                                     s.Panmy_sabit_cmNumericUpDown.Value = 2
                                     s.DataGridView7.Rows(5).Cells(0).Value = True ' 108 Egzersiz
                                     s.DataGridView7.Rows(16).Cells(0).Value = True ' 119 Nobet Gorevi
                                     s.Button4.PerformClick()
                                 End Sub)
        Ortam.Tikla(Formlar.Form1.Label5)
        Ortam.DiyalogAcildi("Form2")
        Assert.Contains("Sabit Bilgileriniz Basariyla Guncellendi.!", Ortam.Mesajlar)
        ' The name typed with surrounding spaces comes back trimmed.
        Assert.Equal("Ataturk Lisesi", Ortam.SqlDeger(vt, "SELECT kurum_adi FROM kurum"))
        Assert.Equal("/okul/Kasif/Data/Peryod.MDB", Ortam.SqlDeger(vt, "SELECT veriyolu FROM kurum"))
        ' Fields are joined with '|' into one string. The last two, 25 and 20, are not set in the
        ' dialog.
        Assert.Equal("b|3|2|25|20", Ortam.SqlDeger(vt, "SELECT hesaplama_yontemi || '|' || mudur_sabit_pt || '|' || panmy_sabit_cm || '|' || mudur_sabit_ekders || '|' || mudury_sabit_ekders FROM kurum"))
        ' Ordering inside the subquery keeps the joined codes in a fixed order.
        Assert.Equal("108,119", Ortam.SqlDeger(vt, "SELECT group_concat(ek_ders_kodu) FROM (SELECT ek_ders_kodu FROM Planlama_Kalemleri ORDER BY 1)"))

        ' Yeniden acilan form kayitli bilgileri gosterir.
        Formlar.Form2.Dispose()
        ' After Dispose, My.Forms creates a new Form2, so these values must come from the database
        ' again.
        Dim y = Formlar.Form2
        y.Show()
        Ortam.Bekle()
        Assert.Equal("Ataturk Lisesi", y.Kurum_adiTextBox.Text)
        Assert.Equal(3D, y.Mudur_sabit_ptNumericUpDown.Value)
        Assert.True(y.RadioButton2.Checked)
        ' Checked rows are read by their code in column 2.
        Dim secili = y.DataGridView7.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Cells(0).Value = True).Select(Function(r) CStr(r.Cells(2).Value))
        Assert.Equal({"108", "119"}, secili.ToArray())
        y.Close()
        Formlar.Form1.Close()
    End Sub

    <Fact>
    Public Sub Kasif_veritabani_olmayan_yol_kaydedilmez()
        Dim k = Ortam.YeniKlasor()
        Dim Formlar = Ekderspuantaj.My.MyProject.Forms
        Dim s = Formlar.Form2
        s.Show()
        s.Kurum_adiTextBox.Text = "Yeni Ad"
        s.VeriyoluTextBox.Text = "/okul/Kasif/Data/baska.mdb"
        s.Button4.PerformClick()
        Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Kasif Programinin Veritabani Degil"))
        ' The rejected save leaves kurum_adi unchanged, including the new name.
        Assert.Equal("", Ortam.SqlDeger(Path.Combine(k, "veriler.MDB"), "SELECT kurum_adi FROM kurum"))
        s.Close()
    End Sub

End Class
