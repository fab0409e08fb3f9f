' Lets DataGridView1 accept only a few letters and normalises what is typed into its cells,
' rebuilds three grids when either end of the date range changes, shows hover captions on the
' image buttons and opens other dialogs from them, and saves the current work when the form is
' closed. The save in Button4_Click first removes every record filed under the key
' "otomatik_yedek" through otomatik_yedek_sil, then writes the dates and counts, the second row of
' DataGridView1, every row of DataGridView6 and DataGridView7, and every row of DataGridView5 with
' its cell colours and read-only flags, all under that same key. Some tables are written through
' table adapters and the others through DAO recordsets opened on veriler.MDB in the current
' directory. If the save throws, the partial records are removed again and the form stays open; in
' every other case the form closes.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CType throws InvalidCastException if a column's editor is not a TextBox. The grid reuses one
    ''' editing control across cells, so removing the handler before adding it keeps exactly one
    ''' KeyPress subscription; without the RemoveHandler each new edit would stack another copy of
    ''' the filter.
    ''' </summary>
    Private Sub dataGridView1_EditingControlShowing(ByVal sender As Object, _
ByVal e As DataGridViewEditingControlShowingEventArgs) _
Handles DataGridView1.EditingControlShowing
        Dim validatingTextBox As TextBox = CType(e.Control, TextBox)

        RemoveHandler validatingTextBox.KeyPress, AddressOf txtEdit_Keypress2
        AddHandler validatingTextBox.KeyPress, AddressOf txtEdit_Keypress2
    End Sub

    ''' <summary>
    ''' Lets through only backspace (Chr(8)), space and the letters S, A, B, R and P; every other
    ''' key is marked Handled, so the text box drops it. UCase makes lower-case input compare equal,
    ''' so "s" passes and is shown upper-cased later by CellValueChanged.
    ''' </summary>
    Private Sub txtEdit_Keypress2(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        Dim x As String
        x = UCase(e.KeyChar)
        If e.KeyChar = Chr(8) Or x = "S" Or x = "A" Or x = "B" Or x = "R" Or x = "P" Or x = " " Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Each edited cell is trimmed and upper-cased, and then any row after the first is cut to its
    ''' last character. Example: typing "ab " in row 2 gives "AB", then "B"; in row 0 it stays "AB".
    ''' Each write here raises the event again, and the second pass finds the value already
    ''' normalised, so nothing is written and the recursion ends.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim sd, sy As Integer
        sd = e.RowIndex
        sy = e.ColumnIndex
        ' Mono raises this event on every write, even of an equal value: writing only a changed
        ' value ends the recursion, as on .NET.
        If Not Object.Equals(DataGridView1.Rows(sd).Cells(sy).Value, Trim(UCase(DataGridView1.Rows(sd).Cells(sy).Value))) Then DataGridView1.Rows(sd).Cells(sy).Value = Trim(UCase(DataGridView1.Rows(sd).Cells(sy).Value))

        Dim deg As String
        deg = DataGridView1.Rows(sd).Cells(sy).Value
        ' An empty cell has Len 0 and is left alone. After the cut the re-entered handler sees a
        ' single character, fails Len > 1 and stops.
        If Len(deg) > 1 And sd > 0 Then
            Dim local As String = deg.Substring(deg.Length - 1)
            DataGridView1.Rows(sd).Cells(sy).Value = local
        End If

    End Sub

    ''' <summary>
    ''' When Hesapla is False the date change is ignored and the grids keep their contents.
    ''' Otherwise rows and then columns of grids 3, 4 and 5 are cleared, so
    ''' Tatil_Barini_Olustur("H") refills them from empty grids for the new range.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        If Hesapla Then
            DataGridView3.Rows.Clear()
            DataGridView4.Rows.Clear()
            DataGridView5.Rows.Clear()
            DataGridView3.Columns.Clear()
            DataGridView4.Columns.Clear()
            DataGridView5.Columns.Clear()
            Tatil_Barini_Olustur("H")
        End If
    End Sub

    ''' <summary>
    ''' Same rebuild as DateTimePicker1_ValueChanged for the other end of the range; the two
    ''' handlers hold identical logic, so a change to one belongs in the other as well.
    ''' </summary>
    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        If Hesapla Then
            DataGridView3.Rows.Clear()
            DataGridView4.Rows.Clear()
            DataGridView5.Rows.Clear()
            DataGridView3.Columns.Clear()
            DataGridView4.Columns.Clear()
            DataGridView5.Columns.Clear()
            Tatil_Barini_Olustur("H")
        End If
    End Sub


    ''' <summary>
    ''' Each image button has a MouseHover handler that puts its caption in Label6 and switches to
    ''' Renk_Buton_Aktif with a single border, and a MouseLeave handler that undoes both.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseHover

        Label6.Text = "Tahakkuk Cetveli Olustur"
        PictureBox2.BackColor = Renk_Buton_Aktif
        PictureBox2.BorderStyle = BorderStyle.FixedSingle
    End Sub

    ''' <summary>
    ''' Clearing Label6 here means only the button under the mouse shows a caption.
    ''' </summary>
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        Label6.Text = ""
        PictureBox2.BackColor = Renk_Buton_Pasif
        PictureBox2.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseHover
        Label6.Text = "Tabloyu Yedekleme"
        PictureBox4.BackColor = Renk_Buton_Aktif
        PictureBox4.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        Label6.Text = ""
        PictureBox4.BackColor = Renk_Buton_Pasif
        PictureBox4.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseHover
        Label6.Text = "Devamsizlik Defteri Hazirla"
        PictureBox5.BackColor = Renk_Buton_Aktif
        PictureBox5.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseLeave
        Label6.Text = ""
        PictureBox5.BackColor = Renk_Buton_Pasif
        PictureBox5.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseHover
        Label6.Text = "Videolu Yardim"
        PictureBox6.BackColor = Renk_Buton_Aktif
        PictureBox6.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseLeave
        Label6.Text = ""
        PictureBox6.BackColor = Renk_Buton_Pasif
        PictureBox6.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseHover
        Label6.Text = "Ogretmen Bul"
        PictureBox7.BackColor = Renk_Buton_Aktif
        PictureBox7.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseLeave
        Label6.Text = ""
        PictureBox7.BackColor = Renk_Buton_Pasif
        PictureBox7.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' An empty DataGridView5 means there is nothing to work from yet, so the click does nothing
    ''' and Form5 does not open.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        If DataGridView5.Rows.Count = 0 Then Exit Sub
        Form5.ShowDialog()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Form31.ShowDialog()
    End Sub

    ''' <summary>
    ''' Process.Start hands the address to the operating system's default handler; any failure, such
    ''' as no registered handler, is caught and ignored without a message.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Dim surec As String
        surec = "https://www.yardimvideolari.example/videolar/ekders/09_puantaj_hazirlama.mp4"

        Try
            Process.Start(surec)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Form26.ShowDialog()
    End Sub

    Private Sub Label7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.Click
        Form11.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same empty-grid guard as PictureBox2_Click before Form34 opens modally.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        If DataGridView5.Rows.Count = 0 Then Exit Sub
        Form34.ShowDialog()
    End Sub

    ''' <summary>
    ''' Calls the delete query of each of the eight backup tables that Button4_Click writes, always
    ''' with the key "otomatik_yedek". Button4_Click calls it before saving, so a new save does not
    ''' mix with rows from an earlier one, and again after a failure to drop a partial save. It is
    ''' declared without As, so it returns Object; it always returns 1, and the shown callers ignore
    ''' that value.
    ''' </summary>
    Public Function otomatik_yedek_sil()
        Yedek2_bilgiTableAdapter.Sil("otomatik_yedek")
        Yedek2_ana_tabloTableAdapter.Sil("otomatik_yedek")
        Yedek2_dgv6TableAdapter.Sil("otomatik_yedek")
        Yedek2_dgv7TableAdapter.Sil("otomatik_yedek")
        Yedek2_tatilTableAdapter.Sil("otomatik_yedek")
        Yedek_Sabit_HucrelerTableAdapter.Yedege_Gore_Sil(Trim("otomatik_yedek"))
        Yedek_rehberlik_kulupTableAdapter.Sil(Trim("otomatik_yedek"))
        Yedek2_isleme_kapali_satirlarTableAdapter.Sil(Trim("otomatik_yedek"))
        Return 1
    End Function

    ''' <summary>
    ''' When DataGridView5 is empty, or the user answers No, GoTo atla skips the whole save and the
    ''' form simply closes. Otherwise the save runs, and son records whether it failed, which
    ''' decides whether the form closes at the end.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim son As Boolean = False
        If DataGridView5.Rows.Count = 0 Then GoTo atla
        If MsgBox("          Yaptiginiz Calisma, Daha Sonra Uzerinde Devam Edebilmeniz Icin Kaydedilsin mi?", MsgBoxStyle.YesNo, "Kapatma Onayi") = vbNo Then GoTo atla
        ExcelBekle.Text = "Calismaniz Kaydediliyor..."
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        otomatik_yedek_sil()

        Dim Yedek_No As String
        Dim sy, sd As Integer
        Dim Bas_Tarih, Bit_Tarih As Date

        Dim kayit As DAO.Recordset

        ' Holds one grid row at a time before it is copied into recordset fields; indexes 0 to 50
        ' give 51 slots.
        Dim dataArray(0 To 50) As String
        Yedek_No = "otomatik_yedek"
        Dim bstr As String = My.Computer.FileSystem.CurrentDirectory & "\veriler.MDB"

        Dim dbe As New DAO.DBEngine()
        Dim db As DAO.Database = dbe.OpenDatabase(bstr)
        Dim feld(0 To 55) As DAO.Field
        ' The loops call Application.DoEvents, which keeps pumping messages during the save;
        ' disabling the form stops clicks and edits from changing the grids mid-save. Finally
        ' turns it back on whether the save succeeds or throws.
        Me.Enabled = False

        Try
            Array.Clear(dataArray, 0, dataArray.Length)

            ' Assigning the picker text to a Date parses it using the current culture.
            Bas_Tarih = DateTimePicker1.Text
            Bit_Tarih = DateTimePicker2.Text

            Yedek2_bilgiTableAdapter.Insert(Yedek_No, "otomatik_yedek", Bas_Tarih, Bit_Tarih, Ogretmen_Sayisi, Ogretmenin_Turu)
            For sy = 0 To DataGridView1.Columns.Count - 1
                Application.DoEvents()
                ' Only row index 1 of DataGridView1 is saved, so the grid needs at least two rows;
                ' with fewer, this line throws and control goes to Catch. The insert below passes
                ' dataArray(0) to dataArray(44), so columns beyond the 45th are not stored.
                dataArray(sy) = DataGridView1.Rows(1).Cells(sy).Value
            Next sy
            Yedek2_tatilTableAdapter.Insert(Yedek_No, dataArray(0), dataArray(1), dataArray(2), dataArray(3), dataArray(4), dataArray(5), dataArray(6), dataArray(7), dataArray(8), dataArray(9), dataArray(10), dataArray(11), dataArray(12), dataArray(13), dataArray(14), dataArray(15), dataArray(16), dataArray(17), dataArray(18), dataArray(19), dataArray(20), dataArray(21), dataArray(22), dataArray(23), dataArray(24), dataArray(25), dataArray(26), dataArray(27), dataArray(28), dataArray(29), dataArray(30), dataArray(31), dataArray(32), dataArray(33), dataArray(34), dataArray(35), dataArray(36), dataArray(37), dataArray(38), dataArray(39), dataArray(40), dataArray(41), dataArray(42), dataArray(43), dataArray(44))

            ' The Field objects are bound once per table; each row is then AddNew, set the fields,
            ' Update. Satir_no stores the grid row index, so the saved rows keep their grid order.
            kayit = db.OpenRecordset("yedek2_dgv6")
            feld(0) = kayit.Fields("yedek_no")
            feld(1) = kayit.Fields("sut01")
            feld(2) = kayit.Fields("sut02")
            feld(3) = kayit.Fields("sut03")
            feld(4) = kayit.Fields("sut04")
            feld(5) = kayit.Fields("sut05")
            feld(6) = kayit.Fields("sut06")
            feld(7) = kayit.Fields("sut07")
            feld(8) = kayit.Fields("sut08")
            feld(9) = kayit.Fields("sut09")
            feld(10) = kayit.Fields("sut10")
            feld(11) = kayit.Fields("sut11")
            feld(12) = kayit.Fields("sut12")
            feld(13) = kayit.Fields("sut13")
            feld(14) = kayit.Fields("sut14")
            feld(15) = kayit.Fields("Satir_no")

            For sd = 0 To DataGridView6.Rows.Count - 1
                Application.DoEvents()
                For sy = 0 To DataGridView6.Columns.Count - 1
                    ' Trim turns Nothing and whitespace-only cells into an empty string. Only
                    ' dataArray(0) to dataArray(13) reach the fields below, even when the grid has
                    ' more columns.
                    If Len(Trim(DataGridView6.Rows(sd).Cells(sy).Value)) = 0 Then
                        dataArray(sy) = ""
                    Else
                        dataArray(sy) = Trim(DataGridView6.Rows(sd).Cells(sy).Value)
                    End If
                Next sy
                kayit.AddNew()
                feld(0).Value = Yedek_No
                feld(1).Value = dataArray(0)
                feld(2).Value = dataArray(1)
                feld(3).Value = dataArray(2)
                feld(4).Value = dataArray(3)
                feld(5).Value = dataArray(4)
                feld(6).Value = dataArray(5)
                feld(7).Value = dataArray(6)
                feld(8).Value = dataArray(7)
                feld(9).Value = dataArray(8)
                feld(10).Value = dataArray(9)
                feld(11).Value = dataArray(10)
                feld(12).Value = dataArray(11)
                feld(13).Value = dataArray(12)
                feld(14).Value = dataArray(13)
                feld(15).Value = sd
                kayit.Update()
            Next sd

            kayit = db.OpenRecordset("yedek2_dgv7")
            feld(0) = kayit.Fields("yedek_no")
            feld(1) = kayit.Fields("sut01")
            feld(2) = kayit.Fields("sut02")
            feld(3) = kayit.Fields("Satir_no")

            ' Unlike DataGridView6, only the first two cells are saved, and their values are
            ' written untrimmed, with no empty-cell check.
            For sd = 0 To DataGridView7.Rows.Count - 1
                kayit.AddNew()
                feld(0).Value = Yedek_No
                feld(1).Value = DataGridView7.Rows(sd).Cells(0).Value
                feld(2).Value = DataGridView7.Rows(sd).Cells(1).Value
                feld(3).Value = sd
                kayit.Update()
            Next sd

            ' Blanks dataArray so values left over from the DataGridView6 rows cannot land in
            ' main-table columns that DataGridView5 does not fill.
            For sd = 0 To dataArray.Length - 1
                dataArray(sd) = ""
            Next sd

            Application.DoEvents()

            kayit = db.OpenRecordset("yedek2_ana_tablo")
            feld(0) = kayit.Fields("yedek_no")
            feld(1) = kayit.Fields("sut01")
            feld(2) = kayit.Fields("sut02")
            feld(3) = kayit.Fields("sut03")
            feld(4) = kayit.Fields("sut04")
            feld(5) = kayit.Fields("sut05")
            feld(6) = kayit.Fields("sut06")
            feld(7) = kayit.Fields("sut07")
            feld(8) = kayit.Fields("sut08")
            feld(9) = kayit.Fields("sut09")
            feld(10) = kayit.Fields("sut10")
            feld(11) = kayit.Fields("sut11")
            feld(12) = kayit.Fields("sut12")
            feld(13) = kayit.Fields("sut13")
            feld(14) = kayit.Fields("sut14")
            feld(15) = kayit.Fields("sut15")
            feld(16) = kayit.Fields("sut16")
            feld(17) = kayit.Fields("sut17")
            feld(18) = kayit.Fields("sut18")
            feld(19) = kayit.Fields("sut19")
            feld(20) = kayit.Fields("sut20")
            feld(21) = kayit.Fields("sut21")
            feld(22) = kayit.Fields("sut22")
            feld(23) = kayit.Fields("sut23")
            feld(24) = kayit.Fields("sut24")
            feld(25) = kayit.Fields("sut25")
            feld(26) = kayit.Fields("sut26")
            feld(27) = kayit.Fields("sut27")
            feld(28) = kayit.Fields("sut28")
            feld(29) = kayit.Fields("sut29")
            feld(30) = kayit.Fields("sut30")
            feld(31) = kayit.Fields("sut31")
            feld(32) = kayit.Fields("sut32")
            feld(33) = kayit.Fields("sut33")
            feld(34) = kayit.Fields("sut34")
            feld(35) = kayit.Fields("sut35")
            feld(36) = kayit.Fields("sut36")
            feld(37) = kayit.Fields("sut37")
            feld(38) = kayit.Fields("sut38")
            feld(39) = kayit.Fields("sut39")
            feld(40) = kayit.Fields("sut40")
            feld(41) = kayit.Fields("sut41")
            feld(42) = kayit.Fields("sut42")
            feld(43) = kayit.Fields("sut43")
            feld(44) = kayit.Fields("sut44")
            feld(45) = kayit.Fields("sut45")
            feld(46) = kayit.Fields("sut46")
            feld(47) = kayit.Fields("sut47")
            feld(48) = kayit.Fields("sut48")
            feld(49) = kayit.Fields("sut49")
            feld(50) = kayit.Fields("satir_no")

            For sd = 0 To DataGridView5.Rows.Count - 1
                Application.DoEvents()
                ' The last column is skipped. Example: with 50 columns sy runs from 0 to 48,
                ' filling sut01 to sut49 through dataArray(0) to dataArray(48).
                For sy = 0 To DataGridView5.Columns.Count - 2
                    If Len(Trim(DataGridView5.Rows(sd).Cells(sy).Value)) = 0 Then
                        dataArray(sy) = ""
                    Else
                        ' Non-empty cells are stored as they are, without the Trim applied to
                        ' DataGridView6.
                        dataArray(sy) = DataGridView5.Rows(sd).Cells(sy).Value
                    End If
                    ' A red fore colour is stored as its own record (row, column, "r"), separate
                    ' from the cell text.
                    If DataGridView5.Rows(sd).Cells(sy).Style.ForeColor() = Color.Red Then
                        Dim satir_no As Integer
                        satir_no = sd
                        Yedek_rehberlik_kulupTableAdapter.Insert(Yedek_No, satir_no, sy, "r")
                    End If

                    ' Background colours are stored as codes: Renk_Sabit 0, Renk_Devamsiz_Ayliksiz
                    ' 1, Renk_Devamsiz_Saglik 2, Renk_Devamsiz_Mazeret 3, Renk_Devamsiz_Yillik 4
                    ' and Renk_Devamsiz_Ozursuz 5. The checks are independent, so if two of these
                    ' variables hold the same colour, one cell gets two records.
                    If DataGridView5.Rows(sd).Cells(sy).Style.BackColor() = Renk_Sabit Then
                        Dim satir_no As Integer
                        satir_no = sd
                        Yedek_Sabit_HucrelerTableAdapter.Insert(Yedek_No, satir_no, sy, 0)
                    End If
                    If DataGridView5.Rows(sd).Cells(sy).Style.BackColor() = Renk_Devamsiz_Ayliksiz Then
                        Dim satir_no As Integer
                        satir_no = sd
                        Yedek_Sabit_HucrelerTableAdapter.Insert(Yedek_No, satir_no, sy, 1)
                    End If
                    If DataGridView5.Rows(sd).Cells(sy).Style.BackColor() = Renk_Devamsiz_Saglik Then
                        Dim satir_no As Integer
                        satir_no = sd
                        Yedek_Sabit_HucrelerTableAdapter.Insert(Yedek_No, satir_no, sy, 2)
                    End If
                    If DataGridView5.Rows(sd).Cells(sy).Style.BackColor() = Renk_Devamsiz_Mazeret Then
                        Dim satir_no As Integer
                        satir_no = sd
                        Yedek_Sabit_HucrelerTableAdapter.Insert(Yedek_No, satir_no, sy, 3)
                    End If
                    If DataGridView5.Rows(sd).Cells(sy).Style.BackColor() = Renk_Devamsiz_Yillik Then
                        Dim satir_no As Integer
                        satir_no = sd
                        Yedek_Sabit_HucrelerTableAdapter.Insert(Yedek_No, satir_no, sy, 4)
                    End If
                    If DataGridView5.Rows(sd).Cells(sy).Style.BackColor() = Renk_Devamsiz_Ozursuz Then
                        Dim satir_no As Integer
                        satir_no = sd
                        Yedek_Sabit_HucrelerTableAdapter.Insert(Yedek_No, satir_no, sy, 5)
                    End If
                Next sy
                kayit.AddNew()
                feld(0).Value = Yedek_No
                feld(1).Value = dataArray(0)
                feld(2).Value = dataArray(1)
                feld(3).Value = dataArray(2)
                feld(4).Value = dataArray(3)
                feld(5).Value = dataArray(4)
                feld(6).Value = dataArray(5)
                feld(7).Value = dataArray(6)
                feld(8).Value = dataArray(7)
                feld(9).Value = dataArray(8)
                feld(10).Value = dataArray(9)
                feld(11).Value = dataArray(10)
                feld(12).Value = dataArray(11)
                feld(13).Value = dataArray(12)
                feld(14).Value = dataArray(13)
                feld(15).Value = dataArray(14)
                feld(16).Value = dataArray(15)
                feld(17).Value = dataArray(16)
                feld(18).Value = dataArray(17)
                feld(19).Value = dataArray(18)
                feld(20).Value = dataArray(19)
                feld(21).Value = dataArray(20)
                feld(22).Value = dataArray(21)
                feld(23).Value = dataArray(22)
                feld(24).Value = dataArray(23)
                feld(25).Value = dataArray(24)
                feld(26).Value = dataArray(25)
                feld(27).Value = dataArray(26)
                feld(28).Value = dataArray(27)
                feld(29).Value = dataArray(28)
                feld(30).Value = dataArray(29)
                feld(31).Value = dataArray(30)
                feld(32).Value = dataArray(31)
                feld(33).Value = dataArray(32)
                feld(34).Value = dataArray(33)
                feld(35).Value = dataArray(34)
                feld(36).Value = dataArray(35)
                feld(37).Value = dataArray(36)
                feld(38).Value = dataArray(37)
                feld(39).Value = dataArray(38)
                feld(40).Value = dataArray(39)
                feld(41).Value = dataArray(40)
                feld(42).Value = dataArray(41)
                feld(43).Value = dataArray(42)
                feld(44).Value = dataArray(43)
                feld(45).Value = dataArray(44)
                feld(46).Value = dataArray(45)
                feld(47).Value = dataArray(46)
                feld(48).Value = dataArray(47)
                feld(49).Value = dataArray(48)
                feld(50).Value = sd
                kayit.Update()

                ' A read-only row is stored by its index only; its text is already in the main
                ' table.
                If DataGridView5.Rows(sd).ReadOnly Then
                    Yedek2_isleme_kapali_satirlarTableAdapter.Insert(Yedek_No, sd)
                End If
            Next sd


        Catch ex As Exception
            ' The cleanup runs the same deletes as before the save, so no partial save is left
            ' under the key. Setting son keeps the form open, so the user can press the button
            ' again.
            otomatik_yedek_sil()
            ExcelBekle.Visible = False
            MsgBox("          Calismaniz Kaydedilirken Bir Hata Olustu. Lutfen Tekrar (Cikis) Butonuna Basip Kaydetmeyi Deneyin veya Adim 3 Bolumunde Yer Alan Butonlari Kullanarak Calismanizi Kaydedin.", , "UYARI")
            son = True
        Finally
            Me.Enabled = True
        End Try
        ' Reached only after the save was attempted; the GoTo path never opens the database, so
        ' there is nothing to close there.
        db.Close()

atla:

        ' son is True only after a failed save. In every other case, including a skipped save, the
        ' form is disposed (closed first: under Mono a modal form only disposed leaves the forms
        ' under it disabled).
        If son = False Then
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' A right click selects the row, stores its index in SagTiklananSatirno for the context menu's
    ''' handlers, moves the current cell to column 2 of that row and opens ContextMenuStrip1. The
    ''' second Show call places the menu at the screen cursor position, moving it from where the
    ''' first call put it.
    ''' </summary>
    Private Sub DataGridView5_CellMouseUp(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles DataGridView5.CellMouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            DataGridView5.Rows(e.RowIndex).Selected = True
            SagTiklananSatirno = e.RowIndex
            DataGridView5.CurrentCell = DataGridView5.Rows(e.RowIndex).Cells(2)
            ContextMenuStrip1.Show(DataGridView5, e.Location)
            ContextMenuStrip1.Show(Cursor.Position)
        End If
    End Sub

End Class
