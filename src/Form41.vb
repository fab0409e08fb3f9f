''' <summary>
''' Lists saved exercise programs, loads the one the user picks into an editable grid with one row
''' per teacher and one column per weekday, and lets the user delete it or save it back with new
''' dates and contents. ProgramlariDoldurEgzersiz refills the program list when the form loads and
''' after each delete or update. Button13 sets the selected code that Buttons 10, 11 and 12 require,
''' and a delete or update clears that code, so the user must load a program again. Saving checks
''' that the date range covers whole weeks, runs three overlap queries, rewrites the header dates,
''' deletes the old detail rows and writes the grid back through a DAO recordset. The ExcelBekle
''' control is shown while each slow step runs.
''' </summary>
Public Class Form41

    ''' <summary>
    ''' Code of the program loaded by Button13. Empty means nothing is loaded, and Buttons 10, 11
    ''' and 12 refuse to run while it is empty after trimming.
    ''' </summary>
    Private Secilen_Egzersiz_Programi_Kodu As String


    ''' <summary>
    ''' Reloads the egzersiz_programi table, sorts the bound grid by its second column in ascending
    ''' order, and copies the first three cells of each row, trimmed, into DataGridView6. Always
    ''' returns 1, and the callers shown ignore the result.
    ''' </summary>
    Public Function ProgramlariDoldurEgzersiz()
        'Daha Onceden Sisteme Kaydedilmis Egzersiz Programlari Listeye Aktarilir.
        Me.Egzersiz_programiTableAdapter.Fill(Me.VerilerDataSet.egzersiz_programi)
        ' Sorting must happen before the copy loop, because rows are copied by display index;
        ' without it DataGridView6 would follow the table's fill order.
        Me.Egzersiz_programiDataGridView.Sort(Me.Egzersiz_programiDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        Dim i As Integer

        ' Clearing first keeps a refill after a delete or update from adding duplicates of rows
        ' already shown.
        DataGridView6.Rows.Clear()

        If (Egzersiz_programiDataGridView.Rows.Count > 0) Then
            For i = 0 To Egzersiz_programiDataGridView.Rows.Count - 1 Step 1
                DataGridView6.Rows.Add(Trim(Egzersiz_programiDataGridView.Rows(i).Cells(0).Value), Trim(Egzersiz_programiDataGridView.Rows(i).Cells(1).Value), Trim(Egzersiz_programiDataGridView.Rows(i).Cells(2).Value))
            Next i

            ' Highlights the first program only when at least one exists. The enclosing check
            ' prevents indexing row 0 of an empty grid.
            DataGridView6.Rows(0).Selected = True
        End If




        Return 1
    End Function

    ''' <summary>
    ''' Shows the wait indicator and forces a repaint so it is drawn before the blocking fill. Then
    ''' resets the selection and the detail grid.
    ''' </summary>
    Private Sub Form41_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()


        Secilen_Egzersiz_Programi_Kodu = ""
        DataGridView5.Rows.Clear()
        '**************************************************************************************************
        ProgramlariDoldurEgzersiz()
        '**************************************************************************************************

    End Sub

    ''' <summary>
    ''' Column 0 holds the program code, which Button13 reads but which stays hidden from view. The
    ''' wait indicator is hidden once the form is on screen.
    ''' </summary>
    Private Sub Form41_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        DataGridView6.Columns(0).Visible = False

        ExcelBekle.Visible = False

    End Sub

    ''' <summary>
    ''' Puts "0" into any DataGridView5 cell left blank, so blank cells reach Button12's CInt
    ''' conversions as zero. Setting the value raises this event again, but the cell is no longer
    ''' blank, so it stops there. Exceptions, such as one from a row index of -1, are swallowed.
    ''' </summary>
    Private Sub DataGridView5_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView5.CellValueChanged
        Dim Secilen_Satir, Secilen_Sutun As Integer
        Secilen_Satir = e.RowIndex
        Secilen_Sutun = e.ColumnIndex
        Try
            If Len(Trim(DataGridView5.Rows(Secilen_Satir).Cells(Secilen_Sutun).Value)) = 0 Then
                DataGridView5.Rows(Secilen_Satir).Cells(Secilen_Sutun).Value = "0"
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The editing TextBox can be reused across cells, so the handler is removed before it is
    ''' added. Otherwise each new edit would attach another copy and KeyPress would run several
    ''' times per key. DirectCast throws if the editing control is not a TextBox.
    ''' </summary>
    Private Sub dataGridView5_EditingControlShowing(sender As Object, e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView5.EditingControlShowing

        Dim tb As TextBox = _
        DirectCast(e.Control, TextBox)
        RemoveHandler tb.KeyPress, AddressOf _
        txtEdit_Keypress
        AddHandler tb.KeyPress, AddressOf txtEdit_Keypress

    End Sub

    ''' <summary>
    ''' Lets through only characters that IsNumeric accepts, plus Backspace. Setting Handled to True
    ''' swallows any other key so it never reaches the cell: typing '5' passes, typing 'a' is
    ''' dropped. The Console lines only trace each decision.
    ''' </summary>
    Private Sub txtEdit_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Console.WriteLine("KeyPress " & e.KeyChar.ToString())
        If IsNumeric(e.KeyChar.ToString()) Or e.KeyChar = ControlChars.Back Then
            Console.WriteLine("KeyPress number")
            e.Handled = False
        Else
            Console.WriteLine("Enter Numbers Only")
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Sets Form35's Label1 to "4" and opens Form35 as a modal dialog. Nothing happens unless a
    ''' program has been loaded.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        If Len(Trim(Secilen_Egzersiz_Programi_Kodu)) = 0 Then
            MsgBox("          Secili Herhangi Bir Egzersiz Programi Yok.", , "Program Secilmemis")
            Exit Sub
        End If

        Form35.Label1.Text = "4"
        Form35.ShowDialog()
    End Sub

    ''' <summary>
    ''' Loads the program at DataGridView6's current row. It stores the program's code, fills its
    ''' detail rows, copies its two dates into the pickers, and rebuilds DataGridView5 with one row
    ''' per detail row.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Dim isim As String
        Dim Kodu As String

        If DataGridView6.Rows.Count = 0 Then
            MsgBox("          Sisteme Kayitli Hicbir Egzersiz Programi Bulunamadi", , "Kayit Bulunamadi")
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        DataGridView5.Rows.Clear()
        ' Cells(0) is the hidden code column, and this assignment is what enables Buttons 10, 11
        ' and 12.
        Secilen_Egzersiz_Programi_Kodu = Trim(DataGridView6.CurrentRow.Cells(0).Value)
        Me.Egzersiz_programi_detayTableAdapter.ProgramBul(VerilerDataSet.egzersiz_programi_detay, Secilen_Egzersiz_Programi_Kodu)

        DateTimePicker5.Value = DataGridView6.CurrentRow.Cells(1).Value
        DateTimePicker6.Value = DataGridView6.CurrentRow.Cells(2).Value


        If Egzersiz_programi_detayDataGridView.Rows.Count > 0 Then

            For i = 0 To Egzersiz_programi_detayDataGridView.Rows.Count - 1 Step 1


                ' Default shown when the teacher code finds no teacher row; otherwise the name
                ' from the first matching row replaces it. Each pass refills ogretmenler with a
                ' single lookup, so the row count checked below belongs to that lookup.
                isim = "-Ogretmen Silinmis-"
                Kodu = Trim(Egzersiz_programi_detayDataGridView.Rows(i).Cells(1).Value)
                Me.OgretmenlerTableAdapter.Ogretmen_Bul(VerilerDataSet.ogretmenler, Kodu)
                If OgretmenlerDataGridView.Rows.Count > 0 Then
                    isim = Trim(OgretmenlerDataGridView.Rows(0).Cells(1).Value)
                End If

                ' Grid columns are teacher code, name, then detail cells 2 to 8, which Button12
                ' writes back in order as pazartesi through pazar.
                DataGridView5.Rows.Add(Kodu, isim, Egzersiz_programi_detayDataGridView.Rows(i).Cells(2).Value, Egzersiz_programi_detayDataGridView.Rows(i).Cells(3).Value, Egzersiz_programi_detayDataGridView.Rows(i).Cells(4).Value, Egzersiz_programi_detayDataGridView.Rows(i).Cells(5).Value, Egzersiz_programi_detayDataGridView.Rows(i).Cells(6).Value, Egzersiz_programi_detayDataGridView.Rows(i).Cells(7).Value, Egzersiz_programi_detayDataGridView.Rows(i).Cells(8).Value)

            Next i
        End If


        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' Deletes the loaded program after a Yes/No confirmation. It removes the header row and then
    ''' the detail rows for the code, clears the selection and refreshes the list.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim Cevap As Integer

        If Len(Trim(Secilen_Egzersiz_Programi_Kodu)) = 0 Then
            MsgBox("          Secili Herhangi Bir Egzersiz Programi Yok.", , "Program Secilmemis")
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Cevap = MsgBox("          Secmis Oldugunuz Egzersiz Programi, Sistemden Kalici Olarak Silinecektir. Bu Egzersiz Programina Artik Ihtiyac Duymayacaksaniz, Veritabaninizi Gereksiz Yukten Kurtarmak Icin, Egzersiz Programini Silmeniz Onerilir. Devam Edip Silme Islemini Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi")

        ' Choosing No hides the indicator and leaves the database untouched.
        If Cevap = MsgBoxResult.No Then
            ExcelBekle.Visible = False
            Exit Sub
        End If
        Me.Egzersiz_programiTableAdapter.Sil(Secilen_Egzersiz_Programi_Kodu)
        Me.Egzersiz_programi_detayTableAdapter.Sil(Secilen_Egzersiz_Programi_Kodu)


        DataGridView5.Rows.Clear()
        Secilen_Egzersiz_Programi_Kodu = ""

        '**************************************************************************************************
        ProgramlariDoldurEgzersiz()
        '**************************************************************************************************
        ExcelBekle.Visible = False
        MsgBox("          Egzersiz Programiniz Basariyla Silindi.", , "Silme Islemi Basarili")
    End Sub

    ''' <summary>
    ''' Saves the loaded program. It validates the range, rejects overlaps and asks for
    ''' confirmation, then rewrites the dates and replaces the detail rows with DataGridView5's
    ''' contents.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        If Len(Trim(Secilen_Egzersiz_Programi_Kodu)) = 0 Then
            MsgBox("          Secili Herhangi Bir Egzersiz Programi Yok.", , "Program Secilmemis")
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim Tarih1, Tarih2 As Date
        Dim Cevap, Kayit_Var As Integer
        Dim Ad As String
        Dim Pazartesi, Sali, Carsamba, Persembe, Cuma, Cumartesi, Pazar, Toplam As Integer
        Dim objDB As DAO.Database
        Dim objDBE As DAO.DBEngine
        Dim i As Integer
        Dim Alanlar(10) As DAO.Field
        Dim rstKayit As DAO.Recordset

        Tarih1 = CDate(DateTimePicker5.Text)
        Tarih2 = CDate(DateTimePicker6.Text)

        'Egzersiz Programının Gecerli Olacagi Tarih Araliginin Dogrulugu Test Ediliyor
        If Tarih2 < Tarih1 Then
            MsgBox("          Egzersiz Programinin Gecerli Olacagi Tarih Araliginda Hata Var. Bitis Tarihi, Baslangic Tarihinden Daha Onceki Bir Tarih Olarak Secilmis.", , "Tarih Secim Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' The range must cover whole weeks. A Monday start with the Sunday six days later passes,
        ' and so does a Monday start with the Sunday thirteen days later; a Tuesday start or a
        ' Saturday end is rejected. The end was already checked to be no earlier than the start,
        ' so a passing range spans a multiple of seven days.
        If Tarih1.DayOfWeek <> DayOfWeek.Monday Or Tarih2.DayOfWeek <> DayOfWeek.Sunday Then
            MsgBox("          Egzersiz Programlari 1 veya Birkac Haftalik Olarak Sisteme Islenmektedir. Bu Sebeple Ders Programinin Gecerlilik Tarih Araligini Secerken, Baslangic Tarihi Olarak PAZARTESI Gunune Ait Bir Tarih, Bitis Tarihi Olarak PAZAR Gunune Ait Bir Tarih Secilmelidir.", , "Tarih Secimini Duzeltin")
            ExcelBekle.Visible = False
            Exit Sub
        End If


        'Diger Programlara ait gunlerle cakisma yoksa, yeni program kaydediliyor.

        Egzersiz_programiTableAdapter.Cakisma_Kontrol_Guncelleme_Ekrani(VerilerDataSet.egzersiz_programi, Tarih1, Secilen_Egzersiz_Programi_Kodu, Tarih1, Secilen_Egzersiz_Programi_Kodu, Tarih1, Secilen_Egzersiz_Programi_Kodu, Tarih1)
        ' The overlap query just run received the start date together with the selected code. Any
        ' row it loads into egzersiz_programi, read through the bound grid's row count, marks a
        ' conflict.
        Kayit_Var = 0
        If Egzersiz_programiDataGridView.Rows.Count > 0 Then
            Kayit_Var = 1
        End If

        ' Repeats the test with the end date. Kayit_Var is only ever raised here, never reset, so
        ' a hit from the earlier query still counts.
        Egzersiz_programiTableAdapter.Cakisma_Kontrol_Guncelleme_Ekrani(VerilerDataSet.egzersiz_programi, Tarih2, Secilen_Egzersiz_Programi_Kodu, Tarih2, Secilen_Egzersiz_Programi_Kodu, Tarih2, Secilen_Egzersiz_Programi_Kodu, Tarih2)

        If Egzersiz_programiDataGridView.Rows.Count > 0 Then
            Kayit_Var = 1
        End If

        ' The third query passes the start and end dates in the pattern start, end, end, start,
        ' and any rows it returns also count as a conflict.
        Egzersiz_programiTableAdapter.Cakisma_Kontrol_Guncelleme_Ekrani(VerilerDataSet.egzersiz_programi, Tarih1, Secilen_Egzersiz_Programi_Kodu, Tarih2, Secilen_Egzersiz_Programi_Kodu, Tarih2, Secilen_Egzersiz_Programi_Kodu, Tarih1)
        If Egzersiz_programiDataGridView.Rows.Count > 0 Then
            Kayit_Var = 1
        End If

        If Kayit_Var = 1 Then
            MsgBox("          Secmis Oldugunuz Egzersiz Programi Gecerlilik Tarih Araligina Ait Bir veya Birkac Gun Icin, Daha Onceden Sisteme Kaydedilmis Baska Bir Egzersiz Programi Var. Ayni Gunlere Ait Farkli Egzersiz Programlarinin Kaydedilmesi, Hesaplamalar Sirasinda Karisikliklara Sebebiyet Verir. Lutfen Sisteme Daha Once Kaydedilmemis Gunleri Iceren Bir Tarih Araligi Seciniz.", , "Tarih Cakismasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        Cevap = MsgBox("          Secmis Oldugunuz Egzersiz Programinin Icerigi ve Gecerli Olacagi Tarih Araligi, Belirlediginiz Baslangic ve Bitis Tarihlerine Gore Guncellenecektir. Devam Edip Guncelleme Islemini Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Guncelleme Onayi")
        If Cevap = MsgBoxResult.No Then
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' Order matters: the header dates are updated, the old detail rows for the code are
        ' deleted, and only then are the grid rows inserted. This way the saved rows replace the
        ' old ones instead of being added to them.
        Me.Egzersiz_programiTableAdapter.TarihGuncelle(Tarih1, Tarih2, Secilen_Egzersiz_Programi_Kodu)

        Me.Egzersiz_programi_detayTableAdapter.Sil(Secilen_Egzersiz_Programi_Kodu)

        Dim db As String

        ' Detail rows are written through DAO to veriler.MDB in the process's current directory,
        ' not through the table adapter used for the delete.
        db = My.Computer.FileSystem.CurrentDirectory & "\" & "veriler.MDB"
        objDBE = New DAO.DBEngine
        objDB = objDBE.OpenDatabase(db)
        Try
        ' The Field objects are looked up by name once and reused for each added record.
        rstKayit = objDB.OpenRecordset("egzersiz_programi_detay")
        Alanlar(0) = rstKayit.Fields("program_kodu")
        Alanlar(1) = rstKayit.Fields("ogretmen_kodu")
        Alanlar(2) = rstKayit.Fields("pazartesi")
        Alanlar(3) = rstKayit.Fields("sali")
        Alanlar(4) = rstKayit.Fields("carsamba")
        Alanlar(5) = rstKayit.Fields("persembe")
        Alanlar(6) = rstKayit.Fields("cuma")
        Alanlar(7) = rstKayit.Fields("cumartesi")
        Alanlar(8) = rstKayit.Fields("pazar")

        For i = 0 To DataGridView5.Rows.Count - 1 Step 1

            ' Cells 2 to 8 hold the Monday to Sunday counts; cells left blank during editing were
            ' turned into "0".
            Pazartesi = CInt(DataGridView5.Rows(i).Cells(2).Value)
            Sali = CInt(DataGridView5.Rows(i).Cells(3).Value)
            Carsamba = CInt(DataGridView5.Rows(i).Cells(4).Value)
            Persembe = CInt(DataGridView5.Rows(i).Cells(5).Value)
            Cuma = CInt(DataGridView5.Rows(i).Cells(6).Value)
            Cumartesi = CInt(DataGridView5.Rows(i).Cells(7).Value)
            Pazar = CInt(DataGridView5.Rows(i).Cells(8).Value)
            ' For example, counts 2, 0, 3, 0, 0, 0, 0 give a total of 5, which triggers the "108"
            ' check below. A row of all zeros gives 0 and skips that check, but it is still saved.
            Toplam = Pazartesi + Sali + Carsamba + Persembe + Cuma + Cumartesi + Pazar

            ' Ad takes the teacher code from cell 0, and both the ek_ders lookup and the
            ' ogretmen_kodu field receive it.
            Ad = Trim(DataGridView5.Rows(i).Cells(0).Value)

            If Toplam > 0 Then
                Dim Ek_Ders_Bilgisi_Yokmu As Boolean?
                Dim adet As Integer?

                ' Counts this teacher's ek_ders_bilgileri rows with code "108" and inserts one
                ' labelled "Egzersiz" only when the count is zero, so repeated saves add it at
                ' most once per teacher.
                adet = Ek_ders_bilgileriTableAdapter.Ek_Ders_Kodunu_Say(Ad, "108")
                ' adet is nullable. If the count comes back as Nothing, the comparison yields
                ' Nothing, which If treats as False, so no row is inserted.
                Ek_Ders_Bilgisi_Yokmu = (adet = 0)

                If Ek_Ders_Bilgisi_Yokmu Then
                    Ek_ders_bilgileriTableAdapter.Insert(Ad, "108", "Egzersiz")


                End If
            End If

            ' Every grid row, whatever its total, becomes a new detail record under the loaded
            ' program code.
            rstKayit.AddNew()
            Alanlar(0).Value = Secilen_Egzersiz_Programi_Kodu
            Alanlar(1).Value = Ad
            Alanlar(2).Value = Pazartesi
            Alanlar(3).Value = Sali
            Alanlar(4).Value = Carsamba
            Alanlar(5).Value = Persembe
            Alanlar(6).Value = Cuma
            Alanlar(7).Value = Cumartesi
            Alanlar(8).Value = Pazar

            ' Each record is committed as soon as it is added, one per pass of the loop.
            rstKayit.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)


        Next i

        ' Clears the selection and reloads the list, which also replaces whatever the overlap
        ' queries left in egzersiz_programi.
        DataGridView5.Rows.Clear()
        Secilen_Egzersiz_Programi_Kodu = ""

        '**************************************************************************************************
        ProgramlariDoldurEgzersiz()
        '**************************************************************************************************


        Finally
        ' Closes the DAO database whether the loop finishes or throws.
        objDB.Close()
        End Try

        ExcelBekle.Visible = False
        MsgBox("          Egzersiz Programiniz Basariyla Guncellendi", , "Guncelleme Basarili")

    End Sub
End Class
