''' <summary>
''' Checks that the yedek2_bilgi adapter's two queries split backups by the 'otomatik_yedek' key,
''' with each returning only its own side.
''' </summary>
Public Class VeriTestleri

    ' Form9 (el ile alinan yedekler) otomatik yedegi listelemez; Form39 yalniz onu bulur.
    <Fact>
    Public Sub Yedek_listesi_otomatik_yedegi_ayirir()
        Dim vt = Path.Combine(Ortam.YeniKlasor(), "veriler.MDB")
        ' One keyed automatic row and one dated manual row, so each query has exactly one match.
        Ortam.SqlCalistir(vt, "INSERT INTO yedek2_bilgi (yedek_no, yedek_adi) VALUES ('otomatik_yedek', 'oto'), ('20240501120000', 'Mayis');")
        Dim tablo As New verilerDataSet.yedek2_bilgiDataTable()
        Dim adaptor As New verilerDataSetTableAdapters.yedek2_bilgiTableAdapter()
        adaptor.Sartli_Doldur(tablo, "otomatik_yedek")
        Assert.Equal({"Mayis"}, tablo.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("yedek_adi"))))
        ' Reuses the same table, so the next assertion also requires this fill to drop the earlier
        ' 'Mayis' row.
        adaptor.Otomatik_Bul(tablo, "otomatik_yedek")
        Assert.Equal({"oto"}, tablo.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("yedek_adi"))))
    End Sub

End Class
