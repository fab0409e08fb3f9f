Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim ogretmen_kodu, donem, ogretmen_adi, brans As String
        Dim i, j, k As Integer
        ' An empty list stops before anything is shown or written.
        If DataGridView1.Rows.Count = 0 Then MsgBox("          Listenizde Hicbir Ogretmen Bulunamadi.", MsgBoxStyle.OkOnly, "Liste Bos") : Exit Sub
        ExcelBekle.Visible = True
        ' The work below runs on the UI thread, so Refresh forces the label to paint before the
        ' long save blocks the form.
        ExcelBekle.Refresh()

        Dim CurrentApplication As DAO.DBEngine
        Dim CurrentDatabase As DAO.Database
        Dim DestinationTable As DAO.Recordset
        ' Eleven slots are declared but only 0 to 9 are filled with field objects.
        Dim kriter(10) As DAO.Field
        ' The picker text is converted to Date with the current culture's format.
        Dim baslangic_tarihi As Date = DateTimePicker1.Text
        Dim bitis_tarihi As Date = DateTimePicker2.Text

        If bitis_tarihi < baslangic_tarihi Then
            MsgBox("          Ders Programinin Gecerli Olacagi Tarih Araliginda Hata Var. Bitis Tarihi, Baslangic Tarihinden Daha Onceki Bir Tarih Olarak Secilmis.", MsgBoxStyle.OkOnly, "Tarih Secim Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If
        ' Both ends must hold: for example, a Monday start and the Sunday of the following week
        ' give a valid two-week range, but a Tuesday start fails even with a Sunday end.
        If baslangic_tarihi.DayOfWeek <> DayOfWeek.Monday Or bitis_tarihi.DayOfWeek <> DayOfWeek.Sunday Then
            MsgBox("          Ders Programlari 1 veya Birkac Haftalik Olarak Sisteme Islenmektedir. Bu Sebeple Ders Programinin Gecerlilik Tarih Araligini Secerken, Baslangic Tarihi Olarak PAZARTESI Gunune Ait Bir Tarih, Bitis Tarihi Olarak PAZAR Gunune Ait Bir Tarih Secilmelidir.", MsgBoxStyle.OkOnly, "Tarih Secimini Duzeltin")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        Dim uygun As Boolean
        uygun = True

        ' The start date is checked here, then the end date and the whole range. The result is read through
        ' the grid's row count, so the grid must reflect the table just filled.
        Ders_programlariTableAdapter.Cakisma_Kontrol(VerilerDataSet.ders_programlari, baslangic_tarihi, baslangic_tarihi, baslangic_tarihi, baslangic_tarihi)
        If Ders_programlariDataGridView.Rows.Count > 0 Then uygun = False

        Ders_programlariTableAdapter.Cakisma_Kontrol(VerilerDataSet.ders_programlari, bitis_tarihi, bitis_tarihi, bitis_tarihi, bitis_tarihi)
        ' uygun is never set back to True, so a hit on any date blocks the save.
        If Ders_programlariDataGridView.Rows.Count > 0 Then uygun = False
        Ders_programlariTableAdapter.Cakisma_Kontrol(VerilerDataSet.ders_programlari, bitis_tarihi, baslangic_tarihi, baslangic_tarihi, bitis_tarihi)
        If Ders_programlariDataGridView.Rows.Count > 0 Then uygun = False

        If uygun = False Then
            MsgBox("          Secmis Oldugunuz Ders Programi Gecerlilik Tarih Araligina Ait Bir veya Birkac Gun Icin, Daha Onceden Sisteme Kaydedilmis Baska Bir Ders Programi Var. Ayni Gunlere Ait Farkli Ders Programlarinin Kaydedilmesi, Hesaplamalar Sirasinda Karisikliklara Sebebiyet Verir. Lutfen Sisteme Daha Once Kaydedilmemis Gunleri Iceren Bir Tarih Araligi Seciniz.", MsgBoxStyle.OkOnly, "Tarih Cakismasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        Dim kurum_adi, mevcut_dizin, veritabani_yolu, sil, kopyala, kohort_kodu, yeni_sene As String
        Dim baslangic, bitis, persembe_saati, pazar_saati, satir As Integer
        Try
            ' Cell 6 of the first institution row is the scheduling database path. With no row,
            ' the index throws and the catch reports the path as missing.
            kurum_adi = Trim(KurumDataGridView.Rows(0).Cells(6).Value)
        Catch ex As Exception
            MsgBox("          Kasif Veritabaninin Bulundugu (Peryod.mdb) Yolu Sisteme Girmemissiniz. Lutfen Ana Sayfadaki (Sabit Bilgiler) Bolumune Gidip Veritabaninizin Yolunu Kaydedin", MsgBoxStyle.OkOnly, "Veri Yolu Bulunamadi")
            ExcelBekle.Visible = False
            Exit Sub
        End Try
        mevcut_dizin = My.Computer.FileSystem.CurrentDirectory() & "\"

        Try
            sil = mevcut_dizin & "Tampon\peryod.mdb"
            ' Any error here is swallowed, and the copy below overwrites its target because its
            ' overwrite flag is True.
            My.Computer.FileSystem.DeleteFile(sil)
        Catch ex As Exception

        End Try

        Try
            kopyala = mevcut_dizin & "Tampon\peryod.mdb"
            My.Computer.FileSystem.CopyFile(Trim(kurum_adi), kopyala, True)
        Catch ex As Exception
            MsgBox("          Sectiginiz Kasif Veritabani Dosyasi Ile Baglanti Kurulamadi. Yanlis Bir Veritabani Dosyasi Secmis Olabilirsiniz veya Veritabaniniz Okumaya veya Yazmaya Kapali Bir Klasor Icinde Bulunuyor Olabilir", MsgBoxStyle.OkOnly, "Okuma Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End Try
        ' The teacher grid's row count is used as the result of this fill, as with the overlap
        ' check.
        TABLO_OGRETMENTableAdapter.Fill(PeryodDataSet.TABLO_OGRETMEN)

        If TABLO_OGRETMENDataGridView.Rows.Count = 0 Then
            MsgBox("Kasif Veritabaninizda Hicbir Ogretmen Bulunamadi.", MsgBoxStyle.OkOnly, "Ogretmen Bulunamadi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' Teachers are matched by code: unknown codes are inserted with fixed default values,
        ' while known ones only get name and branch updated, so their other stored columns are
        ' kept. These writes persist even if a later step aborts.
        For i = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1 Step 1
            ogretmen_kodu = Trim(TABLO_OGRETMENDataGridView.Rows(i).Cells(0).Value)
            ogretmen_adi = Trim(TABLO_OGRETMENDataGridView.Rows(i).Cells(1).Value)
            brans = Trim(TABLO_OGRETMENDataGridView.Rows(i).Cells(3).Value)

            OgretmenlerTableAdapter.Ogretmen_Bul(VerilerDataSet.ogretmenler, ogretmen_kodu)
            If OgretmenlerDataGridView.Rows.Count = 0 Then
                OgretmenlerTableAdapter.Insert(ogretmen_kodu, ogretmen_adi, brans, 15, "", "", "", "", 0, "yok", "H", "yok", "H", "E")
            Else
                OgretmenlerTableAdapter.Ad_Brans_Guncelle(ogretmen_adi, brans, ogretmen_kodu)
            End If

        Next

        Dim hata As String
        hata = ""

        ' Each timetable name is looked up in the synced teacher table, and its code is written
        ' into column 0, which is later saved as ogretmen_kodu. If several teachers share a name,
        ' the first row found wins.
        For i = 0 To DataGridView1.Rows.Count - 1 Step 1
            ogretmen_adi = Trim(DataGridView1.Rows(i).Cells(1).Value)
            OgretmenlerTableAdapter.Ada_Gore_Bul(VerilerDataSet.ogretmenler, ogretmen_adi)
            If OgretmenlerDataGridView.Rows.Count > 0 Then
                DataGridView1.Rows(i).Cells(0).Value = Trim(OgretmenlerDataGridView.Rows(0).Cells(0).Value)
            Else
                ' Unmatched names build a list such as "A, B, " for the message below.
                hata = hata & ogretmen_adi & ", "
            End If
        Next

        ' One unmatched name stops the whole save before the header or any detail row is written.
        If Len(Trim(hata)) > 0 Then
            MsgBox("          " & hata & vbCr & vbCr & "          Yukarida Adi Gecen Ogretmen veya Ogretmenler, Ek Ders Puantaj Programinin ve Kasif Programinin Veritabanina Kayitli Degildir. Bunun 2 Sebebi Olabilir. Ogretmen Carsaf Listesi Olusturulduktan Sonra Ya, Bu Ogretmenlerin Ad veya Soyadinda Bir Guncelleme Yapilmis Ya da Bu Ogretmenler Kasif Programindan Silinmistir. Cozum Olarak Kasif Programiniza Girip Guncel Bir Ogretmen Carsaf Listesi Excel Dosyasi Almaniz Onerilir.", MsgBoxStyle.OkOnly, "Kayitli Olmayan Ogretmenler Var")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' The program key is the current time's parts joined as text, each padded to a fixed
        ' width with no separators. The same key ties the header row to every detail row.
        kohort_kodu = Now.ToString("yyyyMMddHHmmssfff", System.Globalization.CultureInfo.InvariantCulture)

        veritabani_yolu = My.Computer.FileSystem.CurrentDirectory() & "\veriler.MDB"

        CurrentApplication = New DAO.DBEngine
        ' The detail table is written through DAO on veriler.MDB in the current directory, not
        ' through a table adapter.
        CurrentDatabase = CurrentApplication.OpenDatabase(veritabani_yolu)
        Try
        CurrentApplication.BeginTrans()

        DestinationTable = CurrentDatabase.OpenRecordset("ders_programlari_detay")

        ' The field objects are taken once and reused. Setting their Value after AddNew fills the
        ' pending new record.
        kriter(0) = DestinationTable.Fields("program_kodu")
        kriter(1) = DestinationTable.Fields("ogretmen_kodu")
        kriter(2) = DestinationTable.Fields("pazartesi")
        kriter(3) = DestinationTable.Fields("sali")
        kriter(4) = DestinationTable.Fields("carsamba")
        kriter(5) = DestinationTable.Fields("persembe")
        kriter(6) = DestinationTable.Fields("cuma")
        kriter(7) = DestinationTable.Fields("cumartesi")
        kriter(8) = DestinationTable.Fields("pazar")
        kriter(9) = DestinationTable.Fields("rehberlik_gunu")

        ' Cells 10 to 16 go to kriter(2) to kriter(8) in Monday to Sunday order. The variable
        ' names don't follow the day: i carries Friday and k Saturday, and i and j are reused from
        ' the loops above.
        For satir = 0 To DataGridView1.Rows.Count - 1 Step 1
            ' A cell whose value can't convert to Integer throws here and ends the save; the
            ' rows added so far are rolled back.
            baslangic = DataGridView1.Rows(satir).Cells(10).Value
            bitis = DataGridView1.Rows(satir).Cells(11).Value
            j = DataGridView1.Rows(satir).Cells(12).Value
            persembe_saati = DataGridView1.Rows(satir).Cells(13).Value
            i = DataGridView1.Rows(satir).Cells(14).Value
            k = DataGridView1.Rows(satir).Cells(15).Value
            pazar_saati = DataGridView1.Rows(satir).Cells(16).Value
            donem = Trim(DataGridView1.Rows(satir).Cells(17).Value)
            ' The guidance day name maps to a two-letter code, for example "Persembe" to "Pr". Any
            ' other text, including empty, stores "yok".
            yeni_sene = "yok"
            If donem = "Pazartesi" Then yeni_sene = "Pt"
            If donem = "Sali" Then yeni_sene = "Sl"
            If donem = "Carsamba" Then yeni_sene = "Cr"
            If donem = "Persembe" Then yeni_sene = "Pr"
            If donem = "Cuma" Then yeni_sene = "Cu"
            If donem = "Cumartesi" Then yeni_sene = "Ct"
            If donem = "Pazar" Then yeni_sene = "Pz"

            DestinationTable.AddNew()

            kriter(0).Value = kohort_kodu
            kriter(1).Value = Trim(DataGridView1.Rows(satir).Cells(0).Value)
            kriter(2).Value = baslangic
            kriter(3).Value = bitis
            kriter(4).Value = j
            kriter(5).Value = persembe_saati
            kriter(6).Value = i
            kriter(7).Value = k
            kriter(8).Value = pazar_saati
            kriter(9).Value = yeni_sene

            ' Update adds the pending record to the open transaction, which is committed once
            ' every row is written.
            DestinationTable.Update()
        Next

        CurrentApplication.CommitTrans()
        Catch ex As Exception
            CurrentApplication.Rollback()
            Throw
        Finally
        ' Closing the database also releases the open recordset.
        CurrentDatabase.Close()
        End Try
        ' The header row is written once every detail row is committed.
        Ders_programlariTableAdapter.Insert(kohort_kodu, baslangic_tarihi, bitis_tarihi)
        ExcelBekle.Visible = False

        MsgBox("          Ders Programiniz, " & baslangic_tarihi & " - " & bitis_tarihi & " Tarihleri Arasinda Gecerli Olmak Uzere Sisteme Basariyla Kaydedilmistir.", MsgBoxStyle.OkOnly, "Islem Basarili")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFD.ShowDialog() = DialogResult.OK Then TextBox1.Text = OpenFD.FileName
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If Len(Trim(TextBox1.Text)) = 0 Then MsgBox("          Kasif Programinizdan Aldiginiz Ogretmen Carsaf Listesi Excel Dosyanizi Secmemissiniz. Lutfen Once (Gozat) Butonuna Basarak Dosyanizi Bulun.", MsgBoxStyle.OkOnly, "Dosya Secilmemis") : Exit Sub
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' Button2_Click reads the Kasif database path (veriyolu) from cell 6 of the kurum row.
        KurumTableAdapter.Fill(VerilerDataSet.kurum)

        Dim gunler() As DataGridView = {PAZARTESI, SALI, CARSAMBA, PERSEMBE, CUMA, CUMARTESI, PAZAR}
        Dim rehberlik As New DataGridViewComboBoxColumn
        rehberlik.HeaderText = "Rehberlik Gunu"
        rehberlik.Items.AddRange("Yok", "Pazartesi", "Sali", "Carsamba", "Persembe", "Cuma", "Cumartesi", "Pazar")
        ' The cells Button2_Click reads: 0 the teacher code (it fills it in), 1 the name, 10 to 16 the
        ' hours of Monday to Sunday, 17 the guidance day. Cells 2 to 9 are not used and stay hidden.
        DataGridView1.Rows.Clear()
        DataGridView1.Columns.Clear()
        DataGridView1.ColumnCount = 17
        DataGridView1.Columns.Add(rehberlik)
        For s As Integer = 0 To 9
            DataGridView1.Columns(s).Visible = (s = 1)
        Next
        DataGridView1.Columns(1).HeaderText = "ADI SOYADI"
        DataGridView1.Columns(1).Width = 150
        DataGridView1.Columns(1).ReadOnly = True
        For s As Integer = 0 To 6
            DataGridView1.Columns(s + 10).HeaderText = Split("P.TESI SALI CARS. PERS. CUMA C.TESI PAZAR")(s)
            DataGridView1.Columns(s + 10).Width = 50
            DataGridView1.Columns(s + 10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            CType(DataGridView1.Columns(s + 10), DataGridViewTextBoxColumn).MaxInputLength = 3
        Next

        ' The Ogretmen Carsaf Listesi is read from its first sheet:
        '   row 1       the day names, each over the first hour column of its day, Pazartesi to Pazar in
        '               order (each filled cell starts the next day; the text itself is not read);
        '   row 2       the lesson hours (1, 2, 3 ...), one column per hour, from column B up to the
        '               first empty cell;
        '   row 3 on    one teacher per row: the name in column A and, under each hour, the lesson
        '               given then (empty when free), down to the first empty name.
        ' A teacher's hours on a day are the filled cells under that day's hours. The day on which a
        ' lesson named REHBERLIK is given is the guidance day, otherwise "Yok".
        ' The day grids PAZARTESI to PAZAR keep the column numbers of their day's hours (SAATLER).
        Dim Usta = CreateObject("Excel.Application")
        Dim Kitap = Usta.Workbooks.Open(Trim(TextBox1.Text))
        Dim Sayfa = Kitap.Worksheets(1)
        Dim gun As Integer = -1
        Dim sutun, satir, saat, i As Integer
        For Each g In gunler
            g.Rows.Clear()
        Next
        sutun = 2
        Do While Len(Trim(Sayfa.Cells(2, sutun).Value)) > 0
            If Len(Trim(Sayfa.Cells(1, sutun).Value)) > 0 Then gun = gun + 1
            gunler(gun).Rows.Add(New Object() {sutun})
            sutun = sutun + 1
        Loop

        satir = 3
        Do While Len(Trim(Sayfa.Cells(satir, 1).Value)) > 0
            i = DataGridView1.Rows.Add()
            DataGridView1.Rows(i).Cells(1).Value = Trim(Sayfa.Cells(satir, 1).Value)
            DataGridView1.Rows(i).Cells(17).Value = rehberlik.Items(0)
            For gun = 0 To 6
                saat = 0
                For Each saat_sutunu As DataGridViewRow In gunler(gun).Rows
                    Dim ders As String = Trim(Sayfa.Cells(satir, saat_sutunu.Cells(0).Value).Value)
                    If Len(ders) > 0 Then saat = saat + 1
                    If InStr(UCase(ders), "REHBERL") > 0 Then DataGridView1.Rows(i).Cells(17).Value = rehberlik.Items(gun + 1)
                Next
                DataGridView1.Rows(i).Cells(gun + 10).Value = saat
            Next
            satir = satir + 1
        Loop
        Usta.Workbooks.Close()
        Usta.Quit()
        ExcelBekle.Visible = False
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        ' An emptied hour cell becomes "0" for Button2_Click's Integer conversion; a header row
        ' index of -1 throws and is ignored.
        Try
            If Len(Trim(DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)) = 0 Then
                DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "0"
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' The guidance day's combo box is no TextBox: the cast fails and it is edited without the
        ' digit filter. The editing TextBox is reused, so the handler is removed before being added.
        Try
            Dim txtEdit As TextBox = CType(e.Control, TextBox)
            RemoveHandler txtEdit.KeyPress, AddressOf txtEdit_Keypress
            AddHandler txtEdit.KeyPress, AddressOf txtEdit_Keypress
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtEdit_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Only digits and Backspace reach the hour cells.
        e.Handled = Not (IsNumeric(e.KeyChar.ToString()) Or e.KeyChar = ChrW(Keys.Back))
    End Sub

End Class
