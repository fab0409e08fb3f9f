''' <summary>
''' Saves a named snapshot of the timesheet shown on Form4 into the backup tables of veriler.MDB.
''' Button1 first refuses a blank or already used name, then shows a wait label and stamps a
''' timestamp key that every saved row carries. It writes a header row and the holiday row through
''' typed adapters, then copies grids 6, 7 and 5 row by row through DAO recordsets, each row tagged
''' with its grid row index. While copying grid 5 it also records red text, six background colors
''' and read-only rows in side tables, by row and column, so they can be painted back later.
''' </summary>
Public Class Form8
    ''' <summary>
    ''' The grid-5 loop matches these six colors exactly against each cell's BackColor and saves a
    ''' code: this one as 0, Ayliksiz 1, Saglik 2, Mazeret 3, Yillik 4, Ozursuz 5. .NET Color
    ''' equality also compares known-color and name state, so a cell only matches if its color was
    ''' built with FromArgb from the same three values.
    ''' </summary>
    Private Renk_Sabit As Color = Color.FromArgb(255, 201, 14)
    Private Renk_Devamsiz_Ozursuz As Color = Color.FromArgb(237, 28, 36)
    Private Renk_Devamsiz_Yillik As Color = Color.FromArgb(0, 162, 232)
    Private Renk_Devamsiz_Mazeret As Color = Color.FromArgb(181, 230, 29)
    Private Renk_Devamsiz_Saglik As Color = Color.FromArgb(163, 73, 164)
    Private Renk_Devamsiz_Ayliksiz As Color = Color.FromArgb(185, 122, 87)


    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The wait label is hidden at load and is shown only while a backup is being written.
        ExcelBekle.Visible = False
        TextBox1.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The name is trimmed first, so a name of only spaces is refused as well.
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("Lutfen Alacaginiz Yedege, Daha Sonra Taniyabilmeniz Icin Bir Ad Verin (Ornegin: Eylul_Puantaj).", MsgBoxStyle.OkOnly, "Ad Verilmemis")
            Exit Sub
        End If
        Dim Bas_D As Date
        Dim Bit_D As Date
        Dim Bas_Tar As Date
        Dim Bit_Tar As Date
        Dim Yeni_Yedek_Ad As String
        Dim Veritabani_Yolu As String
        Dim Verial() As String
        Dim i As Integer
        Dim Alan() As DAO.Field
        Dim db As DAO.Database
        Dim Ds As DAO.Recordset
        Dim engine As DAO.DBEngine
        Dim j As Integer
        Dim Guid_Yapisi As System.Guid
        Dim Say As Integer = 0
        ' Yedek_Adi_Varmi gives a count of backups already saved under the trimmed name, and
        ' anything above Say (zero) means the name is taken. Nothing has been written yet, so
        ' leaving here changes no table.
        If Yedek2_bilgiTableAdapter.Yedek_Adi_Varmi(Trim(TextBox1.Text)) > Say Then
            MsgBox(TextBox1.Text & " Adiyla Daha Once Alinmis Baska Bir Yedeginiz Vardir. Lutfen Baska Bir Ad Belirleyin.", MsgBoxStyle.OkOnly, "Ad Sistemde Kayitli")
            Exit Sub
        End If
        'Yedeklenirken bekletme mesajini ac
        ExcelBekle.Visible = True
        ' The whole backup runs on the UI thread, so Refresh paints the label now rather than
        ' after the handler returns.
        ExcelBekle.Refresh()
        ' Verial has 51 slots, 0 to 50. They are reused for each grid's rows: the holiday row
        ' reads slots 0 to 44 and grid 5 up to slot 48.
        ReDim Verial(50)
        ' CurrentDirectory is the process working directory, so the file is looked up relative to
        ' it.
        Veritabani_Yolu = My.Computer.FileSystem.CurrentDirectory & "\veriler.MDB"
        Guid_Yapisi = New Guid("00000100-0000-0010-8000-00AA006D2EA4")
        ' Creates the DAO engine. The dgv6, dgv7 and main tables are
        ' written through this engine, and the other tables through the typed adapters.
        engine = New DAO.DBEngine
        ' The database is opened before the Try, so a failed open leaves nothing for the Finally
        ' to close.
        db = engine.OpenDatabase(Veritabani_Yolu)
        Try
        ' Alan holds the Field objects of whichever recordset is open at the time and is rebound
        ' each time a table is opened. The main table uses slots 0 to 50.
        ReDim Alan(55)
        Array.Clear(Verial, 0, Verial.Length)
        'Yedek ismini sisteme kaydetmek icin, her yedek icin tarih ve saati atayalim.
        Yeni_Yedek_Ad = Now.ToString("yyyyMMddHHmmssfff", System.Globalization.CultureInfo.InvariantCulture)
        ' Yeni_Yedek_Ad reads the clock once and pads each time part. For example, 2023-09-05 14:07:03.250
        ' gives "20230905140703250". It is the key that ties every row of this backup together.
        Bas_D = Form4.DateTimePicker1.Text
        Bit_D = Form4.DateTimePicker2.Text
        Bas_Tar = Form4.Bas_Tar
        Bit_Tar = Form4.Bit_Tar
        'Yedek_bilgiler tablosuna eleman ekleyelim.
        Yedek2_bilgiTableAdapter.Insert(Yeni_Yedek_Ad, Trim(TextBox1.Text), Bas_D, Bit_D, Form4.Ogretmen_Sayisi, Form4.Ogretmenin_Turu)
        '1)Tatil Tablosunu Yedekleyelim
        For i = 0 To Form4.DataGridView1.Columns.Count - 1
            Application.DoEvents()
            ' Only grid row index 1 is saved as the holiday row, one value per column. The insert
            ' passes slots 0 to 44, so columns past the 45th are not stored, and slots a narrower
            ' grid leaves unset go in as Nothing.
            Verial(i) = Form4.DataGridView1.Rows(1).Cells(i).Value
        Next i
        Yedek2_tatilTableAdapter.Insert(Yeni_Yedek_Ad, Verial(0), Verial(1), Verial(2), Verial(3), Verial(4), Verial(5), Verial(6), Verial(7), Verial(8), Verial(9), Verial(10), Verial(11), Verial(12), Verial(13), Verial(14), Verial(15), Verial(16), Verial(17), Verial(18), Verial(19), Verial(20), Verial(21), Verial(22), Verial(23), Verial(24), Verial(25), Verial(26), Verial(27), Verial(28), Verial(29), Verial(30), Verial(31), Verial(32), Verial(33), Verial(34), Verial(35), Verial(36), Verial(37), Verial(38), Verial(39), Verial(40), Verial(41), Verial(42), Verial(43), Verial(44))

        'yedek2-dgv6
        Ds = db.OpenRecordset("yedek2_dgv6")
        ' Fields are bound once per table. After each AddNew, setting Alan(k).Value fills the new
        ' record and Update commits it.
        Alan(0) = Ds.Fields("yedek_no")
        Alan(1) = Ds.Fields("sut01")
        Alan(2) = Ds.Fields("sut02")
        Alan(3) = Ds.Fields("sut03")
        Alan(4) = Ds.Fields("sut04")
        Alan(5) = Ds.Fields("sut05")
        Alan(6) = Ds.Fields("sut06")
        Alan(7) = Ds.Fields("sut07")
        Alan(8) = Ds.Fields("sut08")
        Alan(9) = Ds.Fields("sut09")
        Alan(10) = Ds.Fields("sut10")
        Alan(11) = Ds.Fields("sut11")
        Alan(12) = Ds.Fields("sut12")
        Alan(13) = Ds.Fields("sut13")
        Alan(14) = Ds.Fields("sut14")
        Alan(15) = Ds.Fields("Satir_no")
        For i = 0 To Form4.DataGridView6.Rows.Count - 1
            Application.DoEvents()
            For j = 0 To Form4.DataGridView6.Columns.Count - 1
                ' Trim on an empty or Nothing cell gives "", so blank cells are stored as "".
                ' Other values are trimmed, so "  5 " is stored as "5".
                If Len(Trim(Form4.DataGridView6.Rows(i).Cells(j).Value)) = 0 Then
                    Verial(j) = ""
                Else
                    Verial(j) = Trim(Form4.DataGridView6.Rows(i).Cells(j).Value)
                End If
            Next j
            Ds.AddNew()
            Alan(0).Value = Yeni_Yedek_Ad
            Alan(1).Value = Verial(0)
            Alan(2).Value = Verial(1)
            Alan(3).Value = Verial(2)
            Alan(4).Value = Verial(3)
            Alan(5).Value = Verial(4)
            Alan(6).Value = Verial(5)
            Alan(7).Value = Verial(6)
            Alan(8).Value = Verial(7)
            Alan(9).Value = Verial(8)
            Alan(10).Value = Verial(9)
            Alan(11).Value = Verial(10)
            Alan(12).Value = Verial(11)
            Alan(13).Value = Verial(12)
            Alan(14).Value = Verial(13)
            ' Satir_no keeps the grid row index. Together with yedek_no it fixes each row's place,
            ' so a restore can rebuild the rows in their original order.
            Alan(15).Value = i
            Ds.Update(DAO.UpdateTypeEnum.dbUpdateRegular)
        Next i
        'yedek2-dgv7
        Ds = db.OpenRecordset("yedek2_dgv7")
        Alan(0) = Ds.Fields("yedek_no")
        Alan(1) = Ds.Fields("sut01")
        Alan(2) = Ds.Fields("sut02")
        Alan(3) = Ds.Fields("Satir_no")
        ' Grid 7's two cells are stored as they are, with no trimming or blank handling.
        For i = 0 To Form4.DataGridView7.Rows.Count - 1
            Ds.AddNew()
            Alan(0).Value = Yeni_Yedek_Ad
            Alan(1).Value = Form4.DataGridView7.Rows(i).Cells(0).Value
            Alan(2).Value = Form4.DataGridView7.Rows(i).Cells(1).Value
            Alan(3).Value = i
            Ds.Update(DAO.UpdateTypeEnum.dbUpdateRegular)
        Next i
        ' All slots are emptied so that values left over from grid 6 cannot fill main-table
        ' columns when grid 5 has fewer columns.
        For i = 0 To Verial.Length - 1
            Verial(i) = ""
        Next i
        Application.DoEvents()
        'Yedek2_ana_tablo
        Ds = db.OpenRecordset("yedek2_ana_tablo")
        Alan(0) = Ds.Fields("yedek_no")
        Alan(1) = Ds.Fields("sut01")
        Alan(2) = Ds.Fields("sut02")
        Alan(3) = Ds.Fields("sut03")
        Alan(4) = Ds.Fields("sut04")
        Alan(5) = Ds.Fields("sut05")
        Alan(6) = Ds.Fields("sut06")
        Alan(7) = Ds.Fields("sut07")
        Alan(8) = Ds.Fields("sut08")
        Alan(9) = Ds.Fields("sut09")
        Alan(10) = Ds.Fields("sut10")
        Alan(11) = Ds.Fields("sut11")
        Alan(12) = Ds.Fields("sut12")
        Alan(13) = Ds.Fields("sut13")
        Alan(14) = Ds.Fields("sut14")
        Alan(15) = Ds.Fields("sut15")
        Alan(16) = Ds.Fields("sut16")
        Alan(17) = Ds.Fields("sut17")
        Alan(18) = Ds.Fields("sut18")
        Alan(19) = Ds.Fields("sut19")
        Alan(20) = Ds.Fields("sut20")
        Alan(21) = Ds.Fields("sut21")
        Alan(22) = Ds.Fields("sut22")
        Alan(23) = Ds.Fields("sut23")
        Alan(24) = Ds.Fields("sut24")
        Alan(25) = Ds.Fields("sut25")
        Alan(26) = Ds.Fields("sut26")
        Alan(27) = Ds.Fields("sut27")
        Alan(28) = Ds.Fields("sut28")
        Alan(29) = Ds.Fields("sut29")
        Alan(30) = Ds.Fields("sut30")
        Alan(31) = Ds.Fields("sut31")
        Alan(32) = Ds.Fields("sut32")
        Alan(33) = Ds.Fields("sut33")
        Alan(34) = Ds.Fields("sut34")
        Alan(35) = Ds.Fields("sut35")
        Alan(36) = Ds.Fields("sut36")
        Alan(37) = Ds.Fields("sut37")
        Alan(38) = Ds.Fields("sut38")
        Alan(39) = Ds.Fields("sut39")
        Alan(40) = Ds.Fields("sut40")
        Alan(41) = Ds.Fields("sut41")
        Alan(42) = Ds.Fields("sut42")
        Alan(43) = Ds.Fields("sut43")
        Alan(44) = Ds.Fields("sut44")
        Alan(45) = Ds.Fields("sut45")
        Alan(46) = Ds.Fields("sut46")
        Alan(47) = Ds.Fields("sut47")
        Alan(48) = Ds.Fields("sut48")
        Alan(49) = Ds.Fields("sut49")
        Alan(50) = Ds.Fields("satir_no")

        For i = 0 To Form4.DataGridView5.Rows.Count - 1
            Application.DoEvents()
            'satir-sabit-hucrelerini yedekle
            For j = 0 To Form4.DataGridView5.Columns.Count - 2
                If Len(Trim(Form4.DataGridView5.Rows(i).Cells(j).Value)) = 0 Then
                    Verial(j) = ""
                Else
                    ' Unlike grid 6, non-blank values here are kept untrimmed.
                    Verial(j) = Form4.DataGridView5.Rows(i).Cells(j).Value
                End If
                'Kirmizi-Soyadi-halen Goreve Baslamayanlari Yedekle
                If Form4.DataGridView5.Rows(i).Cells(j).Style.ForeColor = Color.Red Then
                    Yedek_rehberlik_kulupTableAdapter.Insert(Yeni_Yedek_Ad, i, j, "r")
                End If
                ' Each background is compared against the six colors in turn. The colors are
                ' distinct, so at most one code is saved per cell.
                If Form4.DataGridView5.Rows(i).Cells(j).Style.BackColor = Renk_Sabit Then
                    Yedek_Sabit_HucrelerTableAdapter.Insert(Yeni_Yedek_Ad, i, j, 0)
                End If
                If Form4.DataGridView5.Rows(i).Cells(j).Style.BackColor = Renk_Devamsiz_Ayliksiz Then
                    Yedek_Sabit_HucrelerTableAdapter.Insert(Yeni_Yedek_Ad, i, j, 1)
                End If
                If Form4.DataGridView5.Rows(i).Cells(j).Style.BackColor = Renk_Devamsiz_Saglik Then
                    Yedek_Sabit_HucrelerTableAdapter.Insert(Yeni_Yedek_Ad, i, j, 2)
                End If
                If Form4.DataGridView5.Rows(i).Cells(j).Style.BackColor = Renk_Devamsiz_Mazeret Then
                    Yedek_Sabit_HucrelerTableAdapter.Insert(Yeni_Yedek_Ad, i, j, 3)
                End If
                If Form4.DataGridView5.Rows(i).Cells(j).Style.BackColor = Renk_Devamsiz_Yillik Then
                    Yedek_Sabit_HucrelerTableAdapter.Insert(Yeni_Yedek_Ad, i, j, 4)
                End If
                If Form4.DataGridView5.Rows(i).Cells(j).Style.BackColor = Renk_Devamsiz_Ozursuz Then
                    Yedek_Sabit_HucrelerTableAdapter.Insert(Yeni_Yedek_Ad, i, j, 5)
                End If
            Next j
            ' The main row is added after the cell scans, so the side rows for row i are already
            ' inserted when it is committed.
            Ds.AddNew()
            Alan(0).Value = Yeni_Yedek_Ad
            Alan(1).Value = Verial(0)
            Alan(2).Value = Verial(1)
            Alan(3).Value = Verial(2)
            Alan(4).Value = Verial(3)
            Alan(5).Value = Verial(4)
            Alan(6).Value = Verial(5)
            Alan(7).Value = Verial(6)
            Alan(8).Value = Verial(7)
            Alan(9).Value = Verial(8)
            Alan(10).Value = Verial(9)
            Alan(11).Value = Verial(10)
            Alan(12).Value = Verial(11)
            Alan(13).Value = Verial(12)
            Alan(14).Value = Verial(13)
            Alan(15).Value = Verial(14)
            Alan(16).Value = Verial(15)
            Alan(17).Value = Verial(16)
            Alan(18).Value = Verial(17)
            Alan(19).Value = Verial(18)
            Alan(20).Value = Verial(19)
            Alan(21).Value = Verial(20)
            Alan(22).Value = Verial(21)
            Alan(23).Value = Verial(22)
            Alan(24).Value = Verial(23)
            Alan(25).Value = Verial(24)
            Alan(26).Value = Verial(25)
            Alan(27).Value = Verial(26)
            Alan(28).Value = Verial(27)
            Alan(29).Value = Verial(28)
            Alan(30).Value = Verial(29)
            Alan(31).Value = Verial(30)
            Alan(32).Value = Verial(31)
            Alan(33).Value = Verial(32)
            Alan(34).Value = Verial(33)
            Alan(35).Value = Verial(34)
            Alan(36).Value = Verial(35)
            Alan(37).Value = Verial(36)
            Alan(38).Value = Verial(37)
            Alan(39).Value = Verial(38)
            Alan(40).Value = Verial(39)
            Alan(41).Value = Verial(40)
            Alan(42).Value = Verial(41)
            Alan(43).Value = Verial(42)
            Alan(44).Value = Verial(43)
            Alan(45).Value = Verial(44)
            Alan(46).Value = Verial(45)
            Alan(47).Value = Verial(46)
            Alan(48).Value = Verial(47)
            Alan(49).Value = Verial(48)
            Alan(50).Value = i
            Ds.Update(DAO.UpdateTypeEnum.dbUpdateRegular)
            'Devamsiz-raporlu-ayliksiz vs. boyanan, isleme kapatilan satirlarin yerlerini de yedekleyelim.
            If Form4.DataGridView5.Rows(i).ReadOnly = True Then
                Yedek2_isleme_kapali_satirlarTableAdapter.Insert(Yeni_Yedek_Ad, i)
            End If
        Next i
        Finally
        ' The database is closed whether or not every step has succeeded.
        db.Close()
        End Try
        'Islemler Bitti. Bekletme Mesajini Kapat.
        ExcelBekle.Visible = False
        ' This runs only if every table above was written without an exception.
        MsgBox("Yedeginiz Basariyla Kaydedildi.!", MsgBoxStyle.OkOnly, "Islem Basarili")
        ' Disposing the form closes it once the backup is saved (closed first: under Mono a modal
        ' form only disposed leaves the forms under it disabled).
        Me.Close()
        Me.Dispose()
    End Sub
End Class
