' Is 12: devamsizliklar (Form1 Label2 -> Form32, Form32 -> Form33): ekle, dolu gunu reddet, sil.
Public Class DevamsizlikTestleri

    <Fact>
    Public Sub Devamsizlik_eklenir_dolu_gun_reddedilir_ve_silinir()
        Dim k = Ortam.YeniKlasor()
        Dim vt = Path.Combine(k, "veriler.MDB")
        ' OgretmenEkle inserts the two teachers in this order, so grid row 1 below is "Ayse Kaya"
        ' and the absences belong to teacher number 2.
        OgretmenTestleri.OgretmenEkle(k, "1", "Ali Veli")
        OgretmenTestleri.OgretmenEkle(k, "2", "Ayse Kaya")
        Dim Formlar = Ekderspuantaj.My.MyProject.Forms
        Formlar.Form1.Show()
        ' The Label2 click only returns after the modal Form32 closes, so results are stored in
        ' these locals inside the callback and asserted afterwards.
        Dim basta, sonra, silinince As Integer
        Dim kayit As Object = Nothing, gunler As Object = Nothing
        Ortam.Diyalogda("Form32", Sub(f)
                                      Dim d = CType(f, Form32)
                                      ' Making row 1 current and pressing Button1 selects the
                                      ' teacher, which Label3 then shows.
                                      d.OgretmenlerDataGridView.CurrentCell = d.OgretmenlerDataGridView.Rows(1).Cells(0)
                                      d.Button1.PerformClick()
                                      Assert.Equal("Ayse Kaya", d.Label3.Text)
                                      ' 7-9 Ekim saglik izni.
                                      Ortam.Diyalogda("Form33", Sub(g)
                                                                    Dim y = CType(g, Form33)
                                                                    ' The range 7–9 Oct 2024 yields one devamsizlik row
                                                                    ' and three devamsizlik_detay rows, one per day.
                                                                    ' ComboBox index 1 is the type stored as "SAGLIK
                                                                    ' IZNI", as the asserted kayit shows.
                                                                    y.DateTimePicker1.Value = New Date(2024, 10, 7)
                                                                    y.DateTimePicker2.Value = New Date(2024, 10, 9)
                                                                    y.ComboBox1.SelectedIndex = 1
                                                                    y.TextBox1.Text = "rapor"
                                                                    y.Button2.PerformClick()
                                                                End Sub)
                                      ' The Form33 handler is registered before Button2 opens
                                      ' Form33 modally; DiyalogAcildi then checks that it really
                                      ' opened.
                                      d.Button2.PerformClick()
                                      Ortam.DiyalogAcildi("Form33")
                                      basta = d.DevamsizlikDataGridView.Rows.Count
                                      ' substr(...,1,10) keeps only the date part of the stored
                                      ' values, so the comparison does not depend on any time
                                      ' portion.
                                      kayit = Ortam.SqlDeger(vt, "SELECT ogretmen_no||'|'||substr(baslangic,1,10)||'|'||substr(bitis,1,10)||'|'||turu||'|'||aciklama FROM devamsizlik")
                                      ' group_concat over an ordered subquery gives one
                                      ' comma-joined string in date order, which makes the three
                                      ' detail days comparable as a single value.
                                      gunler = Ortam.SqlDeger(vt, "SELECT group_concat(t) FROM (SELECT d.ogretmen_no||' '||substr(d.tarih,1,10)||' '||d.turu AS t FROM devamsizlik_detay d JOIN devamsizlik a ON a.kayit_no = d.devamsizlik_kayit_no ORDER BY 1)")
                                      ' 9-10 Ekim: 9 Ekim dolu.
                                      Ortam.Diyalogda("Form33", Sub(g)
                                                                    Dim y = CType(g, Form33)
                                                                    ' 9–10 Oct overlaps the already stored 9 Oct. The
                                                                    ' save is refused with the "Daha Onceden..."
                                                                    ' message, so the detail count stays at 3 rather
                                                                    ' than 5.
                                                                    y.DateTimePicker1.Value = New Date(2024, 10, 9)
                                                                    y.DateTimePicker2.Value = New Date(2024, 10, 10)
                                                                    y.Button2.PerformClick()
                                                                End Sub)
                                      d.Button2.PerformClick()
                                      Ortam.DiyalogAcildi("Form33")
                                      sonra = CInt(Ortam.SqlDeger(vt, "SELECT count(*) FROM devamsizlik_detay"))
                                      ' The queued Yes answers the confirmation box that Button3
                                      ' raises before deleting.
                                      Ortam.Cevaplar.Enqueue(MsgBoxResult.Yes)
                                      d.Button3.PerformClick()
                                      silinince = d.DevamsizlikDataGridView.Rows.Count
                                  End Sub)
        Ortam.Tikla(Formlar.Form1.Label2)
        Ortam.DiyalogAcildi("Form32")
        Assert.Equal(1, basta)
        Assert.Equal("2|2024-10-07|2024-10-09|SAGLIK IZNI|rapor", kayit)
        Assert.Equal("2 2024-10-07 SAGLIK IZNI,2 2024-10-08 SAGLIK IZNI,2 2024-10-09 SAGLIK IZNI", gunler)
        Assert.Equal(3, sonra)
        Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Daha Onceden Baska Bir Devamsizlik Kaydetmissiniz"))
        Assert.Contains("Kaydiniz Basariyla Silinmistir.", Ortam.Mesajlar)
        Assert.Equal(0, silinince)
        ' SQLite count(*) comes back as Long, hence 0L. The detail table is empty as well, so
        ' deleting the record also removed its per-day rows.
        Assert.Equal(0L, Ortam.SqlDeger(vt, "SELECT count(*) FROM devamsizlik"))
        Assert.Equal(0L, Ortam.SqlDeger(vt, "SELECT count(*) FROM devamsizlik_detay"))
        ' Form32 is disposed so the My.Forms default instance is not reused with this test's
        ' state.
        Formlar.Form32.Dispose() : Formlar.Form1.Close()
    End Sub

End Class
