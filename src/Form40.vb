' Builds a weekly exercise schedule for each teacher and saves it for a chosen date range. Loading
' the form fills the teacher table, and Button6 copies each teacher's code and name into
' DataGridView2 with seven blank count cells. The editing handlers keep those cells to digits and
' turn a cleared cell into "0". Button2 checks the dates and looks for clashes through
' Egzersiz_programiTableAdapter. It then writes one egzersiz_programi_detay row per grid row
' through DAO, and finally inserts the program row under the same timestamp key.
Imports System.Data.OleDb
Imports System.Data
Imports System.Drawing.Font

Public Class Form40
    Dim Renk_HS As Color = Color.FromArgb(CType(239, Byte), CType(82, Byte), CType(82, Byte))
    Dim Cakisma As Boolean

    Private Sub Form40_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cakisma = False
        ' Fills the teacher table that Button6 later reads row by row through
        ' OgretmenlerDataGridView.
        Me.OgretmenlerTableAdapter.Fill(Me.VerilerDataSet.ogretmenler)
        DataGridView2.Rows.Clear()
        ExcelBekle.Visible = False
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If OgretmenlerDataGridView.Rows.Count = 0 Then
            MsgBox("          Programa Kayitli Hicbir Ogretmen Bulunamadi.", vbOKOnly, "Ogretmen Yok")
            Exit Sub
        End If

        ' Refresh paints the wait indicator at once, because the loop below runs on the UI thread
        ' and blocks repainting until it ends.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        For a = 0 To OgretmenlerDataGridView.Rows.Count - 1
            ' Cells 0 and 1 take the trimmed code and name, and Trim turns a Nothing cell into an
            ' empty string. The seven empty strings fill cells 2 to 8, which Button2 reads in
            ' order as the day counts.
            DataGridView2.Rows.Add(Trim(OgretmenlerDataGridView.Rows(a).Cells(0).Value), Trim(OgretmenlerDataGridView.Rows(a).Cells(1).Value), "", "", "", "", "", "", "")
        Next
        ExcelBekle.Visible = False
    End Sub

    Private Sub DataGridView2_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellValueChanged
        Dim row_no As Integer = e.RowIndex
        Dim cel_no As Integer = e.ColumnIndex

        Try
            ' Trim and Len treat a Nothing value as empty, so a cell cleared to Nothing also
            ' becomes "0". Writing "0" raises this event again, but the non-empty value ends the
            ' repeat. Any exception here is swallowed.
            If Len(Trim(DataGridView2.Rows(row_no).Cells(cel_no).Value)) = 0 Then
                DataGridView2.Rows(row_no).Cells(cel_no).Value = "0"
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub dataGridView2_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView2.EditingControlShowing
        ' The cast assumes every editable column uses a TextBox editor.
        Dim txt As TextBox = CType(e.Control, TextBox)

        ' The grid reuses its editing control, so the handler is removed before it is added to
        ' keep only one KeyPress handler attached.
        RemoveHandler txt.KeyPress, AddressOf txtEdit_Keypress
        AddHandler txt.KeyPress, AddressOf txtEdit_Keypress
    End Sub

    Private Sub txtEdit_Keypress(sender As Object, e As KeyPressEventArgs)
        Console.WriteLine("KeyPress " + e.KeyChar.ToString())
        ' Only characters that IsNumeric accepts, plus backspace (Chr(8)), reach the cell. Setting
        ' Handled to True drops the key.
        If (IsNumeric(e.KeyChar.ToString)) Or (e.KeyChar = Chr(8)) Then
            Console.WriteLine("KeyPress number")
            e.Handled = False
        Else
            Console.WriteLine("Enter Numbers Only")
            e.Handled = True
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim bas_tarih, bit_tarih As Date
        Dim ogretmen_kodu As String


        If DataGridView2.Rows.Count = 0 Then
            MsgBox("          Listenizde Hicbir Ogretmen Bulunamadi.", vbOKOnly, "Liste Bos")
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' The picker text is converted to Date by implicit conversion.
        bas_tarih = DateTimePicker1.Text
        bit_tarih = DateTimePicker2.Text

        If bit_tarih < bas_tarih Then
            MsgBox("          Egzersiz Programinin Gecerli Olacagi Tarih Araliginda Hata Var. Bitis Tarihi, Baslangic Tarihinden Daha Onceki Bir Tarih Olarak Secilmis.", vbOKOnly, "Tarih Secim Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' A range is accepted only if it runs from a Monday to a Sunday, so it covers whole weeks.
        ' For example, a Monday start with a Sunday end 13 days later gives two weeks. A Sunday
        ' start fails here even when the end date is valid.
        If ((bas_tarih.DayOfWeek <> DayOfWeek.Monday) Or (bit_tarih.DayOfWeek <> DayOfWeek.Sunday)) Then
            MsgBox("          Egzersiz Programlari 1 veya Birkac Haftalik Olarak Sisteme Islenmektedir. Bu Sebeple Egzersiz Programinin Gecerlilik Tarih Araligini Secerken, Baslangic Tarihi Olarak PAZARTESI Gunune Ait Bir Tarih, Bitis Tarihi Olarak PAZAR Gunune Ait Bir Tarih Secilmelidir.", vbOKOnly, "Tarih Secimini Duzeltin")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        Dim fac, cums, pers, cars As Integer
        Dim veritabani_yolu As String
        Dim yeni, tabloadi As String
        Dim baglanti As DAO.Database
        Dim kaynak As DAO.DBEngine
        Dim rs As DAO.Recordset
        Dim cmt_sayisi, i, ctesi As Integer
        Dim gun, tmp As Integer


        ' ________TABLOYA BAGLANTI_________

        veritabani_yolu = My.Computer.FileSystem.CurrentDirectory & "\veriler.MDB"


        ' __________ EGZERSIZ PROGRAMI TABLOSUNA KAYIT __________

        Dim Cakisma_Kontrol_PK As Boolean
        Cakisma_Kontrol_PK = True
        ' The three calls refill egzersiz_programi with the start date in every argument, then the
        ' end date, then (end, start, start, end). Any rows appearing in
        ' Egzersiz_programiDataGridView after a fill mark a clash.
        Egzersiz_programiTableAdapter.Cakisma_Kontrol(Me.VerilerDataSet.egzersiz_programi, bas_tarih, bas_tarih, bas_tarih, bas_tarih)
        If Egzersiz_programiDataGridView.Rows.Count > 0 Then
            Cakisma_Kontrol_PK = False
        End If

        Egzersiz_programiTableAdapter.Cakisma_Kontrol(Me.VerilerDataSet.egzersiz_programi, bit_tarih, bit_tarih, bit_tarih, bit_tarih)
        If Egzersiz_programiDataGridView.Rows.Count > 0 Then
            Cakisma_Kontrol_PK = False
        End If
        Egzersiz_programiTableAdapter.Cakisma_Kontrol(Me.VerilerDataSet.egzersiz_programi, bit_tarih, bas_tarih, bas_tarih, bit_tarih)
        If Egzersiz_programiDataGridView.Rows.Count > 0 Then Cakisma_Kontrol_PK = False

        If Cakisma_Kontrol_PK = False Then
            MsgBox("          Secmis Oldugunuz Egzersiz Programi Gecerlilik Tarih Araligina Ait Bir veya Birkac Gun Icin, Daha Onceden Sisteme Kaydedilmis Baska Bir Egzersiz Programi Var. Ayni Gunlere Ait Farkli Egzersiz Programlarinin Kaydedilmesi, Hesaplamalar Sirasinda Karisikliklara Sebebiyet Verir. Lutfen Sisteme Daha Once Kaydedilmemis Gunleri Iceren Bir Tarih Araligi Seciniz.", vbOKOnly, "Tarih Cakismasi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        tabloadi = "egzersiz_programi_detay"

        ' Date parts are joined zero padded, so the code's length is fixed. This one value
        ' keys the program row and every detail row.
        yeni = Now.ToString("yyyyMMddHHmmssfff", System.Globalization.CultureInfo.InvariantCulture)


        ' The detail rows go through DAO into the same veriler.MDB; the program row follows them.
        kaynak = New DAO.DBEngine
        baglanti = kaynak.OpenDatabase(veritabani_yolu)
        Try
        Dim alan(10) As DAO.Field
        rs = baglanti.OpenRecordset(tabloadi)


        ' __________TABLO ALANLARI________

        alan(0) = rs.Fields("program_kodu")
        ' The fields are looked up once and reused for every AddNew. Slots 2 to 8 take grid cells
        ' 2 to 8 in order, pazartesi through pazar.
        alan(1) = rs.Fields("ogretmen_kodu")
        alan(2) = rs.Fields("pazartesi")
        alan(3) = rs.Fields("sali")
        alan(4) = rs.Fields("carsamba")
        alan(5) = rs.Fields("persembe")
        alan(6) = rs.Fields("cuma")
        alan(7) = rs.Fields("cumartesi")
        alan(8) = rs.Fields("pazar")

        ' ____ PROGRAM ISLENIYOR ____

        For i = 0 To DataGridView2.Rows.Count - 1
            ' Cells added by Button6 start as "", and CellValueChanged only fixes cells after an
            ' edit, so blanks count as 0 here. Any other value is converted to Integer implicitly.
            If Len(Trim(DataGridView2.Rows(i).Cells(2).Value)) = 0 Then
                fac = 0
            Else
                fac = DataGridView2.Rows(i).Cells(2).Value
            End If
            If Len(Trim(DataGridView2.Rows(i).Cells(3).Value)) = 0 Then
                cums = 0
            Else
                cums = DataGridView2.Rows(i).Cells(3).Value
            End If
            If Len(Trim(DataGridView2.Rows(i).Cells(4).Value)) = 0 Then
                pers = 0
            Else
                pers = DataGridView2.Rows(i).Cells(4).Value
            End If
            If Len(Trim(DataGridView2.Rows(i).Cells(5).Value)) = 0 Then
                cars = 0
            Else
                cars = DataGridView2.Rows(i).Cells(5).Value
            End If
            If Len(Trim(DataGridView2.Rows(i).Cells(6).Value)) = 0 Then
                gun = 0
            Else
                gun = DataGridView2.Rows(i).Cells(6).Value
            End If
            If Len(Trim(DataGridView2.Rows(i).Cells(7).Value)) = 0 Then
                ctesi = 0
            Else
                ctesi = DataGridView2.Rows(i).Cells(7).Value
            End If
            If Len(Trim(DataGridView2.Rows(i).Cells(8).Value)) = 0 Then
                tmp = 0
            Else
                tmp = DataGridView2.Rows(i).Cells(8).Value
            End If

            ' The total only decides the step below. For example, 2+0+3+0+0+0+0 gives 5, so the
            ' teacher gets the "108" entry.
            cmt_sayisi = fac + cums + pers + cars + gun + ctesi + tmp

            ogretmen_kodu = Trim(DataGridView2.Rows(i).Cells(0).Value)

            If cmt_sayisi > 0 Then
                ' Ek_Ders_Kodunu_Say counts this teacher's rows with code "108". The Insert runs
                ' only when that count is zero, so repeated saves do not duplicate the entry.
                If Ek_ders_bilgileriTableAdapter.Ek_Ders_Kodunu_Say(ogretmen_kodu, "108") = 0 Then
                    Ek_ders_bilgileriTableAdapter.Insert(ogretmen_kodu, "108", "Egzersiz")
                End If
            End If


            ' Every grid row gets a detail row, even when all seven counts are zero. Update
            ' commits each row as it is built.
            rs.AddNew()
            alan(0).Value = yeni
            alan(1).Value = ogretmen_kodu
            alan(2).Value = fac
            alan(3).Value = cums
            alan(4).Value = pers
            alan(5).Value = cars
            alan(6).Value = gun
            alan(7).Value = ctesi
            alan(8).Value = tmp
            rs.Update()
        Next i


        Finally
        ' The database closes whether or not the loop throws. An exception still propagates, so
        ' the program row insert after this block runs only when every detail row has been
        ' written.
        baglanti.Close()
        End Try

        ' _________PROGRAM_KODU KAYIT EDILIYOR__________

        Egzersiz_programiTableAdapter.Insert(yeni, bas_tarih, bit_tarih)
        ExcelBekle.Visible = False
        ' The message joins both dates with their default string conversion.
        MsgBox("          Egzersiz Programiniz, " & bas_tarih & " - " & bit_tarih & " Tarihleri Arasinda Gecerli Olmak Uzere Sisteme Basariyla Kaydedilmistir.", vbOKOnly, "Islem Basarili")
    End Sub
End Class
