''' <summary>
''' Builds a weekly per-teacher hour schedule for a date range and saves it. On load the teacher
''' table is filled; a button copies each teacher into an editable grid with seven day columns, and
''' edits are limited to digits, with blank cells turned into zero. The save button checks that the
''' range runs from a Monday to a Sunday and overlaps no stored program. It then writes one detail
''' row per grid row through DAO and finally one program row through the table adapter, both sharing
''' a time-based code.
''' </summary>
Public Class Form36
    Dim Renk_HS As Color = Color.FromArgb(239, 82, 82)
    Dim Cakisma As Boolean

    Private Sub Form36_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cakisma = False
        ' The teacher grid read by Button6_Click is filled here, so it is empty until this load
        ' step has run.
        Me.OgretmenlerTableAdapter.Fill(Me.VerilerDataSet.ogretmenler)
        ' The entry grid starts empty on every load and is filled only by Button6_Click.
        DataGridView2.Rows.Clear()
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        If OgretmenlerDataGridView.Rows.Count = 0 Then
            MsgBox("          Programa Kayitli Hicbir Ogretmen Bulunamadi.", MsgBoxStyle.OkOnly, "Ogretmen Yok")
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ' Refresh forces the wait label to paint now, because the copy loop below runs on the UI
        ' thread and would otherwise block the repaint.
        ExcelBekle.Refresh()

        ' Each click appends a full copy of the teacher list, so clicking twice adds every teacher
        ' twice.
        For count As Integer = 0 To OgretmenlerDataGridView.Rows.Count - 1
            ' Columns 0 and 1 take the teacher's first two cells. Columns 2 to 8 are the seven day
            ' values, starting empty, in the same order Button2_Click reads them (pazartesi
            ' through pazar).
            DataGridView2.Rows.Add(Trim(OgretmenlerDataGridView.Rows(count).Cells(0).Value), Trim(OgretmenlerDataGridView.Rows(count).Cells(1).Value), "", "", "", "", "", "", "")
        Next

        ExcelBekle.Visible = False

    End Sub

    Private Sub DataGridView2_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellValueChanged

        Dim satir As Integer
        Dim sutun As Integer

        satir = e.RowIndex
        sutun = e.ColumnIndex

        Try
            ' A cleared cell becomes "0". Writing the value raises this event again, but the cell
            ' is then non-empty, so the recursion stops after one step. Any exception here is
            ' swallowed and the cell keeps its value.
            If Len(Trim(DataGridView2.Rows(satir).Cells(sutun).Value)) = 0 Then
                DataGridView2.Rows(satir).Cells(sutun).Value = "0"
            End If
        Catch ex As Exception

        End Try

    End Sub

    'Yalnızca Numeric girdi denetimi

    Private Sub dataGridView2_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView2.EditingControlShowing

        Dim editingControl As TextBox = CType(e.Control(), TextBox)

        ' The grid reuses its editing control between edits, so the handler is removed before it
        ' is added. This keeps exactly one KeyPress handler attached however many times editing
        ' starts.
        RemoveHandler editingControl.KeyPress, AddressOf txtEdit_Keypress
        AddHandler editingControl.KeyPress, AddressOf txtEdit_Keypress

    End Sub

    Private Sub txtEdit_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs)

        Console.WriteLine("KeyPress " + e.KeyChar.ToString())

        ' Only a single numeric character or Backspace gets through. Setting Handled to True drops
        ' any other key before it reaches the cell.
        If (IsNumeric(e.KeyChar.ToString()) Or e.KeyChar = ChrW(Keys.Back)) Then
            Console.WriteLine("KeyPress number")
            e.Handled = False
        Else
            Console.WriteLine("Enter Numbers Only")
            e.Handled = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If DataGridView2.Rows.Count = 0 Then
            MsgBox("          Listenizde Hicbir Ogretmen Bulunamadi.", MsgBoxStyle.OkOnly, "Liste Bos")
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim pazartesi As Integer
        Dim sali As Integer
        Dim carsamba As Integer
        Dim persembe As Integer
        Dim cuma As Integer
        Dim cumartesi As Integer
        Dim pazar As Integer

        Dim Baslangic_Tarihi As Date
        Dim Bitis_Tarihi As Date

        ' Both dates are parsed from the pickers' displayed text, so the parse follows the current
        ' culture's date format.
        Baslangic_Tarihi = CDate(DateTimePicker1.Text)
        Bitis_Tarihi = CDate(DateTimePicker2.Text)

        If Bitis_Tarihi < Baslangic_Tarihi Then
            MsgBox("          Acik Lise Programinin Gecerli Olacagi Tarih Araliginda Hata Var. Bitis Tarihi, Baslangic Tarihinden Daha Onceki Bir Tarih Olarak Secilmis.", MsgBoxStyle.OkOnly, "Tarih Secim Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' The range must cover whole weeks. For example, Monday the 1st to Sunday the 14th passes,
        ' while Monday to Saturday is rejected. The wait label is hidden before every early exit.
        If Baslangic_Tarihi.DayOfWeek <> DayOfWeek.Monday Or Bitis_Tarihi.DayOfWeek <> DayOfWeek.Sunday Then
            MsgBox("          Acik Lise Programlari 1 veya Birkac Haftalik Olarak Sisteme Islenmektedir. Bu Sebeple Acik Lise Programinin Gecerlilik Tarih Araligini Secerken, Baslangic Tarihi Olarak PAZARTESI Gunune Ait Bir Tarih, Bitis Tarihi Olarak PAZAR Gunune Ait Bir Tarih Secilmelidir.", MsgBoxStyle.OkOnly, "Tarih Secimini Duzeltin")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' True means no overlap was found. Any of the three queries below that returns rows sets
        ' it to False.
        Dim cakisma_kaydi As Boolean = True
        ' Each call refills acik_lise_programi and the hidden grid bound to it, so its row count
        ' shows whether the query returned anything: first for one date passed in all four
        ' parameters, last for the whole range (end, start). Any row found blocks the save.
        Acik_lise_programiTableAdapter.Cakisma_Kontrol(VerilerDataSet.acik_lise_programi, Baslangic_Tarihi, Baslangic_Tarihi, Baslangic_Tarihi, Baslangic_Tarihi)
        If Acik_lise_programiDataGridView.Rows.Count > 0 Then
            cakisma_kaydi = False
        End If

        Acik_lise_programiTableAdapter.Cakisma_Kontrol(VerilerDataSet.acik_lise_programi, Bitis_Tarihi, Bitis_Tarihi, Bitis_Tarihi, Bitis_Tarihi)
        If Acik_lise_programiDataGridView.Rows.Count > 0 Then
            cakisma_kaydi = False
        End If
        Acik_lise_programiTableAdapter.Cakisma_Kontrol(VerilerDataSet.acik_lise_programi, Bitis_Tarihi, Baslangic_Tarihi, Baslangic_Tarihi, Bitis_Tarihi)
        If Acik_lise_programiDataGridView.Rows.Count > 0 Then cakisma_kaydi = False

        ' The check runs before any write, so an overlapping range saves nothing.
        If cakisma_kaydi = False Then
            MsgBox("          Secmis Oldugunuz Acik Lise Programi Gecerlilik Tarih Araligina Ait Bir veya Birkac Gun Icin, Daha Onceden Sisteme Kaydedilmis Baska Bir Acik Lise Programi Var. Ayni Gunlere Ait Farkli Acik Lise Programlarinin Kaydedilmesi, Hesaplamalar Sirasinda Karisikliklara Sebebiyet Verir. Lutfen Sisteme Daha Once Kaydedilmemis Gunleri Iceren Bir Tarih Araligi Seciniz.", MsgBoxStyle.OkOnly, "Tarih Cakismasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' The program code is the current time's parts joined zero padded. For example, month 3,
        ' day 5 and hour 9 give "030509" in the middle. The same code links the program row to every
        ' detail row written below.
        Dim zaman_parcalari(6) As String
        ' Year gives four digits, the next five parts two each and milliseconds three, so the code
        ' is always 17 characters long.
        zaman_parcalari(0) = Now.Year
        zaman_parcalari(1) = Now.Month.ToString("00")
        zaman_parcalari(2) = Now.Day.ToString("00")
        zaman_parcalari(3) = Now.Hour.ToString("00")
        zaman_parcalari(4) = Now.Minute.ToString("00")
        zaman_parcalari(5) = Now.Second.ToString("00")
        zaman_parcalari(6) = Now.Millisecond.ToString("000")

        Dim program_kodu As String
        program_kodu = String.Concat(zaman_parcalari)

        'acik_lise_programi_detay tablosuna veri kaydet

        Dim dao2 As DAO.Database
        Dim db_yol As String
        ' The file path is built from the process's current directory, which is not necessarily
        ' the executable's folder.
        db_yol = String.Concat(My.Computer.FileSystem.CurrentDirectory, "\veriler.MDB")
        Dim dao_motor As New DAO.DBEngine
        dao2 = dao_motor.OpenDatabase(db_yol)
        ' Finally closes the DAO database even if a row fails. Rows already written stay, and the
        ' exception skips the program-row insert below.
        Try

        ' Slots 0 to 8 hold the nine columns written for each new record.
        Dim alan(10) As DAO.Field

        Dim rs As DAO.Recordset
        rs = dao2.OpenRecordset("acik_lise_programi_detay")
        ' The Field objects are fetched once and reused. After each AddNew, setting their Value
        ' writes into the pending new record.
        alan(0) = rs.Fields("program_kodu")
        alan(1) = rs.Fields("ogretmen_kodu")
        alan(2) = rs.Fields("pazartesi")
        alan(3) = rs.Fields("sali")
        alan(4) = rs.Fields("carsamba")
        alan(5) = rs.Fields("persembe")
        alan(6) = rs.Fields("cuma")
        alan(7) = rs.Fields("cumartesi")
        alan(8) = rs.Fields("pazar")


        Dim ogretmen_kodu As String

        For count2 As Integer = 0 To DataGridView2.Rows.Count - 1

            ' A blank cell counts as 0. Otherwise the cell value is converted implicitly to
            ' Integer, so "12" becomes 12, while text that cannot convert throws.
            If Len(Trim(DataGridView2.Rows(count2).Cells(2).Value)) = 0 Then
                pazartesi = 0
            Else
                pazartesi = DataGridView2.Rows(count2).Cells(2).Value
            End If

            If Len(Trim(DataGridView2.Rows(count2).Cells(3).Value)) = 0 Then
                sali = 0
            Else
                sali = DataGridView2.Rows(count2).Cells(3).Value
            End If

            If Len(Trim(DataGridView2.Rows(count2).Cells(4).Value)) = 0 Then
                carsamba = 0
            Else
                carsamba = DataGridView2.Rows(count2).Cells(4).Value
            End If

            If Len(Trim(DataGridView2.Rows(count2).Cells(5).Value)) = 0 Then
                persembe = 0
            Else
                persembe = DataGridView2.Rows(count2).Cells(5).Value
            End If

            If Len(Trim(DataGridView2.Rows(count2).Cells(6).Value)) = 0 Then
                cuma = 0
            Else
                cuma = DataGridView2.Rows(count2).Cells(6).Value
            End If

            If Len(Trim(DataGridView2.Rows(count2).Cells(7).Value)) = 0 Then
                cumartesi = 0
            Else
                cumartesi = DataGridView2.Rows(count2).Cells(7).Value
            End If

            If Len(Trim(DataGridView2.Rows(count2).Cells(8).Value)) = 0 Then
                pazar = 0
            Else
                pazar = DataGridView2.Rows(count2).Cells(8).Value
            End If

            Dim toplion As Integer

            ' The weekly total decides only the extra-course record below. For example,
            ' 2+0+3+0+0+0+0 gives 5.
            toplion = pazartesi + sali + carsamba + persembe + cuma + cumartesi + pazar

            ogretmen_kodu = Trim(DataGridView2.Rows(count2).Cells(0).Value)

            If toplion > 0 Then

                ' The code "102" record is added only when the teacher has hours and the count for
                ' that teacher and code is zero, so saving again does not duplicate it.
                If Ek_ders_bilgileriTableAdapter.Ek_Ders_Kodunu_Say(ogretmen_kodu, "102") = 0 Then
                    Ek_ders_bilgileriTableAdapter.Insert(ogretmen_kodu, "102", "Gece")
                End If

            End If

            ' A detail row is written for every grid row, including teachers whose seven values
            ' are all zero.
            rs.AddNew()
            alan(0).Value = program_kodu
            alan(1).Value = ogretmen_kodu
            alan(2).Value = pazartesi
            alan(3).Value = sali
            alan(4).Value = carsamba
            alan(5).Value = persembe
            alan(6).Value = cuma
            alan(7).Value = cumartesi
            alan(8).Value = pazar

            ' Update with dbUpdateRegular commits the pending record to the table before the next
            ' row starts.
            rs.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        Next

        Finally
        dao2.Close()
        End Try

        'acik_lise_programi tablosuna veri kaydet

        Acik_lise_programiTableAdapter.Insert(program_kodu, Baslangic_Tarihi, Bitis_Tarihi)

        ' The success message is reached only after all detail rows and the program row have been
        ' written.
        ExcelBekle.Visible = False
        MsgBox("          Acik Lise Programiniz, " & Baslangic_Tarihi & " - " & Bitis_Tarihi & " Tarihleri Arasinda Gecerli Olmak Uzere Sisteme Basariyla Kaydedilmistir.", MsgBoxStyle.OkOnly, "Islem Basarili")

    End Sub

End Class
