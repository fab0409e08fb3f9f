''' <summary>
''' Lets the user enter a weekly count for each weekday for every teacher in two grids, then saves
''' each grid as a dated program in the veriler.MDB Access database. Load builds DataGridView1's
''' columns, Button6 copies the teachers into both grids, and the cell and key handlers keep day
''' cells numeric and never blank. Button2 saves DataGridView1, with a guidance day per teacher,
''' into ders_programlari_detay and ders_programlari; Button3 saves DataGridView2 the same way into
''' the dyk_programlari tables. Both saves require a Monday-to-Sunday range that no stored program
''' of the same kind overlaps, write one detail row per grid row through DAO, and only then add the
''' header row that shares their timestamp code.
''' </summary>
Public Class Form29
    Dim Renk_HS As System.Drawing.Color = System.Drawing.Color.FromArgb(239, 82, 82)
    Dim Cakisma As Boolean
    Dim CakismaDYK As Boolean
    ''' <summary>
    ''' Kept at form level so Button6 can seed each new row with its first item, Yok; Load clears
    ''' Items before adding, so loading again does not repeat the day names.
    ''' </summary>
    Public cmb As New DataGridViewComboBoxColumn


    ''' <summary>
    ''' Rebuilds DataGridView1's columns in a fixed order that Button2 reads by index: 0 hidden
    ''' teacher code, 1 name, 2 to 8 Monday to Sunday, 9 guidance day. DataGridView2 keeps its
    ''' designed columns and only loses its rows.
    ''' </summary>
    Private Sub Form29_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The wait panel is refreshed at once so it paints before the blocking fill below;
        ' Form29_Shown hides it again.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Cakisma = False
        CakismaDYK = False
        ' Loads the teacher table; Button6 later reads the teachers from OgretmenlerDataGridView.
        Me.OgretmenlerTableAdapter.Fill(Me.VerilerDataSet.ogretmenler)
        DataGridView1.Rows.Clear()
        DataGridView1.Columns.Clear()
        DataGridView2.Rows.Clear()

        Dim kod As New DataGridViewTextBoxColumn 'kod kolonu
        kod.HeaderText = "kodu"
        kod.Name = "kodu"
        kod.Visible = False
        DataGridView1.Columns.Add(kod)

        Dim adsoyad As New DataGridViewTextBoxColumn
        adsoyad.HeaderText = "ADI SOYADI"
        adsoyad.Name = "adsoyad"
        adsoyad.Width = 150
        adsoyad.ReadOnly = True
        DataGridView1.Columns.Add(adsoyad)

        Dim pazartesi As New DataGridViewTextBoxColumn
        pazartesi.HeaderText = "P.TESI"
        pazartesi.Name = "pazartesi"
        pazartesi.Width = 50
        ' Three characters, together with the digit filter in txtEdit_Keypress, cap a day at 999;
        ' every day column below gets the same limit.
        pazartesi.MaxInputLength = 3
        pazartesi.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        pazartesi.ReadOnly = False
        DataGridView1.Columns.Add(pazartesi)

        Dim sali As New DataGridViewTextBoxColumn
        sali.HeaderText = "SALI"
        sali.Name = "sali"
        sali.Width = 50
        sali.MaxInputLength = 3
        sali.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        sali.ReadOnly = False
        DataGridView1.Columns.Add(sali)

        Dim carsamba As New DataGridViewTextBoxColumn
        carsamba.HeaderText = "CARS."
        carsamba.Name = "carsamba"
        carsamba.Width = 50
        carsamba.MaxInputLength = 3
        carsamba.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        carsamba.ReadOnly = False
        DataGridView1.Columns.Add(carsamba)

        Dim persembe As New DataGridViewTextBoxColumn
        persembe.HeaderText = "PERS."
        persembe.Name = "persembe"
        persembe.Width = 50
        persembe.MaxInputLength = 3
        persembe.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        persembe.ReadOnly = False
        DataGridView1.Columns.Add(persembe)

        Dim cuma As New DataGridViewTextBoxColumn
        cuma.HeaderText = "CUMA"
        cuma.Name = "cuma"
        cuma.Width = 50
        cuma.MaxInputLength = 3
        cuma.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        cuma.ReadOnly = False
        DataGridView1.Columns.Add(cuma)

        Dim cumartesi As New DataGridViewTextBoxColumn
        cumartesi.HeaderText = "C.TESI"
        cumartesi.Name = "cumartesi"
        cumartesi.Width = 50
        cumartesi.MaxInputLength = 3
        cumartesi.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        cumartesi.ReadOnly = False
        DataGridView1.Columns.Add(cumartesi)

        Dim pazar As New DataGridViewTextBoxColumn
        pazar.HeaderText = "PAZAR"
        pazar.Name = "pazar"
        pazar.Width = 50
        pazar.MaxInputLength = 3
        pazar.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        pazar.ReadOnly = False
        DataGridView1.Columns.Add(pazar)

        ' The item texts must match the strings Button2 compares against when it maps the chosen
        ' day to a two-letter code; item 0, Yok, is the default.
        cmb.HeaderText = "Rehberlik Gunu"
        cmb.Name = "cmb"
        cmb.MaxDropDownItems = 8
        cmb.Width = 100
        cmb.ReadOnly = False
        cmb.Items.Clear()
        cmb.Items.Add("Yok")
        cmb.Items.Add("Pazartesi")
        cmb.Items.Add("Sali")
        cmb.Items.Add("Carsamba")
        cmb.Items.Add("Persembe")
        cmb.Items.Add("Cuma")
        cmb.Items.Add("Cumartesi")
        cmb.Items.Add("Pazar")
        DataGridView1.Columns.Add(cmb)

    End Sub

    ''' <summary>
    ''' Hides the wait panel that Load showed, once the form is on screen.
    ''' </summary>
    Private Sub Form29_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' Appends one row per teacher to each grid, taking code and name from the first two cells of
    ''' the teacher grid; day cells start empty and DataGridView1's guidance day starts at Yok. Rows
    ''' are added to whatever the grids already hold, since only Load clears them.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click

        ' Stops with a message when the teacher grid is empty, before the wait panel appears.
        If OgretmenlerDataGridView.Rows.Count = 0 Then
            MsgBox("          Programa Kayitli Hicbir Ogretmen Bulunamadi.", MsgBoxStyle.OkOnly, "Ogretmen Yok")
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        For i As Integer = 0 To OgretmenlerDataGridView.Rows.Count - 1

            ' Ten values fill DataGridView1's ten columns in order; the nine values for
            ' DataGridView2 carry no guidance day.
            DataGridView1.Rows.Add(Trim(OgretmenlerDataGridView.Rows(i).Cells(0).Value), Trim(OgretmenlerDataGridView.Rows(i).Cells(1).Value), "", "", "", "", "", "", "", cmb.Items(0))
            DataGridView2.Rows.Add(Trim(OgretmenlerDataGridView.Rows(i).Cells(0).Value), Trim(OgretmenlerDataGridView.Rows(i).Cells(1).Value), "", "", "", "", "", "", "")

        Next
        ExcelBekle.Visible = False
    End Sub


    ''' <summary>
    ''' Turns an empty or blank cell into "0" so a cleared count still saves as a number. The
    ''' assignment raises this event again, but then the length is 1 and nothing changes, so it does
    ''' not loop. The Try absorbs indexes that do not reach a cell.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim rowIndex As Integer = e.RowIndex
        Dim colIndex As Integer = e.ColumnIndex
        Try
            If Len(Trim(DataGridView1.Rows(rowIndex).Cells(colIndex).Value)) = 0 Then
                DataGridView1.Rows(rowIndex).Cells(colIndex).Value = "0"
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Attaches the digit filter to the text box the grid uses for editing. The grid reuses that
    ''' box across cells, so the handler is removed before being added, keeping one subscription;
    ''' without that, each edit would add another. The guidance day column edits through a combo
    ''' box, the cast fails, and the Catch leaves that column unfiltered.
    ''' </summary>
    Private Sub dataGridView1_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Try
            'get the reference from the e parameter
            Dim txtEdit As System.Windows.Forms.TextBox = CType(e.Control, System.Windows.Forms.TextBox)
            ' remove any existing handler
            RemoveHandler txtEdit.KeyPress, AddressOf txtEdit_Keypress
            'add new handler
            AddHandler txtEdit.KeyPress, AddressOf txtEdit_Keypress
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Same blank-to-"0" rule as DataGridView1_CellValueChanged, applied to DataGridView2.
    ''' </summary>
    Private Sub DataGridView2_CellValueChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellValueChanged
        Dim rowIndex As Integer = e.RowIndex
        Dim colIndex As Integer = e.ColumnIndex
        Try
            If Len(Trim(DataGridView2.Rows(rowIndex).Cells(colIndex).Value)) = 0 Then
                DataGridView2.Rows(rowIndex).Cells(colIndex).Value = "0"
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same handler swap as for DataGridView1, here without a Try around the cast.
    ''' </summary>
    Private Sub dataGridView2_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView2.EditingControlShowing
        Dim txtEdit As System.Windows.Forms.TextBox = CType(e.Control, System.Windows.Forms.TextBox)
        ' remove any existing handler
        RemoveHandler txtEdit.KeyPress, AddressOf txtEdit_Keypress
        'add new handler
        AddHandler txtEdit.KeyPress, AddressOf txtEdit_Keypress
    End Sub

    ''' <summary>
    ''' Shared by both grids: a key passes when IsNumeric accepts its single character, or when it
    ''' is Backspace; anything else is marked Handled, so the text box drops it. For example, typing
    ''' 1, a, 2 leaves "12". The Console lines are trace output only.
    ''' </summary>
    Private Sub txtEdit_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Console.WriteLine("KeyPress " & e.KeyChar.ToString())
        If (IsNumeric(e.KeyChar.ToString()) Or e.KeyChar = Chr(Keys.Back)) Then
            Console.WriteLine("KeyPress number")
            e.Handled = False
        Else
            Console.WriteLine("Enter Numbers Only")
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Saves DataGridView1 as a lesson program whose dates come from DateTimePicker1 and
    ''' DateTimePicker2; every failed check hides the wait panel and returns before anything is
    ''' written.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' An empty grid stops the save before the wait panel appears.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Listenizde Hicbir Ogretmen Bulunamadi.", MsgBoxStyle.OkOnly, "Liste Bos")
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim fieldInfo(10) As DAO.Field
        ' The picker text is converted to Date by Visual Basic's string conversion, so it follows
        ' the current culture's date format.
        Dim bass As Date = DateTimePicker1.Text
        Dim bitis As Date = DateTimePicker2.Text

        ' Checked before the weekday rule, so a reversed range gets its own message.
        If bitis < bass Then
            MsgBox("          Ders Programinin Gecerli Olacagi Tarih Araliginda Hata Var. Bitis Tarihi, Baslangic Tarihinden Daha Onceki Bir Tarih Olarak Secilmis.", MsgBoxStyle.OkOnly, "Tarih Secim Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' Whole weeks only: a Monday start and a Sunday end, for instance Monday to the Sunday six
        ' days later for one week, or thirteen days later for two. Or evaluates both sides, and
        ' either failing rejects the range.
        If bass.DayOfWeek <> DayOfWeek.Monday Or Not bitis.DayOfWeek = DayOfWeek.Sunday Then
            MsgBox("          Ders Programlari 1 veya Birkac Haftalik Olarak Sisteme Islenmektedir. Bu Sebeple Ders Programinin Gecerlilik Tarih Araligini Secerken, Baslangic Tarihi Olarak PAZARTESI Gunune Ait Bir Tarih, Bitis Tarihi Olarak PAZAR Gunune Ait Bir Tarih Secilmelidir.", MsgBoxStyle.OkOnly, "Tarih Secimini Duzeltin")
            ExcelBekle.Visible = False
            Exit Sub
        End If


        Dim cikis As String
        Dim pt, sl, cr, pr, cu, ct, pz As Integer
        Dim db As DAO.Database
        Dim dbengine As DAO.DBEngine
        Dim i, j As Integer
        Dim prk As String
        Dim veritabani_yolu As String

        ' Starts true and only ever turns false, so one overlapping row from any of the three
        ' queries is enough to reject.
        Dim uygun As Boolean = True
        ' The query fills ders_programlari with the rows it returns for the given date. The hidden
        ' grid is bound to that table, so its row count is the clash result. The start and
        ' end dates and the whole range are tested, and a row for any one blocks the save.
        Ders_programlariTableAdapter.Cakisma_Kontrol(Me.VerilerDataSet.ders_programlari, bass, bass, bass, bass)
        If Ders_programlariDataGridView.Rows.Count > 0 Then uygun = False
        Ders_programlariTableAdapter.Cakisma_Kontrol(Me.VerilerDataSet.ders_programlari, bitis, bitis, bitis, bitis)
        If Ders_programlariDataGridView.Rows.Count > 0 Then uygun = False
        Ders_programlariTableAdapter.Cakisma_Kontrol(Me.VerilerDataSet.ders_programlari, bitis, bass, bass, bitis)
        If Ders_programlariDataGridView.Rows.Count > 0 Then uygun = False
        If uygun = False Then
            MsgBox("          Secmis Oldugunuz Ders Programi Gecerlilik Tarih Araligina Ait Bir veya Birkac Gun Icin, Daha Onceden Sisteme Kaydedilmis Baska Bir Ders Programi Var. Ayni Gunlere Ait Farkli Ders Programlarinin Kaydedilmesi, Hesaplamalar Sirasinda Karisikliklara Sebebiyet Verir. Lutfen Sisteme Daha Once Kaydedilmemis Gunleri Iceren Bir Tarih Araligi Seciniz.", MsgBoxStyle.OkOnly, "Tarih Cakismasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If


        ' Digits only, with no separators: each part is zero padded, so month 3 then day 7 add
        ' "0307", and 45 ms adds "045". The same code goes on the header row and on every
        ' detail row.
        Dim prgkodu As String = Now.ToString("yyyyMMddHHmmssfff", System.Globalization.CultureInfo.InvariantCulture) 'only numbers

        ' The file is looked up in the process's current directory, which can differ from the
        ' executable's folder.
        veritabani_yolu = My.Computer.FileSystem.CurrentDirectory & "\veriler.MDB"
        dbengine = New DAO.DBEngine
        db = dbengine.OpenDatabase(veritabani_yolu)
        ' From here the database is closed in Finally whether the loop finishes or throws; a
        ' thrown error still leaves the method, skipping the header insert and the success
        ' message.
        Try
        ReDim fieldInfo(10)
        Dim rs As DAO.Recordset = db.OpenRecordset("ders_programlari_detay")
        ' Field objects are taken once and reused; after each AddNew, setting their Value fills
        ' the new record's buffer.
        fieldInfo(0) = rs.Fields("program_kodu")
        fieldInfo(1) = rs.Fields("ogretmen_kodu")
        fieldInfo(2) = rs.Fields("pazartesi")
        fieldInfo(3) = rs.Fields("sali")
        fieldInfo(4) = rs.Fields("carsamba")
        fieldInfo(5) = rs.Fields("persembe")
        fieldInfo(6) = rs.Fields("cuma")
        fieldInfo(7) = rs.Fields("cumartesi")
        fieldInfo(8) = rs.Fields("pazar")
        fieldInfo(9) = rs.Fields("rehberlik_gunu")

        For j = 0 To DataGridView1.Rows.Count - 1
            ' Blank day cells count as 0; any other text is converted implicitly to Integer, so
            ' "12" gives 12. The same rule repeats for each day column 2 to 8.
            If Len(Trim(DataGridView1.Rows(j).Cells(2).Value)) = 0 Then
                pt = 0
            Else
                pt = DataGridView1.Rows(j).Cells(2).Value
            End If
            If Len(Trim(DataGridView1.Rows(j).Cells(3).Value)) = 0 Then
                sl = 0
            Else
                sl = DataGridView1.Rows(j).Cells(3).Value
            End If
            If Len(Trim(DataGridView1.Rows(j).Cells(4).Value)) = 0 Then
                cr = 0
            Else
                cr = DataGridView1.Rows(j).Cells(4).Value
            End If
            If Len(Trim(DataGridView1.Rows(j).Cells(5).Value)) = 0 Then
                pr = 0
            Else
                pr = DataGridView1.Rows(j).Cells(5).Value
            End If
            If Len(Trim(DataGridView1.Rows(j).Cells(6).Value)) = 0 Then
                cu = 0
            Else
                cu = DataGridView1.Rows(j).Cells(6).Value
            End If
            If Len(Trim(DataGridView1.Rows(j).Cells(7).Value)) = 0 Then
                ct = 0
            Else
                ct = DataGridView1.Rows(j).Cells(7).Value
            End If
            If Len(Trim(DataGridView1.Rows(j).Cells(8).Value)) = 0 Then
                pz = 0
            Else
                pz = DataGridView1.Rows(j).Cells(8).Value
            End If
            ' Maps the chosen guidance day to a two-letter code, for example Carsamba gives Cr;
            ' Yok or any unmatched text leaves the lowercase yok.
            prk = Trim(DataGridView1.Rows(j).Cells(9).Value)
            cikis = "yok"
            If prk = "Pazartesi" Then cikis = "Pt"
            If prk = "Sali" Then cikis = "Sl"
            If prk = "Carsamba" Then cikis = "Cr"
            If prk = "Persembe" Then cikis = "Pr"
            If prk = "Cuma" Then cikis = "Cu"
            If prk = "Cumartesi" Then cikis = "Ct"
            If prk = "Pazar" Then cikis = "Pz"

            ' AddNew opens a new record and Update writes it; every row carries the same prgkodu,
            ' so the rows group under one header.
            rs.AddNew()
            fieldInfo(0).Value = prgkodu
            ' The teacher code comes from the hidden column 0.
            fieldInfo(1).Value = Trim(DataGridView1.Rows(j).Cells(0).Value)
            fieldInfo(2).Value = pt
            fieldInfo(3).Value = sl
            fieldInfo(4).Value = cr
            fieldInfo(5).Value = pr
            fieldInfo(6).Value = cu
            fieldInfo(7).Value = ct
            fieldInfo(8).Value = pz
            fieldInfo(9).Value = cikis
            rs.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)
        Next
        Finally
        db.Close()
        End Try
        ' The header row is written through the table adapter once every detail row is written.
        Ders_programlariTableAdapter.Insert(prgkodu, bass, bitis)
        ExcelBekle.Visible = False
        ' The dates are concatenated using the current culture's default date text.
        MsgBox("          Ders Programiniz, " & bass & " - " & bitis & " Tarihleri Arasinda Gecerli Olmak Uzere Sisteme Basariyla Kaydedilmistir.", MsgBoxStyle.OkOnly, "Islem Basarili")

    End Sub


    ''' <summary>
    ''' Mirror of Button2 for DataGridView2, with dates from DateTimePicker3 and DateTimePicker4,
    ''' the dyk_programlari overlap query and the dyk_programlari_detay table; it stores the seven
    ''' day counts but no guidance day.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        If DataGridView2.Rows.Count = 0 Then
            MsgBox("          Listenizde Hicbir Ogretmen Bulunamadi.", MsgBoxStyle.OkOnly, "Liste Bos")
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim fieldInfo(10) As DAO.Field
        Dim bass As Date = DateTimePicker3.Text
        Dim bitis As Date = DateTimePicker4.Text

        If bitis < bass Then
            MsgBox("          D.Y.K. Programinin Gecerli Olacagi Tarih Araliginda Hata Var. Bitis Tarihi, Baslangic Tarihinden Daha Onceki Bir Tarih Olarak Secilmis.", MsgBoxStyle.OkOnly, "Tarih Secim Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        If bass.DayOfWeek <> DayOfWeek.Monday Or Not bitis.DayOfWeek = DayOfWeek.Sunday Then
            MsgBox("          D.Y.K. Programlari 1 veya Birkac Haftalik Olarak Sisteme Islenmektedir. Bu Sebeple D.Y.K. Programinin Gecerlilik Tarih Araligini Secerken, Baslangic Tarihi Olarak PAZARTESI Gunune Ait Bir Tarih, Bitis Tarihi Olarak PAZAR Gunune Ait Bir Tarih Secilmelidir.", MsgBoxStyle.OkOnly, "Tarih Secimini Duzeltin")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        Dim cikis As String
        Dim pt, sl, cr, pr, cu, ct, pz As Integer
        Dim db As DAO.Database
        Dim dbengine As DAO.DBEngine
        Dim i, j As Integer
        Dim prk As String
        Dim veritabani_yolu As String

        Dim uygun As Boolean = True
        ' Same three overlap queries as in Button2: start date, end date, then the whole range; a
        ' row from any of them blocks the save.
        Dyk_programlariTableAdapter.Cakisma_Kontrol(Me.VerilerDataSet.dyk_programlari, bass, bass, bass, bass)
        If Dyk_programlariDataGridView.Rows.Count > 0 Then uygun = False
        Dyk_programlariTableAdapter.Cakisma_Kontrol(Me.VerilerDataSet.dyk_programlari, bitis, bitis, bitis, bitis)
        If Dyk_programlariDataGridView.Rows.Count > 0 Then uygun = False
        Dyk_programlariTableAdapter.Cakisma_Kontrol(Me.VerilerDataSet.dyk_programlari, bitis, bass, bass, bitis)
        If Dyk_programlariDataGridView.Rows.Count > 0 Then uygun = False
        If uygun = False Then
            MsgBox("          Secmis Oldugunuz D.Y.K. Programi Gecerlilik Tarih Araligina Ait Bir veya Birkac Gun Icin, Daha Onceden Sisteme Kaydedilmis Baska Bir D.Y.K. Programi Var. Ayni Gunlere Ait Farkli D.Y.K. Programlarinin Kaydedilmesi, Hesaplamalar Sirasinda Karisikliklara Sebebiyet Verir. Lutfen Sisteme Daha Once Kaydedilmemis Gunleri Iceren Bir Tarih Araligi Seciniz.", MsgBoxStyle.OkOnly, "Tarih Cakismasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If


        ' Timestamp code shared by every detail row and the header row, built the same way as in
        ' Button2.
        Dim prgkodu As String = Now.ToString("yyyyMMddHHmmssfff", System.Globalization.CultureInfo.InvariantCulture) 'only numbers

        veritabani_yolu = My.Computer.FileSystem.CurrentDirectory & "\veriler.MDB"
        dbengine = New DAO.DBEngine
        db = dbengine.OpenDatabase(veritabani_yolu)
        ' As in Button2, Finally closes the database even if a row fails, and the failure then
        ' skips the header insert.
        Try
        ReDim fieldInfo(10)
        Dim rs As DAO.Recordset = db.OpenRecordset("dyk_programlari_detay")
        fieldInfo(0) = rs.Fields("program_kodu")
        fieldInfo(1) = rs.Fields("ogretmen_kodu")
        fieldInfo(2) = rs.Fields("pazartesi")
        fieldInfo(3) = rs.Fields("sali")
        fieldInfo(4) = rs.Fields("carsamba")
        fieldInfo(5) = rs.Fields("persembe")
        fieldInfo(6) = rs.Fields("cuma")
        fieldInfo(7) = rs.Fields("cumartesi")
        fieldInfo(8) = rs.Fields("pazar")


        ' Same per-row conversion as in Button2: blank day cells become 0, and others convert to
        ' Integer.
        For j = 0 To DataGridView2.Rows.Count - 1
            If Len(Trim(DataGridView2.Rows(j).Cells(2).Value)) = 0 Then
                pt = 0
            Else
                pt = DataGridView2.Rows(j).Cells(2).Value
            End If
            If Len(Trim(DataGridView2.Rows(j).Cells(3).Value)) = 0 Then
                sl = 0
            Else
                sl = DataGridView2.Rows(j).Cells(3).Value
            End If
            If Len(Trim(DataGridView2.Rows(j).Cells(4).Value)) = 0 Then
                cr = 0
            Else
                cr = DataGridView2.Rows(j).Cells(4).Value
            End If
            If Len(Trim(DataGridView2.Rows(j).Cells(5).Value)) = 0 Then
                pr = 0
            Else
                pr = DataGridView2.Rows(j).Cells(5).Value
            End If
            If Len(Trim(DataGridView2.Rows(j).Cells(6).Value)) = 0 Then
                cu = 0
            Else
                cu = DataGridView2.Rows(j).Cells(6).Value
            End If
            If Len(Trim(DataGridView2.Rows(j).Cells(7).Value)) = 0 Then
                ct = 0
            Else
                ct = DataGridView2.Rows(j).Cells(7).Value
            End If
            If Len(Trim(DataGridView2.Rows(j).Cells(8).Value)) = 0 Then
                pz = 0
            Else
                pz = DataGridView2.Rows(j).Cells(8).Value
            End If


            ' Nine fields per row: the program code, the teacher code from hidden column 0, and
            ' the counts from Monday to Sunday.
            rs.AddNew()
            fieldInfo(0).Value = prgkodu
            fieldInfo(1).Value = Trim(DataGridView2.Rows(j).Cells(0).Value)
            fieldInfo(2).Value = pt
            fieldInfo(3).Value = sl
            fieldInfo(4).Value = cr
            fieldInfo(5).Value = pr
            fieldInfo(6).Value = cu
            fieldInfo(7).Value = ct
            fieldInfo(8).Value = pz

            rs.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)
        Next
        Finally
        db.Close()
        End Try
        ' The header row is added only after every detail row has been written and the database
        ' closed.
        Dyk_programlariTableAdapter.Insert(prgkodu, bass, bitis)
        ExcelBekle.Visible = False
        MsgBox("          D.Y.K. Programiniz, " & bass & " - " & bitis & " Tarihleri Arasinda Gecerli Olmak Uzere Sisteme Basariyla Kaydedilmistir.", MsgBoxStyle.OkOnly, "Islem Basarili")
    End Sub

    ''' <summary>
    ''' Opens a fixed web address with the system's default handler; any failure to start it is
    ''' ignored.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Dim link As String = "http://www.evrivex.example/wp-content/uploads/2018/puantaj/07_manuel_ders_programi_kaydi.mp4"
        Try
            System.Diagnostics.Process.Start(link)
        Catch ex As Exception

        End Try
    End Sub
End Class
