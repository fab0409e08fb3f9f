Imports System.IO.Compression
Imports System.Management
Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dyk_programlariTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.dyk_programlariTableAdapter
    Friend WithEvents Dyk_programlariDataGridView As System.Windows.Forms.DataGridView

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)

        ' Each row of DataGridView2 is one teacher: the name is in cell 1, the teacher code is
        ' written into cell 0 further down, and cells 2 to 8 hold Monday to Sunday hours.
        If DataGridView2.Rows.Count = 0 Then   '  DataGridView2 Kasif_Yeni_Ogretmenleri_Ekleme_Guncelleme_Formdaki DataGridView idi.
            MsgBox("          Listenizde Hicbir Ogretmen Bulunamadi.", , "Liste Bos")
            Exit Sub
        End If
        ' Refresh paints the wait label at once, because the rest of the handler runs on the UI
        ' thread without yielding; every exit path below hides the label again.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim s, k, k2, k3, k10, k11, k22 As String
        Dim baslangic, bitis As Date
        ' CDate parses the pickers' displayed text with the current culture, so the date format
        ' shown in the pickers must be one that CDate accepts.
        baslangic = CDate(DateTimePicker3.Text)
        bitis = CDate(DateTimePicker4.Text)

        ' Equal dates pass this test, but the weekday test below then rejects them, because one
        ' day cannot be both Monday and Sunday.
        If bitis < baslangic Then
            MsgBox("          D.Y.K. Programinin Gecerli Olacagi Tarih Araliginda Hata Var. Bitis Tarihi, Baslangic Tarihinden Daha Onceki Bir Tarih Olarak Secilmis.", , "Tarih Secim Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        Dim w, a, b, c, d, e1, f, g As Integer
        Dim Program_Kodu As String

        ' Start and end must be a Monday and a Sunday, so the range covers whole weeks: for
        ' example, a Monday start and a Sunday end 13 days later is two weeks.
        If baslangic.DayOfWeek <> DayOfWeek.Monday Or bitis.DayOfWeek <> DayOfWeek.Sunday Then                          '  "Monday" in Türkçe si "PAZARTESI", 
            MsgBox("          D.Y.K. Programlari 1 veya Birkac Haftalik Olarak Sisteme Islenmektedir. Bu Sebeple D.Y.K. Programinin Gecerlilik Tarih Araligini Secerken, Baslangic Tarihi Olarak PAZARTESI Gunune Ait Bir Tarih, Bitis Tarihi Olarak PAZAR Gunune Ait Bir Tarih Secilmelidir.", , "Tarih Secimini Duzeltin")
            ExcelBekle.Visible = False
            Exit Sub
        End If
        '  "Sunday" in Türkçe si "PAZAR"


        Dim BIRKONTROL As Boolean = True


        ' Cakisma_Kontrol runs with the start date, the end date and the whole range, and the
        ' result is read from Dyk_programlariDataGridView. Any row shown after any call marks a clash
        ' with a saved program.
        Dyk_programlariTableAdapter.Cakisma_Kontrol(VerilerDataSet.dyk_programlari, baslangic, baslangic, baslangic, baslangic)

        If Dyk_programlariDataGridView.Rows.Count > 0 Then BIRKONTROL = False

        Dyk_programlariTableAdapter.Cakisma_Kontrol(VerilerDataSet.dyk_programlari, bitis, bitis, bitis, bitis)

        If Dyk_programlariDataGridView.Rows.Count > 0 Then BIRKONTROL = False

        Dyk_programlariTableAdapter.Cakisma_Kontrol(VerilerDataSet.dyk_programlari, bitis, baslangic, baslangic, bitis)
        If Dyk_programlariDataGridView.Rows.Count > 0 Then BIRKONTROL = False

        If BIRKONTROL = False Then
            MsgBox("          Secmis Oldugunuz D.Y.K. Programi Gecerlilik Tarih Araligina Ait Bir veya Birkac Gun Icin, Daha Onceden Sisteme Kaydedilmis Baska Bir D.Y.K. Programi Var. Ayni Gunlere Ait Farkli D.Y.K. Programlarinin Kaydedilmesi, Hesaplamalar Sirasinda Karisikliklara Sebebiyet Verir. Lutfen Sisteme Daha Once Kaydedilmemis Gunleri Iceren Bir Tarih Araligi Seciniz.", , "Tarih Cakismasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        Try
            ' Row 0, cell 6 of the settings grid holds the path of the scheduling program's
            ' database file. An empty grid or an unconvertible cell throws, and the Catch stops
            ' the import.
            s = Trim(KurumDataGridView.Rows(0).Cells(6).Value)  '  KURUM Tablosu Alaninda "Kasif Veritabaninin Bulundugu Dosya Yolu" Kayitli.

        Catch ex As Exception
            MsgBox("          Kasif Veritabaninin Bulundugu (Peryod.mdb) Yolu Sisteme Girmemissiniz. Lutfen Ana Sayfadaki (Sabit Bilgiler) Bolumune Gidip Veritabaninizin Yolunu Kaydedin", , "Veri Yolu Bulunamadi")
            ExcelBekle.Visible = False
            Exit Sub
        End Try

        k11 = My.Computer.FileSystem.CurrentDirectory & "\"    '  Uygulama yolunu bulmak için CurrentDirectory yi kullanmassan 5 sn kadar bi yerde takılıyor.

        Try
            ' Any error here is ignored, so the copy below always runs. The copy overwrites its
            ' target anyway.
            My.Computer.FileSystem.DeleteFile(k11 & "Tampon\peryod.mdb")
        Catch Ex As Exception
        End Try

        Try
            ' The source file is copied into the Tampon folder under the current directory. A
            ' missing or unreadable source stops the import with a message.
            My.Computer.FileSystem.CopyFile(Trim(s), k11 & "Tampon\peryod.mdb", True)

        Catch e7 As Exception

            MsgBox("          Sectiginiz Kasif Veritabani Dosyasi Ile Baglanti Kurulamadi. Yanlis Bir Veritabani Dosyasi Secmis Olabilirsiniz veya Veritabaniniz Okumaya veya Yazmaya Kapali Bir Klasor Icinde Bulunuyor Olabilir", , "Okuma Hatasi")
            ExcelBekle.Visible = False
            Exit Sub

        End Try

        TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
        If TABLO_OGRETMENDataGridView.Rows.Count = 0 Then
            MsgBox("Kasif Veritabaninizda Hicbir Ogretmen Bulunamadi.", , "Ogretmen Bulunamadi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' Every teacher found in the scheduling database is matched by code (cell 0). An unknown
        ' code is inserted with a capacity of 15 and fixed defaults, and a known code only has its
        ' name and branch refreshed. These writes are kept even if a later check aborts.
        For f = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1

            k2 = Trim(TABLO_OGRETMENDataGridView.Rows(f).Cells(0).Value)         '   Kasif Ogretmen Kodu
            k = Trim(TABLO_OGRETMENDataGridView.Rows(f).Cells(1).Value)            '  Kasif Ogretmen Adi
            k22 = Trim(TABLO_OGRETMENDataGridView.Rows(f).Cells(3).Value)         '   Kasif Branş

            OgretmenlerTableAdapter.Ogretmen_Bul(VerilerDataSet.ogretmenler, k2)

            If OgretmenlerDataGridView.Rows.Count = 0 Then
                OgretmenlerTableAdapter.Insert(k2, k, k22, 15, "", "", "", "", 0, "yok", "H", "yok", "H", "E")      '  KapasiteyiHardCode degerini "15" olarak sectim Ders sayısını bulma programında aşılmaz.
            Else
                OgretmenlerTableAdapter.Ad_Brans_Guncelle(k, k22, k2)
            End If

        Next


        Dim M1 As String
        k3 = ""

        ' Teachers are matched to rows by trimmed name, and the matched code goes into cell 0.
        ' Unmatched names pile up in k3 as "name, " so one message lists them all, and nothing is
        ' saved while any remain.
        For f = 0 To DataGridView2.Rows.Count - 1
            M1 = Trim(DataGridView2.Rows(f).Cells(1).Value)               '  Öğretmen ismi
            OgretmenlerTableAdapter.Ada_Gore_Bul(VerilerDataSet.ogretmenler, M1)
            If OgretmenlerDataGridView.Rows.Count > 0 Then
                DataGridView2.Rows(f).Cells(0).Value = Trim(OgretmenlerDataGridView.Rows(0).Cells(0).Value)
            Else
                k3 = k3 & M1 & ", "
            End If
        Next


        If Len(Trim(k3)) > 0 Then
            MsgBox("          " & k3 & vbCr & vbCr & _
           "          Yukarida Adi Gecen Ogretmen veya Ogretmenler, Ek Ders Puantaj Programinin ve Kasif Programinin Veritabanina Kayitli Degildir. Bunun 2 Sebebi Olabilir. Ogretmen Carsaf Listesi Olusturulduktan Sonra Ya, Bu Ogretmenlerin Ad veya Soyadinda Bir Guncelleme Yapilmis Ya da Bu Ogretmenler Kasif Programindan Silinmistir. Cozum Olarak Kasif Programiniza Girip Guncel Bir Ogretmen Carsaf Listesi Excel Dosyasi Almaniz Onerilir.", , "Kayitli Olmayan Ogretmenler Var")
            ExcelBekle.Visible = False
            Exit Sub
        Else

            ' The date and time parts are joined zero padded, so hour 9 and minute 5 give
            ' "0905". This value links the header row to every detail row below.
            Program_Kodu = Now.ToString("yyyyMMddHHmmssfff", System.Globalization.CultureInfo.InvariantCulture)

            k10 = My.Computer.FileSystem.CurrentDirectory & "\veriler.MDB"

            ' Detail rows are written through DAO straight into veriler.MDB in the current
            ' directory, not through a table adapter.
            Dim acesw As DAO.DBEngine = New DAO.DBEngine                               '  Referansa Microsoft Office 14.0. Access Database Engine Object Library eklendi.
            Dim adb As DAO.Database
            adb = acesw.OpenDatabase(k10)
            Dim tblrst2 As DAO.Recordset = Nothing
            Try
            acesw.BeginTrans()
            ' The array has eleven slots, but only indexes 0 to 8 are bound: program code, teacher
            ' code, then the seven weekday columns from pazartesi to pazar.
            Dim flds(10) As DAO.Field
            tblrst2 = adb.OpenRecordset("dyk_programlari_detay")
            flds(0) = tblrst2.Fields("program_kodu")
            flds(1) = tblrst2.Fields("ogretmen_kodu")
            flds(2) = tblrst2.Fields("pazartesi")
            flds(3) = tblrst2.Fields("sali")
            flds(4) = tblrst2.Fields("carsamba")
            flds(5) = tblrst2.Fields("persembe")
            flds(6) = tblrst2.Fields("cuma")
            flds(7) = tblrst2.Fields("cumartesi")
            flds(8) = tblrst2.Fields("pazar")

            ' Cells 2 to 8 map in order to pazartesi through pazar (Monday to Sunday). A blank or
            ' whitespace cell counts as 0, because Trim of Nothing has length 0.
            For f = 0 To DataGridView2.Rows.Count - 1                          '  Yeni_Ogretmenler_Excel_Dosyasi 2.Datagridview  Yani DataGridView2

                If Len(Trim(DataGridView2.Rows(f).Cells(2).Value)) = 0 Then
                    e1 = 0
                Else
                    ' CInt rounds half to even, so "2.5" becomes 2 and "3.5" becomes 4.
                    ' Non-numeric text throws out of the handler; the detail rows written so far
                    ' are rolled back.
                    e1 = CInt(DataGridView2.Rows(f).Cells(2).Value)
                End If
                '------------------------

                If Len(Trim(DataGridView2.Rows(f).Cells(3).Value)) = 0 Then
                    g = 0
                Else
                    g = CInt(DataGridView2.Rows(f).Cells(3).Value)
                End If
                '------------------------

                If Len(Trim(DataGridView2.Rows(f).Cells(4).Value)) = 0 Then
                    b = 0
                Else
                    b = CInt(DataGridView2.Rows(f).Cells(4).Value)
                End If
                '--------------------------------------------

                If Len(Trim(DataGridView2.Rows(f).Cells(5).Value)) = 0 Then
                    c = 0
                Else
                    c = CInt(DataGridView2.Rows(f).Cells(5).Value)
                End If
                '------------------------
                If Len(Trim(DataGridView2.Rows(f).Cells(6).Value)) = 0 Then
                    a = 0
                Else
                    a = CInt(DataGridView2.Rows(f).Cells(6).Value)
                End If
                '----------------------------------------------------------
                If Len(Trim(DataGridView2.Rows(f).Cells(7).Value)) = 0 Then
                    d = 0
                Else
                    d = CInt(DataGridView2.Rows(f).Cells(7).Value)
                End If
                '------------------------
                If Len(Trim(DataGridView2.Rows(f).Cells(8).Value)) = 0 Then
                    w = 0
                Else
                    w = CInt(DataGridView2.Rows(f).Cells(8).Value)
                End If


                ' AddNew starts a new record in the recordset's buffer. The field values set next
                ' become part of the table only when Update runs.
                tblrst2.AddNew()

                flds(0).Value = Program_Kodu
                flds(1).Value = Trim(DataGridView2.Rows(f).Cells(0).Value)
                flds(2).Value = e1
                flds(3).Value = g
                flds(4).Value = b
                flds(5).Value = c
                flds(6).Value = a
                flds(7).Value = d
                flds(8).Value = w

                ' Update adds the buffered record to the open transaction, and each loop pass adds
                ' exactly one detail row per teacher.
                tblrst2.Update(DAO.UpdateTypeEnum.dbUpdateRegular)
            Next
            acesw.CommitTrans()
            Catch ex As Exception
                acesw.Rollback()
                Throw
            Finally
                If tblrst2 IsNot Nothing Then tblrst2.Close()
                adb.Close()
            End Try
            ' The header row with the date range is inserted once every detail row is written, so
            ' a failed detail row leaves no header to block a new try.
            Dyk_programlariTableAdapter.Insert(Program_Kodu, baslangic, bitis)
            ExcelBekle.Visible = False

            ' The dates are joined into the message with the default Date to String conversion, so
            ' their format follows the current culture.
            MsgBox("          D.Y.K. Programiniz, " & baslangic & " - " & bitis & " Tarihleri Arasinda Gecerli Olmak Uzere Sisteme Basariyla Kaydedilmistir.", , "Islem Basarili")


            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Process.Start hands the address to the shell's default handler, and any failure, such as
    ''' having no handler, is silently ignored.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs)

        Dim k As String = "http://www.egitimvideolari.example/wp-content/uploads/2018/puantaj/06_kasiften_ders_programi_alma.mp4"
        Try
            System.Diagnostics.Process.Start(k)
        Catch ex As Exception
        End Try

    End Sub

End Class
