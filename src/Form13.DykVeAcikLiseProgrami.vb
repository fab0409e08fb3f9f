' Handles the buttons that update, delete and load weekly D.Y.K. and Acik Lise programs kept in
' veriler.MDB, plus a video link and three buttons that open Form35 with a mode value in its
' label. The selected program codes (Secilen_DYK_Programi_Kodu, Secilen_Acik_Lise_Programi_Kodu,
' Secilen_Ders_Programi_Kodu) are shared state: each action refuses to run while its code is
' blank, and update or delete clears the code afterwards. Button13 fills DataGridView5 and the
' date pickers for an Acik Lise program, and Button12 reads that same grid back, so a load has to
' come before an update. Updates check the dates, run three overlap queries through table adapters
' and ask for confirmation. They then rewrite the header through a table adapter and insert the
' detail rows through a DAO recordset.
Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Updates the selected D.Y.K. program from DateTimePicker3/4 and the teacher rows in
    ''' DataGridView3, stopping at the first failed check; ExcelBekle is shown first and hidden
    ''' again on each early return and on success.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Len(Trim(...)) is 0 for Nothing, an empty string or an all-space code, so only a
        ' non-blank selection gets past this guard.
        If Len(Trim(Secilen_DYK_Programi_Kodu)) = 0 Then
            MsgBox("          Secili Herhangi Bir D.Y.K. Programi Yok.", MsgBoxStyle.OkOnly, "Program Secilmemis")
            Exit Sub
        End If
        ' Refresh repaints ExcelBekle at once, because the rest of the handler runs on the UI
        ' thread and would otherwise hold off painting until it returns.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim alanlar(10) As DAO.Field : Dim Oncelik As Integer
        Dim Pazartesi As Integer, Salı As Integer, Carsamba As Integer, Persembe As Integer, Cuma As Integer, Cumartesi As Integer, Pazar As Integer

        ' The picker text is converted to Date implicitly, so parsing follows the current
        ' culture's date format.
        Dim Yeni_Baslangic_Tarihi As Date = DateTimePicker3.Text
        Dim Yeni_Bitis_Tarihi As Date = DateTimePicker4.Text
        ' Equal start and end dates pass this check but fail the weekday check below, since one
        ' day cannot be both Monday and Sunday; the shortest valid range is one full week.
        If Yeni_Bitis_Tarihi < Yeni_Baslangic_Tarihi Then
            MsgBox("          D.Y.K. Programinin Gecerli Olacagi Tarih Araliginda Hata Var. Bitis Tarihi, Baslangic Tarihinden Daha Onceki Bir Tarih Olarak Secilmis.", MsgBoxStyle.OkOnly, "Tarih Secim Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' Example: a Monday start with an end on the Sunday 13 days later covers exactly two weeks
        ' and passes, while a Tuesday start is rejected whatever the end date is.
        If Yeni_Baslangic_Tarihi.DayOfWeek <> DayOfWeek.Monday Or Yeni_Bitis_Tarihi.DayOfWeek <> DayOfWeek.Sunday Then
            MsgBox("          D.Y.K. Programlari 1 veya Birkac Haftalik Olarak Sisteme Islenmektedir. Bu Sebeple Ders Programinin Gecerlilik Tarih Araligini Secerken, Baslangic Tarihi Olarak PAZARTESI Gunune Ait Bir Tarih, Bitis Tarihi Olarak PAZAR Gunune Ait Bir Tarih Secilmelidir.", MsgBoxStyle.OkOnly, "Tarih Secimini Duzeltin")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' Starts as True, meaning no overlap, and is only ever set to False; any of the three
        ' queries below that returns rows marks a conflict.
        Dim Cakisma_var_mi_Kontrolu As Boolean = True
        'dataadapterden farki burdaki secilen degerler disindaki tarihi iceren kayitlari kontrol eder.
        Dyk_programlariTableAdapter.Cakisma_Kontrol_Guncelleme_Ekrani(Me.VerilerDataSet.dyk_programlari, Yeni_Baslangic_Tarihi, Secilen_DYK_Programi_Kodu, Yeni_Baslangic_Tarihi, Secilen_DYK_Programi_Kodu, Yeni_Baslangic_Tarihi, Secilen_DYK_Programi_Kodu, Yeni_Baslangic_Tarihi)
        ' Each query fills VerilerDataSet.dyk_programlari and the result is read through
        ' Dyk_programlariDataGridView's row count, so the check depends on that grid showing the
        ' filled table.
        If Dyk_programlariDataGridView.Rows.Count > 0 Then Cakisma_var_mi_Kontrolu = False

        ' Same argument pattern as the first query, with the end date in every date slot.
        Dyk_programlariTableAdapter.Cakisma_Kontrol_Guncelleme_Ekrani(Me.VerilerDataSet.dyk_programlari, Yeni_Bitis_Tarihi, Secilen_DYK_Programi_Kodu, Yeni_Bitis_Tarihi, Secilen_DYK_Programi_Kodu, Yeni_Bitis_Tarihi, Secilen_DYK_Programi_Kodu, Yeni_Bitis_Tarihi)
        If Dyk_programlariDataGridView.Rows.Count > 0 Then Cakisma_var_mi_Kontrolu = False
        ' This third query mixes both dates in the order start, end, end, start, unlike the two
        ' single-date queries above.
        Dyk_programlariTableAdapter.Cakisma_Kontrol_Guncelleme_Ekrani(Me.VerilerDataSet.dyk_programlari, Yeni_Baslangic_Tarihi, Secilen_DYK_Programi_Kodu, Yeni_Bitis_Tarihi, Secilen_DYK_Programi_Kodu, Yeni_Bitis_Tarihi, Secilen_DYK_Programi_Kodu, Yeni_Baslangic_Tarihi)
        If Dyk_programlariDataGridView.Rows.Count > 0 Then Cakisma_var_mi_Kontrolu = False


        If Cakisma_var_mi_Kontrolu = False Then
            MsgBox("          Secmis Oldugunuz D.Y.K. Programi Gecerlilik Tarih Araligina Ait Bir veya Birkac Gun Icin, Daha Onceden Sisteme Kaydedilmis Baska Bir D.Y.K. Programi Var. Ayni Gunlere Ait Farkli D.Y.K. Programlarinin Kaydedilmesi, Hesaplamalar Sirasinda Karisikliklara Sebebiyet Verir. Lutfen Sisteme Daha Once Kaydedilmemis Gunleri Iceren Bir Tarih Araligi Seciniz.", MsgBoxStyle.OkOnly, "Tarih Cakismasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If


        If MsgBox("          Secmis Oldugunuz D.Y.K. Programinin Icerigi ve Gecerli Olacagi Tarih Araligi, Belirlediginiz Baslangic ve Bitis Tarihlerine Gore Guncellenecektir. Devam Edip Guncelleme Islemini Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Guncelleme Onayi") = 7 Then '6 Evet, 7 Hayir Buttonlarina denk gelmektedir.
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' The path is built from the process's current working directory at click time, which need
        ' not be the executable's folder.
        Dim YolAdi As String = My.Computer.FileSystem.CurrentDirectory & "\veriler.MDB"
        Dim workspc As DAO.DBEngine = New DAO.DBEngine
        ' OpenDatabase runs outside Try, so a failed open leaves nothing to close; once it
        ' succeeds, Finally closes the database whatever happens inside.
        Dim dbs As DAO.Database : dbs = workspc.OpenDatabase(YolAdi)
        Try
        Dim rec As DAO.Recordset = dbs.OpenRecordset("dyk_programlari_detay")
        ' Each Field object is looked up by name once and reused for every AddNew row; only slots
        ' 0 to 8 of alanlar are used.
        alanlar(0) = rec.Fields("program_kodu")
        alanlar(1) = rec.Fields("ogretmen_kodu")
        alanlar(2) = rec.Fields("pazartesi")
        alanlar(3) = rec.Fields("sali")
        alanlar(4) = rec.Fields("carsamba")
        alanlar(5) = rec.Fields("persembe")
        alanlar(6) = rec.Fields("cuma")
        alanlar(7) = rec.Fields("cumartesi")
        alanlar(8) = rec.Fields("pazar")
        ' Once the database and its detail table are open, the header dates change and the old
        ' detail rows are deleted before the new ones are written. The grid must therefore hold
        ' every teacher row, and a teacher missing from it loses their hours for this program.
        Dyk_programlariTableAdapter.TarihGuncelle(Yeni_Baslangic_Tarihi, Yeni_Bitis_Tarihi, Secilen_DYK_Programi_Kodu)
        Dyk_programlari_detayTableAdapter.Sil(Secilen_DYK_Programi_Kodu)
        ' DataGridView3 is read by position: cell 0 holds the teacher code and cells 2 to 8 hold
        ' the hours written to pazartesi through pazar, in that order.
        For Oncelik = 0 To DataGridView3.Rows.Count - 1
            ' Each cell value is converted implicitly to Integer as it is assigned.
            Pazartesi = DataGridView3.Rows(Oncelik).Cells(2).Value : Salı = DataGridView3.Rows(Oncelik).Cells(3).Value : Carsamba = DataGridView3.Rows(Oncelik).Cells(4).Value : Persembe = DataGridView3.Rows(Oncelik).Cells(5).Value : Cuma = DataGridView3.Rows(Oncelik).Cells(6).Value : Cumartesi = DataGridView3.Rows(Oncelik).Cells(7).Value : Pazar = DataGridView3.Rows(Oncelik).Cells(8).Value

            ' AddNew starts a new recordset row; the field values set below belong to it until
            ' Update writes it.
            rec.AddNew()
            alanlar(0).Value = Secilen_DYK_Programi_Kodu
            alanlar(1).Value = Trim(DataGridView3.Rows(Oncelik).Cells(0).Value)
            alanlar(2).Value = Pazartesi
            alanlar(3).Value = Salı
            alanlar(4).Value = Carsamba
            alanlar(5).Value = Persembe
            alanlar(6).Value = Cuma
            alanlar(7).Value = Cumartesi
            alanlar(8).Value = Pazar

            ' No transaction wraps these writes, so an exception partway through leaves the new
            ' dates saved, the old detail rows gone and only the rows written so far in place.
            rec.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)
        Next
        Finally
            ' Closing the database also closes its open recordset.
            dbs.Close()
        End Try

        ' With the code cleared, Button4 and Button3 stop at their no-selection guard until
        ' another program is chosen.
        DataGridView3.Rows.Clear()
        Secilen_DYK_Programi_Kodu = ""
        ProgramlariDoldurDYK()

        ExcelBekle.Visible = False
        MsgBox("          D.Y.K. Programiniz Basariyla Guncellendi", MsgBoxStyle.OkOnly, "Guncelleme Basarili")
    End Sub

    ''' <summary>
    ''' Deletes the selected D.Y.K. program after confirmation: the header row goes through
    ''' Dyk_programlariTableAdapter, then its detail rows through Dyk_programlari_detayTableAdapter,
    ''' and no DAO connection is opened.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Len(Trim(Secilen_DYK_Programi_Kodu)) = 0 Then
            MsgBox("          Secili Herhangi Bir D.Y.K. Programi Yok.", MsgBoxStyle.OkOnly, "Program Secilmemis")
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        If MsgBox("          Secmis Oldugunuz D.Y.K. Programi, Sistemden Kalici Olarak Silinecektir. Bu D.Y.K. Programina Artik Ihtiyac Duymayacaksaniz, Veritabaninizi Gereksiz Yukten Kurtarmak Icin, D.Y.K. Programini Silmeniz Onerilir. Devam Edip Silme Islemini Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = 7 Then '6 Evet, 7 Hayir Buttonlarina denk gelmektedir.
            ExcelBekle.Visible = False
            Exit Sub
        End If
        Dyk_programlariTableAdapter.Sil(Secilen_DYK_Programi_Kodu)
        Dyk_programlari_detayTableAdapter.Sil(Secilen_DYK_Programi_Kodu)

        ' The grid is emptied so it no longer shows the hours of the deleted program.
        DataGridView3.Rows.Clear()
        Secilen_DYK_Programi_Kodu = ""
        ProgramlariDoldurDYK()

        ExcelBekle.Visible = False
        MsgBox("          D.Y.K. Programiniz Basariyla Silindi.", MsgBoxStyle.OkOnly, "Silme Islemi Basarili")
    End Sub

    ''' <summary>
    ''' Passes a fixed video address to Process.Start, which opens it with the shell's default
    ''' handler; any exception is caught and discarded, so a failed launch shows no message.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim Adres As String = "http://www.evrivex.example/wp-content/uploads/2018/puantaj/08_ders_programi_guncelleme.mp4"
        Try
            System.Diagnostics.Process.Start(Adres)
        Catch Hata As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens Form35 modally; Button8, Button9 and Button10 differ only in which selection code they
    ''' guard on and the value they put in Form35.Label1.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If Len(Trim(Secilen_Ders_Programi_Kodu)) = 0 Then
            MsgBox("          Secili Herhangi Bir Ders Programi Yok.", MsgBoxStyle.OkOnly, "Program Secilmemis")
            Exit Sub
        End If
        ' Label1 is set before ShowDialog, so the value is already there when the modal form
        ' opens.
        Form35.Label1.Text = "1" '1'se ders programi, 2'se D.Y.K. Program 3'se Acik Lise Program
        Form35.ShowDialog()

    End Sub


    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If Len(Trim(Secilen_DYK_Programi_Kodu)) = 0 Then
            MsgBox("          Secili Herhangi Bir D.Y.K. Programi Yok.", MsgBoxStyle.OkOnly, "Program Secilmemis")
            Exit Sub
        End If
        Form35.Label1.Text = "2" '1'se ders programi, 2'se D.Y.K. Program 3'se Acik Lise Program
        Form35.ShowDialog()
    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If Len(Trim(Secilen_Acik_Lise_Programi_Kodu)) = 0 Then
            MsgBox("          Secili Herhangi Bir Acik Lise Programi Yok.", MsgBoxStyle.OkOnly, "Program Secilmemis")
            Exit Sub
        End If
        Form35.Label1.Text = "3" '1'se ders programi, 2'se D.Y.K. Program 3'se Acik Lise Program
        Form35.ShowDialog()
    End Sub


    ''' <summary>
    ''' Loads the Acik Lise program in DataGridView6's current row into DateTimePicker5/6 and
    ''' DataGridView5, and makes it the selection that Button10, Button11 and Button12 act on.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' With no rows there is no program row to read, so the handler stops here.
        If DataGridView6.Rows.Count = 0 Then
            MsgBox("          Sisteme Kayitli Hicbir Acik Lise Programi Bulunamadi", MsgBoxStyle.OkOnly, "Kayit Bulunamadi")
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim Ogretmen_Kodu, Ogretmen_Adi As String

        ' Clearing first keeps rows of a previously loaded program from mixing with this one.
        DataGridView5.Rows.Clear()
        Secilen_Acik_Lise_Programi_Kodu = Trim(DataGridView6.CurrentRow.Cells(0).Value)

        ' ProgramBul fills VerilerDataSet.acik_lise_programi_detay, and the loop reads it back
        ' through Acik_lise_programi_detayDataGridView, taking cell 1 as the teacher code and
        ' cells 2 to 8 as the hours.
        Acik_lise_programi_detayTableAdapter.ProgramBul(VerilerDataSet.acik_lise_programi_detay, Secilen_Acik_Lise_Programi_Kodu)

        ' Cells 1 and 2 of the program row are taken as the start and end dates; CDate throws if
        ' either value cannot be read as a date.
        DateTimePicker5.Value = CDate(DataGridView6.CurrentRow.Cells(1).Value)
        DateTimePicker6.Value = CDate(DataGridView6.CurrentRow.Cells(2).Value)

        If Acik_lise_programi_detayDataGridView.Rows.Count > 0 Then

            For Sira As Integer = 0 To Acik_lise_programi_detayDataGridView.Rows.Count - 1
                ' The name is reset on each pass, so a teacher missing from ogretmenler gets the
                ' placeholder rather than the previous row's name.
                Ogretmen_Adi = "-Ogretmen Silinmis-"
                Ogretmen_Kodu = Trim(Acik_lise_programi_detayDataGridView.Rows(Sira).Cells(1).Value)
                ' Example: a teacher code with no match leaves OgretmenlerDataGridView empty, so
                ' the row is added with its code and -Ogretmen Silinmis-, and a later save still
                ' writes that code.
                OgretmenlerTableAdapter.Ogretmen_Bul(VerilerDataSet.ogretmenler, Ogretmen_Kodu)
                If OgretmenlerDataGridView.Rows.Count > 0 Then Ogretmen_Adi = Trim(OgretmenlerDataGridView.Rows(0).Cells(1).Value)
                ' The column order (code, name, then seven day values) is what Button12 reads
                ' back: cell 0 as teacher code, cells 2 to 8 as hours.
                DataGridView5.Rows.Add(Ogretmen_Kodu, Ogretmen_Adi, Acik_lise_programi_detayDataGridView.Rows(Sira).Cells(2).Value, Acik_lise_programi_detayDataGridView.Rows(Sira).Cells(3).Value, Acik_lise_programi_detayDataGridView.Rows(Sira).Cells(4).Value, Acik_lise_programi_detayDataGridView.Rows(Sira).Cells(5).Value, Acik_lise_programi_detayDataGridView.Rows(Sira).Cells(6).Value, Acik_lise_programi_detayDataGridView.Rows(Sira).Cells(7).Value, Acik_lise_programi_detayDataGridView.Rows(Sira).Cells(8).Value)
            Next
        End If

        ExcelBekle.Visible = False
    End Sub


    ''' <summary>
    ''' Deletes the selected Acik Lise program after confirmation, header row first and then detail
    ''' rows, the same way Button3 does for D.Y.K. programs.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If Len(Trim(Secilen_Acik_Lise_Programi_Kodu)) = 0 Then
            MsgBox("          Secili Herhangi Bir Acik Lise Programi Yok.", MsgBoxStyle.OkOnly, "Program Secilmemis")
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        If MsgBox("          Secmis Oldugunuz Acik Lise Programi, Sistemden Kalici Olarak Silinecektir. Bu Acik Lise Programina Artik Ihtiyac Duymayacaksaniz, Veritabaninizi Gereksiz Yukten Kurtarmak Icin, Acik Lise Programini Silmeniz Onerilir. Devam Edip Silme Islemini Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = 7 Then
            '6 Evet, 7 Hayir Buttonlarina denk gelmektedir.
            ExcelBekle.Visible = False
            Exit Sub
        End If

        Acik_lise_programiTableAdapter.Sil(Secilen_Acik_Lise_Programi_Kodu)
        Acik_lise_programi_detayTableAdapter.Sil(Secilen_Acik_Lise_Programi_Kodu)

        DataGridView5.Rows.Clear()
        ' With the selection cleared, Button10, Button11 and Button12 stop at their guards until
        ' Button13 loads a program again.
        Secilen_Acik_Lise_Programi_Kodu = ""
        ProgramlariDoldurAcikLise()

        ExcelBekle.Visible = False
        MsgBox("          Acik Lise Programiniz Basariyla Silindi.", MsgBoxStyle.OkOnly, "Silme Islemi Basarili")
    End Sub


    ''' <summary>
    ''' Updates the selected Acik Lise program with the same checks and rewrite order as Button4,
    ''' reading DataGridView5 as Button13 filled it. For each teacher with hours it also records the
    ''' code "102" through Ek_ders_bilgileriTableAdapter.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If Len(Trim(Secilen_Acik_Lise_Programi_Kodu)) = 0 Then
            MsgBox("          Secili Herhangi Bir Acik Lise Programi Yok.", MsgBoxStyle.OkOnly, "Program Secilmemis")
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim alanlar(10) As DAO.Field : Dim Oncelik As Integer
        Dim Ogretmen_Kodu As String
        Dim Pazartesi As Integer, Salı As Integer, Carsamba As Integer, Persembe As Integer, Cuma As Integer
        Dim Cumartesi As Integer, Pazar As Integer
        Dim Toplam As Integer

        Dim Yeni_Baslangic_Tarihi As Date = DateTimePicker5.Text
        Dim Yeni_Bitis_Tarihi As Date = DateTimePicker6.Text
        If Yeni_Bitis_Tarihi < Yeni_Baslangic_Tarihi Then
            MsgBox("          Acik Lise Programinin Gecerli Olacagi Tarih Araliginda Hata Var. Bitis Tarihi, Baslangic Tarihinden Daha Onceki Bir Tarih Olarak Secilmis.", MsgBoxStyle.OkOnly, "Tarih Secim Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        If Yeni_Baslangic_Tarihi.DayOfWeek <> DayOfWeek.Monday Or Yeni_Bitis_Tarihi.DayOfWeek <> DayOfWeek.Sunday Then
            MsgBox("          Acik Lise Programlari 1 veya Birkac Haftalik Olarak Sisteme Islenmektedir. Bu Sebeple Ders Programinin Gecerlilik Tarih Araligini Secerken, Baslangic Tarihi Olarak PAZARTESI Gunune Ait Bir Tarih, Bitis Tarihi Olarak PAZAR Gunune Ait Bir Tarih Secilmelidir.", MsgBoxStyle.OkOnly, "Tarih Secimini Duzeltin")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' Same overlap test as in Button4, read through Acik_lise_programiDataGridView's row count
        ' after each fill; one non-empty result is enough to block the update.
        Dim Cakisma_var_mi_Kontrolu As Boolean = True
        'dataadapterden farki burdaki secilen degerler disindaki tarihi iceren kayitlari kontrol eder.
        Acik_lise_programiTableAdapter.Cakisma_Kontrol_Guncelleme_Ekrani(Me.VerilerDataSet.acik_lise_programi, Yeni_Baslangic_Tarihi, Secilen_Acik_Lise_Programi_Kodu, Yeni_Baslangic_Tarihi, Secilen_Acik_Lise_Programi_Kodu, Yeni_Baslangic_Tarihi, Secilen_Acik_Lise_Programi_Kodu, Yeni_Baslangic_Tarihi)
        If Acik_lise_programiDataGridView.Rows.Count > 0 Then Cakisma_var_mi_Kontrolu = False

        Acik_lise_programiTableAdapter.Cakisma_Kontrol_Guncelleme_Ekrani(Me.VerilerDataSet.acik_lise_programi, Yeni_Bitis_Tarihi, Secilen_Acik_Lise_Programi_Kodu, Yeni_Bitis_Tarihi, Secilen_Acik_Lise_Programi_Kodu, Yeni_Bitis_Tarihi, Secilen_Acik_Lise_Programi_Kodu, Yeni_Bitis_Tarihi)
        If Acik_lise_programiDataGridView.Rows.Count > 0 Then Cakisma_var_mi_Kontrolu = False
        ' As in Button4, the third query passes the dates in the order start, end, end, start.
        Acik_lise_programiTableAdapter.Cakisma_Kontrol_Guncelleme_Ekrani(Me.VerilerDataSet.acik_lise_programi, Yeni_Baslangic_Tarihi, Secilen_Acik_Lise_Programi_Kodu, Yeni_Bitis_Tarihi, Secilen_Acik_Lise_Programi_Kodu, Yeni_Bitis_Tarihi, Secilen_Acik_Lise_Programi_Kodu, Yeni_Baslangic_Tarihi)
        If Acik_lise_programiDataGridView.Rows.Count > 0 Then Cakisma_var_mi_Kontrolu = False


        If Cakisma_var_mi_Kontrolu = False Then
            MsgBox("          Secmis Oldugunuz Acik Lise Programi Gecerlilik Tarih Araligina Ait Bir veya Birkac Gun Icin, Daha Onceden Sisteme Kaydedilmis Baska Bir Acik Lise Programi Var. Ayni Gunlere Ait Farkli Acik Lise Programlarinin Kaydedilmesi, Hesaplamalar Sirasinda Karisikliklara Sebebiyet Verir. Lutfen Sisteme Daha Once Kaydedilmemis Gunleri Iceren Bir Tarih Araligi Seciniz.", MsgBoxStyle.OkOnly, "Tarih Cakismasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If


        If MsgBox("          Secmis Oldugunuz Acik Lise Programinin Icerigi ve Gecerli Olacagi Tarih Araligi, Belirlediginiz Baslangic ve Bitis Tarihlerine Gore Guncellenecektir. Devam Edip Guncelleme Islemini Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Guncelleme Onayi") = 7 Then '6 Evet, 7 Hayir Buttonlarina denk gelmektedir.
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' The database path is resolved against the current working directory, as in Button4.
        Dim YolAdi As String = My.Computer.FileSystem.CurrentDirectory & "\veriler.MDB"
        Dim workspc As DAO.DBEngine = New DAO.DBEngine
        Dim dbs As DAO.Database : dbs = workspc.OpenDatabase(YolAdi)
        Try
        Dim rec As DAO.Recordset = dbs.OpenRecordset("acik_lise_programi_detay")
        alanlar(0) = rec.Fields("program_kodu")
        alanlar(1) = rec.Fields("ogretmen_kodu")
        alanlar(2) = rec.Fields("pazartesi")
        alanlar(3) = rec.Fields("sali")
        alanlar(4) = rec.Fields("carsamba")
        alanlar(5) = rec.Fields("persembe")
        alanlar(6) = rec.Fields("cuma")
        alanlar(7) = rec.Fields("cumartesi")
        alanlar(8) = rec.Fields("pazar")
        ' Once the database and its detail table are open, the header changes and the detail rows
        ' are deleted before they are rewritten, so every teacher row must be in DataGridView5.
        Acik_lise_programiTableAdapter.TarihGuncelle(Yeni_Baslangic_Tarihi, Yeni_Bitis_Tarihi, Secilen_Acik_Lise_Programi_Kodu)
        Acik_lise_programi_detayTableAdapter.Sil(Secilen_Acik_Lise_Programi_Kodu)
        For Oncelik = 0 To DataGridView5.Rows.Count - 1
            Pazartesi = DataGridView5.Rows(Oncelik).Cells(2).Value : Salı = DataGridView5.Rows(Oncelik).Cells(3).Value : Carsamba = DataGridView5.Rows(Oncelik).Cells(4).Value : Persembe = DataGridView5.Rows(Oncelik).Cells(5).Value : Cuma = DataGridView5.Rows(Oncelik).Cells(6).Value : Cumartesi = DataGridView5.Rows(Oncelik).Cells(7).Value : Pazar = DataGridView5.Rows(Oncelik).Cells(8).Value
            ' Toplam is the teacher's weekly hour total; for example 2, 0, 0, 3, 0, 0, 0 gives 5.
            Toplam = Pazartesi + Salı + Carsamba + Persembe + Cuma + Cumartesi + Pazar
            Ogretmen_Kodu = Trim(DataGridView5.Rows(Oncelik).Cells(0).Value)
            ' Only a positive total leads to the check; a row of all zeros adds nothing and leaves
            ' any existing record alone.
            If Toplam > 0 Then
                ' Insert runs only when Ek_Ders_Kodunu_Say returns 0 for this teacher and "102";
                ' if it returns a nonzero count, nothing is added.
                If Ek_ders_bilgileriTableAdapter.Ek_Ders_Kodunu_Say(Ogretmen_Kodu, "102") = 0 Then Ek_ders_bilgileriTableAdapter.Insert(Ogretmen_Kodu, "102", "Gece")
            End If


            ' The insert above has already been made and is not undone if writing this detail row
            ' fails.
            rec.AddNew()
            alanlar(0).Value = Secilen_Acik_Lise_Programi_Kodu
            alanlar(1).Value = Ogretmen_Kodu
            alanlar(2).Value = Pazartesi
            alanlar(3).Value = Salı
            alanlar(4).Value = Carsamba
            alanlar(5).Value = Persembe
            alanlar(6).Value = Cuma
            alanlar(7).Value = Cumartesi
            alanlar(8).Value = Pazar

            ' As in Button4, each row is committed on its own, so an exception here leaves the
            ' earlier rows and the changed header in place.
            rec.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)
        Next
        Finally
            ' Closing the database also closes its open recordset.
            dbs.Close()
        End Try

        ' Clearing the grid and the code returns the screen to its no-selection state, as after a
        ' delete.
        DataGridView5.Rows.Clear()
        Secilen_Acik_Lise_Programi_Kodu = ""
        ProgramlariDoldurAcikLise()

        ExcelBekle.Visible = False
        MsgBox("          Acik Lise Programiniz Basariyla Guncellendi", MsgBoxStyle.OkOnly, "Guncelleme Basarili")
    End Sub

End Class
