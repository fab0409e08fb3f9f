Public Class Form14

    Dim Renk_HS As Color = Color.FromArgb(239, 82, 82)
    Dim Renk_Gri As Color = Color.FromArgb(224, 224, 224)
    ' Slot 0 is a placeholder, so Weekday(.., vbSunday) indexes the names directly: 1 is Pz, 7 is Ct.
    Dim Gun_Adlari = {"-", "Pz", "Pt", "Sl", "Cr", "Pr", "Cu", "Ct"}
    ' The programme columns in day order, Monday first, as DataGridView5 cells 7 to 13 keep them.
    Dim Program_Gunleri = {"pazartesi", "sali", "carsamba", "persembe", "cuma", "cumartesi", "pazar"}

    ' Set by Form20 before the form is shown: "E" own, "G" seconded hourly-paid teachers.
    Public Ogrtmn_Turu As String
    ' Form16 turns it on before setting the pickers; the date handler then leaves the grids to it.
    Public Otomatik_Dolum As Boolean
    Public Gun_Sayisi As Integer

    Private Sub Form14_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        OgretmenlerTableAdapter.Ogretmen_Turune_Gore_Bul(VerilerDataSet.ogretmenler, Ogrtmn_Turu)
        ExcelBekle.Visible = False
        If VerilerDataSet.ogretmenler.Rows.Count = 0 Then
            MsgBox("          Programa Kayitli Ders Ucretli Hicbir Ogretmen Bulunamadi. Lutfen Once Ana Sayfaya Donup, Burada Kasiften Ogretmenlerinizi Programa Aliniz veya Kendiniz Ogretmenlerinizi Kaydediniz.", MsgBoxStyle.OkOnly, "Ogretmen Yok")
            ' Closed as the exit button closes it, once the dialog runs: under Mono a form disposed
            ' in its Load makes ShowDialog throw.
            BeginInvoke(New EventHandler(AddressOf Button4_Click), Me, EventArgs.Empty)
            Exit Sub
        End If
        ' The teacher columns stay in front of the day columns whatever ColumnCount later becomes:
        ' DataGridView5 shows only the name (5) and branch (6), DataGridView4 only its first two.
        DataGridView4.ColumnCount = 11
        DataGridView5.ColumnCount = 16
        For i = 0 To 15
            DataGridView5.Columns(i).Visible = (i = 5 Or i = 6)
            DataGridView5.Columns(i).ReadOnly = True
            If i > 1 And i < 11 Then DataGridView4.Columns(i).Visible = False
        Next
    End Sub

    Private Sub Form14_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim simdi As Date = Now
        ' Each change runs the date handler, so the holiday bar is built for the current month.
        DateTimePicker2.Value = New Date(simdi.Year, simdi.Month, DateTime.DaysInMonth(simdi.Year, simdi.Month))
        DateTimePicker1.Value = New Date(simdi.Year, simdi.Month, 1)
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged
        If Otomatik_Dolum Then
            ' A restore sets the pickers and fills every grid itself, so only the day count follows.
            Gun_Sayisi = DateTimePicker2.Value.Date.Subtract(DateTimePicker1.Value.Date).Days + 1
            Otomatik_Dolum = False
            Exit Sub
        End If
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        DataGridView5.Rows.Clear()
        DataGridView6.Rows.Clear()
        Tatil_Barini_Olustur()
    End Sub

    Public Function Tatil_Barini_Olustur()
        Dim Bas_Tar As Date = DateTimePicker1.Value.Date
        Dim Bit_Tar As Date = DateTimePicker2.Value.Date

        If Bas_Tar > Bit_Tar Then MsgBox("          Baslangic Tarihini, Bitis Tarihinden Daha Ileri Bir Tarih Olarak Secmissiniz.", MsgBoxStyle.OkOnly, "Tarih Secimini Duzeltin") : Return 1
        Gun_Sayisi = Bit_Tar.Subtract(Bas_Tar).Days + 1
        ' A backup keeps 34 day columns, so a longer range leaves the previous bar on screen.
        If Gun_Sayisi > 34 Then Return 1

        DataGridView1.Rows.Clear()
        DataGridView1.Columns.Clear()
        DataGridView1.ColumnCount = Gun_Sayisi
        DataGridView1.Rows.Add(2)
        DataGridView1.Rows(0).ReadOnly = True

        DataGridView2.Rows.Clear()
        DataGridView2.Columns.Clear()
        DataGridView2.ColumnCount = Gun_Sayisi
        DataGridView2.Rows.Add(1)

        For Sutun = 0 To Gun_Sayisi - 1
            DataGridView1.Columns(Sutun).Width = 20
            DataGridView2.Columns(Sutun).Width = 20

            Dim Aktuel_Gun = Bas_Tar.AddDays(Sutun)
            Dim Aktuel_Gun_No = DateAndTime.Day(Aktuel_Gun)
            Dim Aktuel_Ay_No = Month(Aktuel_Gun)
            Dim Aktuel_Hafta_Gunu = Weekday(Aktuel_Gun, vbSunday)
            DataGridView1.Rows(0).Cells(Sutun).Value = Aktuel_Gun_No
            DataGridView2.Rows(0).Cells(Sutun).Value = Gun_Adlari(Aktuel_Hafta_Gunu)
            If (Aktuel_Ay_No = 1 And Aktuel_Gun_No = 1) Or (Aktuel_Ay_No = 5 And Aktuel_Gun_No = 1) Or (Aktuel_Ay_No = 7 And Aktuel_Gun_No = 15) Then DataGridView1.Rows(1).Cells(Sutun).Value = "R"
            If (Aktuel_Ay_No = 4 And Aktuel_Gun_No = 23) Or (Aktuel_Ay_No = 5 And Aktuel_Gun_No = 19) Or (Aktuel_Ay_No = 8 And Aktuel_Gun_No = 30) Or (Aktuel_Ay_No = 10 And Aktuel_Gun_No = 29) Then DataGridView1.Rows(1).Cells(Sutun).Value = "B"

            If Aktuel_Hafta_Gunu = 1 Or Aktuel_Hafta_Gunu = 7 Then
                DataGridView1.Rows(0).Cells(Sutun).Style.BackColor = Renk_HS
                DataGridView1.Rows(1).Cells(Sutun).Style.BackColor = Renk_HS
                DataGridView2.Rows(0).Cells(Sutun).Style.BackColor = Renk_HS
            End If
        Next Sutun

        DataGridView1.Width = (Gun_Sayisi * 20) + 3
        DataGridView2.Width = (Gun_Sayisi * 20) + 3
        Return 1
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The flag keeps the cell handler from recalculating while the table is filled.
        Otomatik_Dolum = True
        Bos_Tabloyu_Hazirla()
        Otomatik_Dolum = False
    End Sub

    ''' <summary>
    ''' One DataGridView5 row per teacher: cells 0-15 the teacher (ogretmen_kodu, unvan_kodu,
    ''' unvan_adi, tc_no, saymanlik_no, adi, bransi, the programme hours Monday to Sunday,
    ''' maas_karsiligi, maas_ek), the days from cell 16, the total last. A day takes the hours of
    ''' the teacher's programme for its weekday; holidays are marked as in Form4.
    ''' </summary>
    Function Bos_Tabloyu_Hazirla()
        Dim Bas_Tar As Date = DateTimePicker1.Value.Date
        Dim Bit_Tar As Date = DateTimePicker2.Value.Date
        Dim Satir, Gun, Hafta_Gunu As Integer
        Dim Deger As String
        Dim renk As Color = Renk_Gri
        Dim renk_sayaci As Integer = 0

        If Bas_Tar > Bit_Tar Then
            MsgBox("          Baslangic Tarihini, Bitis Tarihinden Daha Ileri Bir Tarih Olarak Secmissiniz.", , "Tarih Secimini Duzeltin")
            Return 1
        End If
        Gun_Sayisi = Bit_Tar.Subtract(Bas_Tar).Days + 1
        If Gun_Sayisi > 34 Then
            MsgBox("          Secilen Iki Tarih Arasi Cok Fazla, Lutfen Sectiginiz Tarihleri Kontrol Edin.", , "Tarih Secimini Duzeltin")
            Return 1
        End If
        If MsgBox("          " + DateTimePicker1.Text + " ile " + DateTimePicker2.Text + " Tarihleri Arasini Iceren Puantaj Tablonuz Olusturulacaktir. " +
                  "Tablonuz, ADIM 2 de Yer Alan Tatil Gunleri Baz Alinarak Olusturulacaktir. Lutfen Tablonuzu Olusturmadan Once Bu Tatil Gunlerinin Dogrulugundan Emin Olunuz." + vbCr + vbCr +
                  "          Devam Edip Tablonuzu Olusturmak Istediginizden Emin Misiniz?", vbYesNo, "Onay Alma") = vbNo Then
            Return 1
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        DataGridView3.Rows.Clear()
        DataGridView3.ColumnCount = Gun_Sayisi
        DataGridView3.Rows.Add(1)

        ' Name in column 0, branch in 1, days from 11, "TOP." last.
        DataGridView4.Rows.Clear()
        DataGridView4.ColumnCount = Gun_Sayisi + 12
        DataGridView4.Rows.Add(1)
        DataGridView4.Columns(0).Width = 110
        DataGridView4.Columns(1).Width = 100
        DataGridView4.Columns(DataGridView4.Columns.Count - 1).Width = 40
        DataGridView4.Rows(0).Cells(0).Value = "Adi Soyadi"
        DataGridView4.Rows(0).Cells(1).Value = "Bransi"
        DataGridView4.Rows(0).Cells(DataGridView4.Columns.Count - 1).Value = "TOP."

        DataGridView5.Rows.Clear()
        DataGridView5.ColumnCount = Gun_Sayisi + 17
        DataGridView5.Columns(5).Width = 110
        DataGridView5.Columns(6).Width = 100
        DataGridView5.Columns(DataGridView5.Columns.Count - 1).Width = 40
        DataGridView5.Columns(DataGridView5.Columns.Count - 1).ReadOnly = True

        DataGridView6.Rows.Clear()

        For Gun = 0 To Gun_Sayisi - 1
            DataGridView3.Columns(Gun).Width = 20
            DataGridView4.Columns(Gun + 11).Width = 20
            DataGridView5.Columns(Gun + 16).Width = 20
            DataGridView3.Rows(0).Cells(Gun).Value = DataGridView2.Rows(0).Cells(Gun).Value
            DataGridView4.Rows(0).Cells(Gun + 11).Value = DataGridView1.Rows(0).Cells(Gun).Value
            If DataGridView2.Rows(0).Cells(Gun).Style.BackColor = Renk_HS Then
                DataGridView3.Rows(0).Cells(Gun).Style.BackColor = Renk_HS
                DataGridView4.Rows(0).Cells(Gun + 11).Style.BackColor = Renk_HS
            End If
        Next

        For Each Ogretmen As DataRow In VerilerDataSet.ogretmenler.Select("", "adi")
            Application.DoEvents()
            Satir = DataGridView5.Rows.Add(Trim(Ogretmen("ogretmen_kodu")), Trim(Ogretmen("unvan_kodu")), Trim(Ogretmen("unvan_adi")), Trim(Ogretmen("tc_no")), Trim(Ogretmen("saymanlik_no")),
                                           StrConv(Ogretmen("adi"), VbStrConv.ProperCase), Trim(Ogretmen("bransi")), "0", "0", "0", "0", "0", "0", "0", Trim(Ogretmen("maas_karsiligi")), "")
            DataGridView5.Rows(Satir).DefaultCellStyle.BackColor = renk
            ' The teacher's duty day, kept with the row in the backup.
            DataGridView6.Rows.Add(Trim(Ogretmen("rehberlik")))

            For Gun = 0 To Gun_Sayisi - 1
                ' The programme in force on the day gives the hours of its weekday (Monday 0), which
                ' cells 7-13 also show.
                Hafta_Gunu = Weekday(Bas_Tar.AddDays(Gun), vbMonday) - 1
                Ders_programlari_detayTableAdapter.Tarihlerarasi_Ogretmen_Programi(VerilerDataSet.ders_programlari_detay, Bas_Tar.AddDays(Gun), Bas_Tar.AddDays(Gun), Trim(Ogretmen("ogretmen_kodu")))
                If VerilerDataSet.ders_programlari_detay.Rows.Count > 0 Then
                    Deger = Trim(VerilerDataSet.ders_programlari_detay.Rows(0)(Program_Gunleri(Hafta_Gunu)))
                    DataGridView5.Rows(Satir).Cells(Hafta_Gunu + 7).Value = Deger
                Else
                    Deger = "0"
                End If
                ' "R" is copied, while both "S" and "A" become "0", as on Form4's programme row.
                If DataGridView1.Rows(1).Cells(Gun).Value = "R" Then
                    Deger = "R"
                ElseIf DataGridView1.Rows(1).Cells(Gun).Value = "S" Or DataGridView1.Rows(1).Cells(Gun).Value = "A" Then
                    Deger = "0"
                End If
                DataGridView5.Rows(Satir).Cells(Gun + 16).Value = Deger
                If DataGridView2.Rows(0).Cells(Gun).Style.BackColor = Renk_HS Then
                    DataGridView5.Rows(Satir).Cells(Gun + 16).Style.BackColor = Renk_HS
                End If
            Next
            Satir_Toplami(Satir)

            ' The shade flips every second row, as Form16 restores it.
            renk_sayaci += 1
            If renk_sayaci = 2 Then
                renk_sayaci = 0
                If renk = Renk_Gri Then
                    renk = Color.White
                Else
                    renk = Renk_Gri
                End If
            End If
        Next

        DataGridView3.Width = (Gun_Sayisi * 20) + 3
        DataGridView4.Width = (Gun_Sayisi * 20) + 253
        DataGridView5.Width = (Gun_Sayisi * 20) + 253
        Label8.Width = DataGridView5.Width
        Label8.Text = DateTimePicker1.Text & " - " & DateTimePicker2.Text & " Tarihleri Arasi Ders Ucretli Ogretmen Puantaji"

        ExcelBekle.Visible = False
        Return 1
    End Function

    ''' <summary>
    ''' Writes the sum of the row's numeric day cells into its last cell.
    ''' </summary>
    Function Satir_Toplami(ByVal Satir As Integer)
        Dim Toplam As Integer = 0
        For Gun = 16 To DataGridView5.Columns.Count - 2
            If IsNumeric(DataGridView5.Rows(Satir).Cells(Gun).Value) Then
                Toplam = Toplam + DataGridView5.Rows(Satir).Cells(Gun).Value
            End If
        Next
        DataGridView5.Rows(Satir).Cells(DataGridView5.Columns.Count - 1).Value = CStr(Toplam)
        Return 1
    End Function

    Private Sub DataGridView5_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView5.CellValueChanged
        ' Only a day cell changed by hand recalculates its row.
        If Otomatik_Dolum Or e.RowIndex < 0 Or e.ColumnIndex < 16 Or e.ColumnIndex = DataGridView5.Columns.Count - 1 Then Exit Sub
        Satir_Toplami(e.RowIndex)
    End Sub

    Private Sub DataGridView5_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView5.EditingControlShowing
        Dim tb As TextBox = DirectCast(e.Control, TextBox)
        RemoveHandler tb.KeyPress, AddressOf txtEdit_Keypress
        AddHandler tb.KeyPress, AddressOf txtEdit_Keypress
    End Sub

    Private Sub txtEdit_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        ' Digits and backspace only.
        If IsNumeric(e.KeyChar.ToString) Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Dim tb As TextBox = DirectCast(e.Control, TextBox)
        RemoveHandler tb.KeyPress, AddressOf txtEdit_Keypress2
        AddHandler tb.KeyPress, AddressOf txtEdit_Keypress2
    End Sub

    Private Sub txtEdit_Keypress2(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        ' The holiday codes of Form4: S, A, B, R and P, in either case, space and backspace.
        Dim x As String = UCase(e.KeyChar)
        If e.KeyChar = Chr(8) Or x = "S" Or x = "A" Or x = "B" Or x = "R" Or x = "P" Or x = " " Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        ' Stored trimmed and upper-cased; a code cell keeps only its last letter.
        Dim deg As String = Trim(UCase(DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value))
        If Len(deg) > 1 And e.RowIndex > 0 Then deg = deg.Substring(deg.Length - 1)
        If Not deg.Equals(DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) Then DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = deg
    End Sub

    ''' <summary>
    ''' Saves the table as a "D" backup that Form16 lists and restores: yedek_bilgi keeps the days
    ''' (names, numbers, holiday codes) and Label8's note, yedek_dagilim one row per DataGridView5
    ''' row with its cells in order and DataGridView6's cell.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If DataGridView5.Rows.Count = 0 Then
            MsgBox("Henuz Tablo Olusturulmamis.", MsgBoxStyle.OkOnly, "Tablo Hazir Degil")
            Exit Sub
        End If
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("Lutfen Alacaginiz Yedege, Daha Sonra Taniyabilmeniz Icin Bir Ad Verin (Ornegin: Eylul_Puantaj).", MsgBoxStyle.OkOnly, "Ad Verilmemis")
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' The time stamp is the key that ties the rows of this backup together.
        Dim Yedek_No As String = Now.ToString("yyyyMMddHHmmssfff", System.Globalization.CultureInfo.InvariantCulture)
        Dim Ad(33), No(33), Tt(33), V(50) As String
        For i = 0 To DataGridView1.Columns.Count - 1
            Ad(i) = DataGridView2.Rows(0).Cells(i).Value
            No(i) = DataGridView1.Rows(0).Cells(i).Value
            Tt(i) = DataGridView1.Rows(1).Cells(i).Value
        Next
        Yedek_bilgiTableAdapter.Insert(Yedek_No, Trim(TextBox1.Text), DateTimePicker1.Value.Date, DateTimePicker2.Value.Date, Gun_Sayisi,
            Ad(0), Ad(1), Ad(2), Ad(3), Ad(4), Ad(5), Ad(6), Ad(7), Ad(8), Ad(9), Ad(10), Ad(11), Ad(12), Ad(13), Ad(14), Ad(15), Ad(16),
            Ad(17), Ad(18), Ad(19), Ad(20), Ad(21), Ad(22), Ad(23), Ad(24), Ad(25), Ad(26), Ad(27), Ad(28), Ad(29), Ad(30), Ad(31), Ad(32), Ad(33),
            No(0), No(1), No(2), No(3), No(4), No(5), No(6), No(7), No(8), No(9), No(10), No(11), No(12), No(13), No(14), No(15), No(16),
            No(17), No(18), No(19), No(20), No(21), No(22), No(23), No(24), No(25), No(26), No(27), No(28), No(29), No(30), No(31), No(32), No(33),
            Tt(0), Tt(1), Tt(2), Tt(3), Tt(4), Tt(5), Tt(6), Tt(7), Tt(8), Tt(9), Tt(10), Tt(11), Tt(12), Tt(13), Tt(14), Tt(15), Tt(16),
            Tt(17), Tt(18), Tt(19), Tt(20), Tt(21), Tt(22), Tt(23), Tt(24), Tt(25), Tt(26), Tt(27), Tt(28), Tt(29), Tt(30), Tt(31), Tt(32), Tt(33),
            Label8.Text, "D")

        ' Cells 0 to 16 + Gun_Sayisi fill the columns from ogretmen_kod on, so the total lands in
        ' the column after the last day, where Form16 reads it back.
        For sd = 0 To DataGridView5.Rows.Count - 1
            Application.DoEvents()
            Array.Clear(V, 0, V.Length)
            For sy = 0 To DataGridView5.Columns.Count - 1
                V(sy) = DataGridView5.Rows(sd).Cells(sy).Value
            Next
            Yedek_dagilimTableAdapter.Insert(sd, Yedek_No, V(0), V(1), V(2), V(3), V(4), V(5), V(6), V(7), V(8), V(9), V(10), V(11), V(12),
                V(13), V(14), V(15), V(16), V(17), V(18), V(19), V(20), V(21), V(22), V(23), V(24), V(25), V(26), V(27), V(28), V(29), V(30),
                V(31), V(32), V(33), V(34), V(35), V(36), V(37), V(38), V(39), V(40), V(41), V(42), V(43), V(44), V(45), V(46), V(47), V(48),
                V(49), V(50), DataGridView6.Rows(sd).Cells(0).Value, Nothing, Nothing)
        Next

        ExcelBekle.Visible = False
        MsgBox("Yedeginiz Basariyla Kaydedildi.!", MsgBoxStyle.OkOnly, "Islem Basarili")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Form16.ShowDialog()
        ' Off again even when Form16 set no picker that changed.
        Otomatik_Dolum = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The accrual screen opens only when DataGridView5 has rows.
        If DataGridView5.Rows.Count = 0 Then Exit Sub
        Form17.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Closed before it is disposed: under Mono a modal form that is only disposed leaves its
        ' owner disabled.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
