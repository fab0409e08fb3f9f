' Lets the user pick a stored weekly lesson program or D.Y.K. program, edit each teacher's per-day
' values, and save, re-date or delete lesson programs. Load builds the editable lesson grid and
' clears the three selected-program codes. Button6 and Button5 copy a chosen program's detail rows
' into DataGridView1 or DataGridView3 and look up each teacher's name. Button2 and Button1 act
' only on the code that Button6 stored in Secilen_Ders_Programi_Kodu, so Button6 must run first.
' The grid edit handlers keep day cells numeric and non-empty, which lets the save loop convert
' them to Integer, and the ExcelBekle panel is shown while each slow step runs.
Imports System.Data
Imports System.Data.OleDb

Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ExcelBekle is shown and repainted at once so it appears before the grid setup and list
        ' loading below; Form13_Shown hides it again.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' With all three codes empty, Button2 and Button1 refuse to act until a lesson program is
        ' loaded through Button6.
        Secilen_Ders_Programi_Kodu = "" : Secilen_DYK_Programi_Kodu = "" : Secilen_Acik_Lise_Programi_Kodu = ""

        ' The columns are rebuilt on every load, which fixes DataGridView1's layout here: index 0
        ' is the hidden teacher code, 1 the name, 2 to 8 Monday through Sunday, and 9 the
        ' guidance-day combo. Button6 and Button2 read and write cells by these indexes.
        DataGridView1.Rows.Clear() : DataGridView1.Columns.Clear()
        DataGridView3.Rows.Clear()
        DataGridView5.Rows.Clear()
        Dim T As New DataGridViewTextBoxColumn
        T.HeaderText = "kodu" : T.Name = "kodu" : T.Visible = False
        DataGridView1.Columns.Add(T)
        T = New DataGridViewTextBoxColumn
        T.HeaderText = "ADI SOYADI" : T.Name = "adsoyad" : T.Width = 200 : T.ReadOnly = True
        DataGridView1.Columns.Add(T) 'pazartesi
        T = New DataGridViewTextBoxColumn
        ' MaxInputLength 3, together with the digits-only key filter, limits each typed day value
        ' to at most three digits (0 to 999).
        T.HeaderText = "P.TESI" : T.Name = "pazartesi" : T.Width = 60 : T.MaxInputLength = 3 : T.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter : T.ReadOnly = False
        DataGridView1.Columns.Add(T) 'sali
        T = New DataGridViewTextBoxColumn
        T.HeaderText = "SALI" : T.Name = "sali" : T.Width = 60 : T.MaxInputLength = 3 : T.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter : T.ReadOnly = False
        DataGridView1.Columns.Add(T) 'carsamba
        T = New DataGridViewTextBoxColumn
        T.HeaderText = "CARS." : T.Name = "carsamba" : T.Width = 60 : T.MaxInputLength = 3 : T.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter : T.ReadOnly = False
        DataGridView1.Columns.Add(T) 'persembe
        T = New DataGridViewTextBoxColumn
        T.HeaderText = "PERS." : T.Name = "persembe" : T.Width = 60 : T.MaxInputLength = 3 : T.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter : T.ReadOnly = False
        DataGridView1.Columns.Add(T) 'cuma
        T = New DataGridViewTextBoxColumn
        T.HeaderText = "CUMA" : T.Name = "cuma" : T.Width = 60 : T.MaxInputLength = 3 : T.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter : T.ReadOnly = False
        DataGridView1.Columns.Add(T) 'cumartesi
        T = New DataGridViewTextBoxColumn
        T.HeaderText = "C.TESI" : T.Name = "cumartesi" : T.Width = 60 : T.MaxInputLength = 3 : T.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter : T.ReadOnly = False
        DataGridView1.Columns.Add(T) 'pazar
        T = New DataGridViewTextBoxColumn
        T.HeaderText = "PAZAR" : T.Name = "pazar" : T.Width = 60 : T.MaxInputLength = 3 : T.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter : T.ReadOnly = False
        DataGridView1.Columns.Add(T) 'cmb
        ' The items are added in the order Yok, Pazartesi, ... Pazar, giving indexes 0 to 7.
        ' Button6 picks the item by that index from a stored day code, so reordering or inserting
        ' items here breaks the mapping.
        cmb.HeaderText = "Rehberlik Gunu" : cmb.Name = "cmb" : cmb.MaxDropDownItems = 8 : cmb.Width = 110 : cmb.ReadOnly = False
        cmb.Items.Clear() : cmb.Items.Add("Yok") : cmb.Items.Add("Pazartesi") : cmb.Items.Add("Sali") : cmb.Items.Add("Carsamba") : cmb.Items.Add("Persembe") : cmb.Items.Add("Cuma") : cmb.Items.Add("Cumartesi") : cmb.Items.Add("Pazar")
        DataGridView1.Columns.Add(cmb)

        ProgramlariDoldur() : ProgramlariDoldurDYK() : ProgramlariDoldurAcikLise()


    End Sub


    Private Sub Form13_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' Column 0 of each program list holds the program code that Button6 and Button5 read from
        ' the current row. It is hidden from the user but can still be read.
        DataGridView2.Columns(0).Visible = False
        DataGridView4.Columns(0).Visible = False
        DataGridView6.Columns(0).Visible = False
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' The current row supplies the code, so an empty list stops here before CurrentRow is
        ' touched.
        If DataGridView2.Rows.Count = 0 Then MsgBox(New String(" ", 10) & "Sisteme Kayitli Hicbir Ders Programi Bulunamadi", , "Kayit Bulunamadi") : Exit Sub
        ExcelBekle.Visible = True : ExcelBekle.Refresh()
        DataGridView1.Rows.Clear()
        ' In the current row, cell 0 is the program code and cells 1 and 2 are its start and end
        ' dates. The dates go to the two pickers that Button2 later validates and saves.
        Secilen_Ders_Programi_Kodu = Trim(DataGridView2.CurrentRow.Cells(0).Value)
        ' ProgramBul fills ders_programlari_detay, which is read back through
        ' Ders_programlari_detayDataGridView. There, cell 1 is the teacher code, cells 2 to 8 are
        ' the daily values and cell 9 is the stored guidance-day code.
        Ders_programlari_detayTableAdapter.ProgramBul(VerilerDataSet.ders_programlari_detay, Secilen_Ders_Programi_Kodu)
        DateTimePicker1.Value = DataGridView2.CurrentRow.Cells(1).Value
        DateTimePicker2.Value = DataGridView2.CurrentRow.Cells(2).Value
        Dim ogretmen_adi As String
        Dim J As String
        Dim rehberlik_gunu As String
        Dim cmb_rehberlik_gunu As Integer
        If Ders_programlari_detayDataGridView.Rows.Count > 0 Then
            For I = 0 To Ders_programlari_detayDataGridView.Rows.Count - 1
                ' The placeholder name stays when Ogretmen_Bul finds no teacher row, so the
                ' program still loads. The teacher code is kept in column 0 and is saved back
                ' unchanged.
                ogretmen_adi = "-Ogretmen Silinmis-"
                J = Trim(Ders_programlari_detayDataGridView.Rows(I).Cells(1).Value)
                OgretmenlerTableAdapter.Ogretmen_Bul(VerilerDataSet.ogretmenler, J)
                If OgretmenlerDataGridView.Rows.Count > 0 Then
                    ogretmen_adi = Trim(OgretmenlerDataGridView.Rows(0).Cells(1).Value)
                End If
                rehberlik_gunu = Trim(Ders_programlari_detayDataGridView.Rows(I).Cells(9).Value)
                ' Each two-letter code maps to the combo index from Load's item order. For
                ' example, "Cr" gives 3, which selects "Carsamba"; Button2 applies the reverse
                ' mapping when saving. A code matching none of these leaves cmb_rehberlik_gunu at
                ' its value from the previous row, which is 0 on the first row.
                If rehberlik_gunu = "yok" Then cmb_rehberlik_gunu = 0
                If rehberlik_gunu = "Pt" Then cmb_rehberlik_gunu = 1
                If rehberlik_gunu = "Sl" Then cmb_rehberlik_gunu = 2
                If rehberlik_gunu = "Cr" Then cmb_rehberlik_gunu = 3
                If rehberlik_gunu = "Pr" Then cmb_rehberlik_gunu = 4
                If rehberlik_gunu = "Cu" Then cmb_rehberlik_gunu = 5
                If rehberlik_gunu = "Ct" Then cmb_rehberlik_gunu = 6
                If rehberlik_gunu = "Pz" Then cmb_rehberlik_gunu = 7
                ' The values are added in DataGridView1's column order. The teacher code goes into
                ' the hidden first cell so Button2 can write it back.
                DataGridView1.Rows.Add(J, ogretmen_adi, Ders_programlari_detayDataGridView.Rows(I).Cells(2).Value, Ders_programlari_detayDataGridView.Rows(I).Cells(3).Value, Ders_programlari_detayDataGridView.Rows(I).Cells(4).Value, Ders_programlari_detayDataGridView.Rows(I).Cells(5).Value, Ders_programlari_detayDataGridView.Rows(I).Cells(6).Value, Ders_programlari_detayDataGridView.Rows(I).Cells(7).Value, Ders_programlari_detayDataGridView.Rows(I).Cells(8).Value, cmb.Items(cmb_rehberlik_gunu))
            Next
        End If
        ExcelBekle.Visible = False : Exit Sub

    End Sub

    ''' <summary>
    ''' A cell the user empties becomes "0", so Button2 never converts a blank to Integer. Setting
    ''' the value raises this event again, but "0" is not empty, so it stops after one extra round.
    ''' Any exception from the cell access is swallowed and the value is left as it was.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim R As Integer, C As Integer
        R = e.RowIndex
        C = e.ColumnIndex
        Try
            If Len(Trim(DataGridView1.Rows(R).Cells(C).Value)) = 0 Then
                DataGridView1.Rows(R).Cells(C).Value = "0"
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The grid reuses its editing control between cells, so the handler is removed before it is
    ''' added; this keeps txtEdit_Keypress from being attached twice. For the combo column the
    ''' editor is not a TextBox, so the cast throws, the Catch skips it, and no key filter is
    ''' applied there.
    ''' </summary>
    Private Sub dataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing

        Try
            Dim txtEdit As TextBox = CType(e.Control, TextBox)
            RemoveHandler txtEdit.KeyPress, AddressOf txtEdit_Keypress
            AddHandler txtEdit.KeyPress, AddressOf txtEdit_Keypress
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same rule as for DataGridView1: an emptied cell becomes "0", and any failure leaves the
    ''' value as it was.
    ''' </summary>
    Private Sub DataGridView3_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellValueChanged
        Dim R As Integer, C As Integer
        R = e.RowIndex
        C = e.ColumnIndex
        Try
            If Len(Trim(DataGridView3.Rows(R).Cells(C).Value)) = 0 Then
                DataGridView3.Rows(R).Cells(C).Value = "0"
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unlike DataGridView1's handler, this one has no Try, so it relies on every editable column
    ''' of DataGridView3 using a TextBox editor.
    ''' </summary>
    Private Sub dataGridView3_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView3.EditingControlShowing
        Dim txtEdit As TextBox = CType(e.Control, TextBox)
        RemoveHandler txtEdit.KeyPress, AddressOf txtEdit_Keypress
        AddHandler txtEdit.KeyPress, AddressOf txtEdit_Keypress
    End Sub


    Private Sub DataGridView5_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellValueChanged
        Dim R As Integer, C As Integer
        R = e.RowIndex
        C = e.ColumnIndex
        Try
            If Len(Trim(DataGridView5.Rows(R).Cells(C).Value)) = 0 Then
                DataGridView5.Rows(R).Cells(C).Value = "0"
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same key filter hookup as DataGridView3, with the same reliance on a TextBox editor.
    ''' </summary>
    Private Sub dataGridView5_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView5.EditingControlShowing
        Dim txtEdit As TextBox = CType(e.Control, TextBox)
        RemoveHandler txtEdit.KeyPress, AddressOf txtEdit_Keypress
        AddHandler txtEdit.KeyPress, AddressOf txtEdit_Keypress
    End Sub


    ''' <summary>
    ''' Only Backspace and characters that IsNumeric accepts on their own, such as the digits, reach
    ''' the cell; every other key is cancelled by setting Handled to True. The Console lines only
    ''' trace the key handling.
    ''' </summary>
    Private Sub txtEdit_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Console.WriteLine("KeyPress " & e.KeyChar.ToString())
        If IsNumeric(e.KeyChar.ToString()) Or e.KeyChar = ChrW(Keys.Back) Then
            Console.WriteLine("KeyPress number")
            e.Handled = False
        Else
            Console.WriteLine("Enter Numbers Only")
            e.Handled = True
        End If
    End Sub


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Button6 sets this code and every save or delete clears it, so each update needs a fresh
        ' load.
        If Len(Trim(Secilen_Ders_Programi_Kodu)) = 0 Then MsgBox(New String(" ", 10) & "Secili Herhangi Bir Ders Programi Yok.", , "Program Secilmemis") : Exit Sub
        ExcelBekle.Visible = True : ExcelBekle.Refresh()

        ' Both dates are taken from the picker text and converted to Date before they are compared
        ' and used in the queries below.
        Dim t1 As Date : t1 = DateTimePicker1.Text
        Dim t2 As Date : t2 = DateTimePicker2.Text

        If t2 < t1 Then
            MsgBox(New String(" ", 10) & "Ders Programinin Gecerli Olacagi Tarih Araliginda Hata Var. Bitis Tarihi, Baslangic Tarihinden Daha Onceki Bir Tarih Olarak Secilmis.", , "Tarih Secim Hatasi")
            ExcelBekle.Visible = False
            Exit Sub

        End If

        ' A program must cover whole weeks, starting on a Monday and ending on a Sunday. For
        ' example, a Monday start with the Sunday 13 days later spans two weeks and passes, while
        ' a Tuesday start fails. The check above has already ensured the end is not before the
        ' start.
        If Not t1.DayOfWeek = DayOfWeek.Monday Or Not t2.DayOfWeek = DayOfWeek.Sunday Then
            MsgBox(New String(" ", 10) & "Ders Programlari 1 veya Birkac Haftalik Olarak Sisteme Islenmektedir. Bu Sebeple Ders Programinin Gecerlilik Tarih Araligini Secerken, Baslangic Tarihi Olarak PAZARTESI Gunune Ait Bir Tarih, Bitis Tarihi Olarak PAZAR Gunune Ait Bir Tarih Secilmelidir.", , "Tarih Secimini Duzeltin")
            ExcelBekle.Visible = False
            Exit Sub

        End If

        ' The flag stays True only if none of the three clash queries below returns a row.
        Dim cakisma_yok As Boolean = True

        ' The clash query runs for the start date, the end date and the whole range, each time with
        ' the selected program code; rows returned by any run mark a clash.
        Ders_programlariTableAdapter.Cakisma_Kontrol_Guncelleme_Ekrani(VerilerDataSet.ders_programlari, t1, Secilen_Ders_Programi_Kodu, t1, t1, Secilen_Ders_Programi_Kodu, t1, Secilen_Ders_Programi_Kodu)
        If Ders_programlariDataGridView.Rows.Count > 0 Then cakisma_yok = False

        Ders_programlariTableAdapter.Cakisma_Kontrol_Guncelleme_Ekrani(VerilerDataSet.ders_programlari, t2, Secilen_Ders_Programi_Kodu, t2, t2, Secilen_Ders_Programi_Kodu, t2, Secilen_Ders_Programi_Kodu)
        If Ders_programlariDataGridView.Rows.Count > 0 Then cakisma_yok = False
        Ders_programlariTableAdapter.Cakisma_Kontrol_Guncelleme_Ekrani(VerilerDataSet.ders_programlari, t2, Secilen_Ders_Programi_Kodu, t1, t1, Secilen_Ders_Programi_Kodu, t2, Secilen_Ders_Programi_Kodu)
        If Ders_programlariDataGridView.Rows.Count > 0 Then cakisma_yok = False

        If Not cakisma_yok Then
            MsgBox(New String(" ", 10) & "Secmis Oldugunuz Ders Programi Gecerlilik Tarih Araligina Ait Bir veya Birkac Gun Icin, Daha Onceden Sisteme Kaydedilmis Baska Bir Ders Programi Var. Ayni Gunlere Ait Farkli Ders Programlarinin Kaydedilmesi, Hesaplamalar Sirasinda Karisikliklara Sebebiyet Verir. Lutfen Sisteme Daha Once Kaydedilmemis Gunleri Iceren Bir Tarih Araligi Seciniz.", , "Tarih Cakismasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' Nothing in the database is changed before this confirmation, so answering No leaves the
        ' program exactly as it was.
        If MsgBox(New String(" ", 10) & "Secmis Oldugunuz Ders Programinin Icerigi ve Gecerli Olacagi Tarih Araligi, Belirlediginiz Baslangic ve Bitis Tarihlerine Gore Guncellenecektir. Devam Edip Guncelleme Islemini Tamamlamak Istiyor Musunuz?", vbYesNo, "Guncelleme Onayi") = vbNo Then
            ExcelBekle.Visible = False
            Exit Sub
        End If

        Dim Pazartesi As Integer : Dim Sali As Integer : Dim Carsamba As Integer
        Dim Persembe As Integer : Dim Cuma As Integer : Dim Cumartesi As Integer
        Dim Pazar As Integer
        Dim rehberlikGunu As String : Dim rehberlikGunuKodu As String

        ' The detail inserts go through DAO straight into veriler.MDB in the process's current
        ' directory, so the file that is opened depends on that directory.
        Dim Yol As String : Yol = My.Computer.FileSystem.CurrentDirectory & "\veriler.MDB"
        Dim CLSID_DBENGINE As New Guid("00000100-0000-0010-8000-00AA006D2EA4")
        Dim DBEngine As DAO.DBEngine
        DBEngine = New DAO.DBEngine
        Dim db1 As DAO.Database : db1 = DBEngine.OpenDatabase(Yol)
        ' F1 holds the recordset's field objects, fetched once by name: index 0 is the program
        ' code, 1 the teacher code, 2 to 8 the days and 9 the guidance day. The loop sets their
        ' values on each new record.
        Dim F1(10) As DAO.Field
        Dim R1 As DAO.Recordset = Nothing
        Try
        R1 = db1.OpenRecordset("ders_programlari_detay")
        F1(0) = R1.Fields("program_kodu")
        F1(1) = R1.Fields("ogretmen_kodu")
        F1(2) = R1.Fields("pazartesi")
        F1(3) = R1.Fields("sali")
        F1(4) = R1.Fields("carsamba")
        F1(5) = R1.Fields("persembe")
        F1(6) = R1.Fields("cuma")
        F1(7) = R1.Fields("cumartesi")
        F1(8) = R1.Fields("pazar")
        F1(9) = R1.Fields("rehberlik_gunu")
        ' TarihGuncelle writes the new start and end dates for the selected code.
        Ders_programlariTableAdapter.TarihGuncelle(t1, t2, Secilen_Ders_Programi_Kodu)

        ' Detail rows are replaced wholesale: every row for the code is deleted and DataGridView1
        ' is written back, so a teacher row absent from the grid is gone after saving. The date
        ' update and this delete run only once the database and its detail table are open, but
        ' they and the inserts below are separate operations; a failure in the loop leaves the
        ' program with only the rows inserted so far.
        Ders_programlari_detayTableAdapter.Sil(Secilen_Ders_Programi_Kodu)
        For I = 0 To DataGridView1.Rows.Count - 1
            ' Each day cell is converted to Integer implicitly. This relies on the cell holding a
            ' number or a digit string, which the key filter and the blank-to-"0" rule maintain
            ' for typed input.
            Pazartesi = DataGridView1.Rows(I).Cells(2).Value
            Sali = DataGridView1.Rows(I).Cells(3).Value
            Carsamba = DataGridView1.Rows(I).Cells(4).Value
            Persembe = DataGridView1.Rows(I).Cells(5).Value
            Cuma = DataGridView1.Rows(I).Cells(6).Value
            Cumartesi = DataGridView1.Rows(I).Cells(7).Value
            Pazar = DataGridView1.Rows(I).Cells(8).Value
            rehberlikGunu = Trim(DataGridView1.Rows(I).Cells(9).Value)
            ' "yok" is the default for "Yok", blank or any unlisted text. Otherwise the day name
            ' becomes its two-letter code, for example "Cuma" becomes "Cu", which is the reverse
            ' of Button6's mapping.
            rehberlikGunuKodu = "yok"
            If rehberlikGunu = "Pazartesi" Then rehberlikGunuKodu = "Pt"
            If rehberlikGunu = "Sali" Then rehberlikGunuKodu = "Sl"
            If rehberlikGunu = "Carsamba" Then rehberlikGunuKodu = "Cr"
            If rehberlikGunu = "Persembe" Then rehberlikGunuKodu = "Pr"
            If rehberlikGunu = "Cuma" Then rehberlikGunuKodu = "Cu"
            If rehberlikGunu = "Cumartesi" Then rehberlikGunuKodu = "Ct"
            If rehberlikGunu = "Pazar" Then rehberlikGunuKodu = "Pz"

            ' Each grid row becomes one new record: AddNew starts it, the cached fields are
            ' filled, and Update commits it before the next row.
            R1.AddNew()
            F1(0).Value = Secilen_Ders_Programi_Kodu
            F1(1).Value = Trim(DataGridView1.Rows(I).Cells(0).Value)
            F1(2).Value = Pazartesi
            F1(3).Value = Sali
            F1(4).Value = Carsamba
            F1(5).Value = Persembe
            F1(6).Value = Cuma
            F1(7).Value = Cumartesi
            F1(8).Value = Pazar
            F1(9).Value = rehberlikGunuKodu
            R1.Update()

        Next
        Finally
            ' The recordset, if it was opened, and the database are closed even when a field
            ' lookup or insert throws. The exception still propagates, so the grid reset and
            ' success message after this block do not run.
            If R1 IsNot Nothing Then R1.Close()
            db1.Close()
        End Try

        ' Clearing the grid and the code means the next update or delete needs another load
        ' through Button6, while ProgramlariDoldur is called again as Load does.
        DataGridView1.Rows.Clear() : Secilen_Ders_Programi_Kodu = ""
        ProgramlariDoldur()

        ExcelBekle.Visible = False : MsgBox(New String(" ", 10) & "Ders Programiniz Basariyla Guncellendi", , "Guncelleme Basarili")
        Exit Sub
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Deletion needs a loaded program, the same as Button2.
        If Len(Trim(Secilen_Ders_Programi_Kodu)) = 0 Then MsgBox(New String(" ", 10) & "Secili Herhangi Bir Ders Programi Yok.", , "Program Secilmemis") : Exit Sub
        ExcelBekle.Visible = True : ExcelBekle.Refresh()
        If MsgBox(New String(" ", 10) & "Secmis Oldugunuz Ders Programi, Sistemden Kalici Olarak Silinecektir. Bu Ders Programina Artik Ihtiyac Duymayacaksaniz, Veritabaninizi Gereksiz Yukten Kurtarmak Icin, Ders Programini Silmeniz Onerilir. Devam Edip Silme Islemini Tamamlamak Istiyor Musunuz?", vbYesNo, "Silme Onayi") = vbNo Then
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' The program row and its detail rows are deleted by the same code in two separate calls,
        ' both after the confirmation.
        Ders_programlariTableAdapter.Sil(Secilen_Ders_Programi_Kodu)
        Ders_programlari_detayTableAdapter.Sil(Secilen_Ders_Programi_Kodu)
        ' Clearing the grid and the code leaves nothing selected, so a second click is refused
        ' until another program is loaded.
        DataGridView1.Rows.Clear() : Secilen_Ders_Programi_Kodu = "" : ProgramlariDoldur()
        ExcelBekle.Visible = False : MsgBox(New String(" ", 10) & "Ders Programiniz Basariyla Silindi.", , "Silme Islemi Basarili")
        Exit Sub

    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' The same flow as Button6 for D.Y.K. programs, but without a guidance day. It stores
        ' Secilen_DYK_Programi_Kodu and fills DataGridView3.
        If DataGridView4.Rows.Count = 0 Then MsgBox(New String(" ", 10) & "Sisteme Kayitli Hicbir D.Y.K. Programi Bulunamadi", , "Kayit Bulunamadi") : Exit Sub
        ExcelBekle.Visible = True : ExcelBekle.Refresh()
        DataGridView3.Rows.Clear()
        Secilen_DYK_Programi_Kodu = Trim(DataGridView4.CurrentRow.Cells(0).Value)
        Dyk_programlari_detayTableAdapter.ProgramBul(VerilerDataSet.dyk_programlari_detay, Secilen_DYK_Programi_Kodu)
        ' Cells 1 and 2 of the selected D.Y.K. row are its dates, which go to pickers 3 and 4.
        DateTimePicker3.Value = DataGridView4.CurrentRow.Cells(1).Value
        DateTimePicker4.Value = DataGridView4.CurrentRow.Cells(2).Value
        Dim ogretmen_adi As String
        Dim J As String
        If Dyk_programlari_detayDataGridView.Rows.Count > 0 Then
            For I = 0 To Dyk_programlari_detayDataGridView.Rows.Count - 1
                ' When no teacher row is found, the placeholder name is used and the stored
                ' teacher code is still shown in the first cell.
                ogretmen_adi = "-Ogretmen Silinmis-"
                J = Trim(Dyk_programlari_detayDataGridView.Rows(I).Cells(1).Value)
                OgretmenlerTableAdapter.Ogretmen_Bul(VerilerDataSet.ogretmenler, J)
                If OgretmenlerDataGridView.Rows.Count > 0 Then
                    ogretmen_adi = Trim(OgretmenlerDataGridView.Rows(0).Cells(1).Value)
                End If
                ' Each D.Y.K. detail row gives nine values: the teacher code, the teacher's name
                ' and the seven day values from detail cells 2 to 8.
                DataGridView3.Rows.Add(J, ogretmen_adi, Dyk_programlari_detayDataGridView.Rows(I).Cells(2).Value, Dyk_programlari_detayDataGridView.Rows(I).Cells(3).Value, Dyk_programlari_detayDataGridView.Rows(I).Cells(4).Value, Dyk_programlari_detayDataGridView.Rows(I).Cells(5).Value, Dyk_programlari_detayDataGridView.Rows(I).Cells(6).Value, Dyk_programlari_detayDataGridView.Rows(I).Cells(7).Value, Dyk_programlari_detayDataGridView.Rows(I).Cells(8).Value)
            Next
        End If
        ExcelBekle.Visible = False : Exit Sub
    End Sub



End Class
