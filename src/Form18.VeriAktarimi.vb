' Copies the rows held in the form's grids into the DAO database file veriler.MDB in the current
' directory, all inside one button-click handler of Form18. After the user confirms, the handler
' calls TumunuSil or Tumunu_Sil on fifteen table adapters, opens the file with a DAO engine and
' deletes the two devamsizlik tables there with SQL. Then, for each grid that has rows, it opens a
' recordset on the matching table and appends one record per grid row. The first Kurum grid row
' goes through an adapter call instead of a recordset. A single Field array is rebound to each
' table's columns in turn, so a slot only means something inside the block that just bound it, and
' the step order is fixed: clear, open, delete, append, close, report and close the form.
Imports System.Data.OleDb
Imports System.Management
Imports System.IO.File
Imports System.IO.Compression
Imports DAO
Imports System.Runtime.InteropServices.Marshal
Imports System.Drawing.Color

Partial Public Class Form18

    ''' <summary>
    ''' Runs the whole transfer synchronously on the UI thread, and writes nothing unless
    ''' DataGridView1 has rows and the user answers Yes. Only DataGridView1 gates the run; every
    ''' other grid is checked in its own block, and an empty one simply skips its table. DAO commits
    ''' each rs.Update on its own, so if a later block throws, the records already appended stay in
    ''' the file. The exception then leaves through the Finally, which closes the database, and the
    ''' success message never appears.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        '-------------------------------------------------------
        'hic veri yoksa acıklamada belirtİlen adımları okusun.
        '-----------------------------------------------------
        If DataGridView1.Rows.Count = 0 Then
            ' The message points the user to the steps described beside the grid; no data has been
            ' touched yet at this point.
            MsgBox("          Eski Veritabaninizdan Alinmis Hicbir Ogretmen Yok. Lutfen " _
            + "Yandaki Aciklamada Anlatilan Adimlari Izleyiniz.", , "Veri Yok")
            ' Exits before any adapter call or file access, so with zero rows in DataGridView1 the
            ' current data stays exactly as it was.
            Exit Sub
        End If

        ' A YesNo MsgBox returns only Yes or No, and only No stops the run. The prompt's warning
        ' matches the order used below: the adapter calls run before any record is appended, so
        ' the user is asked before that step and not after it.
        If MsgBox("          Listede Gorulen ve Eski Veritabaninizdan Alinan Ogretmenler, Yeni Versiyonunuza Kaydedilecektir." + vbCr + vbCr + _
                  "DIKKAT : Eski Versiyonunuzdaki Bilgiler Alinmadan Once (Varsa) Yeni Versiyonunuza Kayitli Tum Bilgiler Silinecektir.!" + vbCr + vbCr + _
                  "          Devam Edip Aktarma Islemini Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = vbNo Then
            ' Leaving here also happens before the wait panel is shown, so the panel never flashes
            ' on a cancelled run.
            Exit Sub
        End If
        ' The wait panel stays visible for the whole transfer and is hidden again only after every
        ' block has succeeded.
        ExcelBekle.Visible = True
        ' Refresh paints the panel immediately; without it the panel would only appear once the UI
        ' thread is free, because the calls that follow block it until the first DoEvents.
        ExcelBekle.Refresh()
        ' These fifteen adapter calls run one after another, each on its own connection, before
        ' veriler.MDB is opened. If one throws, the calls before it have already run and the file
        ' is never touched. The devamsizlik tables are not in this list; they are emptied through
        ' SQL on the DAO connection further down.
        OgretmenlerTableAdapter.TumunuSil()
        Ek_ders_bilgileriTableAdapter.TumunuSil()
        Planlama_KalemleriTableAdapter1.TumunuSil()
        Ders_programlariTableAdapter1.Tumunu_Sil()
        Ders_programlari_detayTableAdapter1.Tumunu_Sil()
        Dyk_programlariTableAdapter1.Tumunu_Sil()
        Dyk_programlari_detayTableAdapter1.Tumunu_Sil()
        ' The Yedek2 adapters are called in the same order as their blocks appear later:
        ' ana_tablo, bilgi, dgv6, dgv7, isleme_kapali_satirlar, tatil.
        Yedek2_ana_tabloTableAdapter1.Tumunu_Sil()
        Yedek2_bilgiTableAdapter1.Tumunu_Sil()
        Yedek2_dgv6TableAdapter1.Tumunu_Sil()
        Yedek2_dgv7TableAdapter1.Tumunu_Sil()
        Yedek2_isleme_kapali_satirlarTableAdapter1.Tumunu_Sil()
        Yedek2_tatilTableAdapter1.Tumunu_Sil()
        Acik_lise_programiTableAdapter1.Tumunu_Sil()
        Acik_lise_programi_detayTableAdapter1.Tumunu_Sil()

        ' The path comes from the process's current directory, not from the executable's folder,
        ' so the file opened depends on that directory at click time; with a current directory of
        ' D:\App the target is D:\App\veriler.MDB.
        Dim yol As String = My.Computer.FileSystem.CurrentDirectory & "\veriler.MDB"
        ' Holds DAO Field objects bound to whichever recordset is currently open. Each block
        ' rebinds only the slots it uses and writes only those slots, so leftover slots from an
        ' earlier table are never read.
        Dim fld() As DAO.Field
        ' tarih and tarih2 receive grid cell values so the values are converted to Date before
        ' being stored. A DBNull or unparseable text cell fails that conversion with an
        ' InvalidCastException, and an empty Nothing cell becomes the default Date value.
        Dim tarih As Date
        Dim tarih2 As Date

        Dim DB As DAO.Database
        Dim dbE As DAO.DBEngine
        ' Reassigned at the start of every table block; from then on AddNew and Update act on that
        ' block's table only.
        Dim rs As Recordset

        ' Each table block has its own counter from this list, for example i for ek_ders_bilgileri
        ' and y for acik_lise_programi_detay. They do not share state; each For loop starts its
        ' counter at 0.
        Dim i, j, k, l, m, n, o, p, q, r, s, t, u, v, w, x, y As Integer
        ' If the DAO engine cannot open the file, the import stops here, after the tables above
        ' were already emptied.
        Dim dbID As New System.Guid("00000100-0000-0010-8000-00AA006D2EA4")
        ' The engine is created fresh on each click; DB and every recordset opened from it write
        ' into the same veriler.MDB file.
        dbE = New DAO.DBEngine
        DB = dbE.OpenDatabase(yol)
        ' The Try has only a Finally, so errors are not caught here. Once the file is open, the
        ' Finally makes sure DB.Close runs on both success and failure.
        Try
        ' The detail table is emptied before devamsizlik. Its devamsizlik_kayit_no column matches
        ' devamsizlik's kayit_no, so the parent table is cleared last. Both tables are refilled
        ' from their grids near the end of the handler.
        DB.Execute("DELETE FROM devamsizlik_detay")
        DB.Execute("DELETE FROM devamsizlik")

        ' 61 slots (0 to 60) cover the widest table here, yedek2_ana_tablo, which binds slots 0
        ' through 50, that is 51 fields. A table needing more than 61 columns would index past the
        ' array and throw.
        ReDim fld(60)
        ' Only row 0 of the Kurum grid is used, and this is the one block that writes through a
        ' table adapter instead of the DAO recordset. If the grid is empty, the adapter is not
        ' called at all.
        If KurumDataGridView.Rows.Count > 0 Then
            ' Cells 0 to 29 are trimmed and passed in order as the first 30 arguments, followed by
            ' five fixed 5 values that do not depend on the grid. Trim on an Object cell goes
            ' through VB's string conversion first, so the argument order must match the grid's
            ' column order exactly.
            KurumTableAdapter.bilgi_guncelle(Trim(KurumDataGridView.Rows(0).Cells(0).Value),
                        Trim(KurumDataGridView.Rows(0).Cells(1).Value), Trim(KurumDataGridView.Rows(0).Cells(2).Value),
                        Trim(KurumDataGridView.Rows(0).Cells(3).Value), Trim(KurumDataGridView.Rows(0).Cells(4).Value),
                        Trim(KurumDataGridView.Rows(0).Cells(5).Value), Trim(KurumDataGridView.Rows(0).Cells(6).Value),
                        Trim(KurumDataGridView.Rows(0).Cells(7).Value), Trim(KurumDataGridView.Rows(0).Cells(8).Value),
                        Trim(KurumDataGridView.Rows(0).Cells(9).Value), Trim(KurumDataGridView.Rows(0).Cells(10).Value),
                        Trim(KurumDataGridView.Rows(0).Cells(11).Value), Trim(KurumDataGridView.Rows(0).Cells(12).Value),
                        Trim(KurumDataGridView.Rows(0).Cells(13).Value), Trim(KurumDataGridView.Rows(0).Cells(14).Value),
                        Trim(KurumDataGridView.Rows(0).Cells(15).Value), Trim(KurumDataGridView.Rows(0).Cells(16).Value),
                        Trim(KurumDataGridView.Rows(0).Cells(17).Value), Trim(KurumDataGridView.Rows(0).Cells(18).Value),
                        Trim(KurumDataGridView.Rows(0).Cells(19).Value), Trim(KurumDataGridView.Rows(0).Cells(20).Value),
                        Trim(KurumDataGridView.Rows(0).Cells(21).Value), Trim(KurumDataGridView.Rows(0).Cells(22).Value),
                        Trim(KurumDataGridView.Rows(0).Cells(23).Value), Trim(KurumDataGridView.Rows(0).Cells(24).Value),
                        Trim(KurumDataGridView.Rows(0).Cells(25).Value), Trim(KurumDataGridView.Rows(0).Cells(26).Value),
                        Trim(KurumDataGridView.Rows(0).Cells(27).Value), Trim(KurumDataGridView.Rows(0).Cells(28).Value),
                        Trim(KurumDataGridView.Rows(0).Cells(29).Value), 5, 5, 5, 5, 5)
        End If

        '********************************
        'ek ders kodları tablosu 
        '********************************
        If Ek_ders_bilgileriDataGridView.Rows.Count > 0 Then
            ' Opening a recordset by table name on a local table gives an updatable table-type
            ' recordset, on which AddNew and Update append rows. Every block below repeats this
            ' pattern with a different table.
            rs = DB.OpenRecordset("ek_ders_bilgileri")
            ' Fields are looked up by name once per block, and the same Field objects are reused
            ' for every row. After AddNew, setting .Value writes into the new record's edit
            ' buffer.
            fld(0) = rs.Fields("ogretmen_kodu")
            fld(1) = rs.Fields("ek_ders_kodu")
            fld(2) = rs.Fields("ek_ders_adi")
            ' One record per grid row: with 3 rows, i runs 0, 1 and 2, and three AddNew/Update
            ' pairs are made.
            For i = 0 To Ek_ders_bilgileriDataGridView.Rows.Count - 1
                ' AddNew starts an empty record buffer. The field assignments that follow fill it,
                ' and nothing reaches the table until Update.
                rs.AddNew()
                fld(0).Value = Trim(Ek_ders_bilgileriDataGridView.Rows(i).Cells(0).Value)
                fld(1).Value = Trim(Ek_ders_bilgileriDataGridView.Rows(i).Cells(1).Value)
                fld(2).Value = Trim(Ek_ders_bilgileriDataGridView.Rows(i).Cells(2).Value)
                ' Update saves the buffered record. If it were skipped, the next AddNew or the
                ' next table's recordset would discard the pending values.
                rs.Update()
            Next
        End If
        ' DoEvents lets queued window messages run so the wait panel repaints between tables. It
        ' also lets other queued input on the form be handled during the transfer.
        Application.DoEvents()


        '******************************
        'ogretmenler tablosu 
        '******************************
        If OgretmenlerDataGridView.Rows.Count > 0 Then
            ' Binds fourteen fields to slots 0 to 13, in the same positional order as grid cells 0
            ' to 13, although cells 11 and 13 are not read below.
            rs = DB.OpenRecordset("ogretmenler")
            fld(0) = rs.Fields("ogretmen_kodu")
            fld(1) = rs.Fields("adi")
            fld(2) = rs.Fields("bransi")
            fld(3) = rs.Fields("unvan_kodu")
            fld(4) = rs.Fields("unvan_adi")
            fld(5) = rs.Fields("tc_no")
            fld(6) = rs.Fields("saymanlik_no")
            fld(7) = rs.Fields("maas_karsiligi")
            fld(8) = rs.Fields("planlama")
            fld(9) = rs.Fields("rehberlik")
            fld(10) = rs.Fields("ders_ucretli")
            fld(11) = rs.Fields("kulup")
            fld(12) = rs.Fields("yuksek_lisans")
            fld(13) = rs.Fields("rehberlik_kulup_isle")
            For j = 0 To OgretmenlerDataGridView.Rows.Count - 1
                rs.AddNew()
                ' Convert.ToString turns a DBNull or Nothing cell into an empty string before
                ' Trim, so an empty grid cell is stored as an empty string instead of raising a
                ' conversion error.
                fld(0).Value = Trim(Convert.ToString(OgretmenlerDataGridView.Rows(j).Cells(0).Value))
                fld(1).Value = Trim(Convert.ToString(OgretmenlerDataGridView.Rows(j).Cells(1).Value))
                fld(2).Value = Trim(Convert.ToString(OgretmenlerDataGridView.Rows(j).Cells(2).Value))
                fld(3).Value = Trim(Convert.ToString(OgretmenlerDataGridView.Rows(j).Cells(3).Value))
                fld(4).Value = Trim(Convert.ToString(OgretmenlerDataGridView.Rows(j).Cells(4).Value))
                fld(5).Value = Trim(Convert.ToString(OgretmenlerDataGridView.Rows(j).Cells(5).Value))
                fld(6).Value = Trim(Convert.ToString(OgretmenlerDataGridView.Rows(j).Cells(6).Value))
                ' Cells 7 and 8 skip Convert.ToString and go straight to Trim, so they rely on
                ' VB's implicit string conversion rather than the Convert path used for the other
                ' text cells.
                fld(7).Value = Trim(OgretmenlerDataGridView.Rows(j).Cells(7).Value)
                fld(8).Value = Trim(OgretmenlerDataGridView.Rows(j).Cells(8).Value)
                fld(9).Value = Trim(Convert.ToString(OgretmenlerDataGridView.Rows(j).Cells(9).Value))
                fld(10).Value = Trim(Convert.ToString(OgretmenlerDataGridView.Rows(j).Cells(10).Value))
                ' kulup is always written as the literal "yok", and grid cell 11 is never read, so
                ' whatever that column holds in the grid is not carried over.
                fld(11).Value = "yok"
                fld(12).Value = Trim(Convert.ToString(OgretmenlerDataGridView.Rows(j).Cells(12).Value))
                ' rehberlik_kulup_isle is always "E", whatever grid cell 13 contains; that cell is
                ' not read.
                fld(13).Value = "E"
                rs.Update()
            Next
        End If
        Application.DoEvents()

        '*****************************
        'Planlama kalemleri 
        '*****************************
        If Planlama_KalemleriDataGridView.Rows.Count > 0 Then
            ' Two fields, filled from trimmed cells 0 and 1; Trim here works on the raw Object
            ' cell, like the ek_ders_bilgileri block.
            rs = DB.OpenRecordset("Planlama_Kalemleri")
            fld(0) = rs.Fields("ek_ders_kodu")
            fld(1) = rs.Fields("ek_ders_adi")
            For k = 0 To Planlama_KalemleriDataGridView.Rows.Count - 1
                rs.AddNew()
                fld(0).Value = Trim(Planlama_KalemleriDataGridView.Rows(k).Cells(0).Value)
                fld(1).Value = Trim(Planlama_KalemleriDataGridView.Rows(k).Cells(1).Value)
                rs.Update()
            Next
        End If
        Application.DoEvents()



        '*****************************
        'ders programları                           
        '*****************************
        If Ders_programlariDataGridView.Rows.Count > 0 Then
            ' From here on, non-date cells are copied as they are, with no Trim or
            ' Convert.ToString, so each cell's own value type is handed to DAO for the column.
            rs = DB.OpenRecordset("ders_programlari")
            fld(0) = rs.Fields("program_kodu")
            fld(1) = rs.Fields("baslangic_tarihi")
            fld(2) = rs.Fields("bitis_tarihi")
            For l = 0 To Ders_programlariDataGridView.Rows.Count - 1
                rs.AddNew()
                ' Both date cells are converted through tarih and tarih2 before being stored, so a
                ' text cell is parsed with the current culture's date format. A failure throws and
                ' ends the run in the Finally.
                tarih = Ders_programlariDataGridView.Rows(l).Cells(1).Value
                tarih2 = Ders_programlariDataGridView.Rows(l).Cells(2).Value
                fld(0).Value = Ders_programlariDataGridView.Rows(l).Cells(0).Value
                fld(1).Value = tarih
                fld(2).Value = tarih2
                rs.Update()
            Next
        End If
        Application.DoEvents()


        '*****************************
        'ders programları detay
        '*****************************
        If Ders_programlari_detayDataGridView.Rows.Count > 0 Then
            ' Ten fields, including rehberlik_gunu. Cell n is stored in fld(n), so the grid's
            ' column order must match this binding order, and the grid needs at least 10 columns
            ' or Cells(9) throws.
            rs = DB.OpenRecordset("ders_programlari_detay")
            fld(0) = rs.Fields("program_kodu")
            fld(1) = rs.Fields("ogretmen_kodu")
            fld(2) = rs.Fields("pazartesi")
            fld(3) = rs.Fields("sali")
            fld(4) = rs.Fields("carsamba")
            fld(5) = rs.Fields("persembe")
            fld(6) = rs.Fields("cuma")
            fld(7) = rs.Fields("cumartesi")
            fld(8) = rs.Fields("pazar")
            fld(9) = rs.Fields("rehberlik_gunu")
            ' Each grid row becomes one detail record. program_kodu and ogretmen_kodu are copied
            ' as they are, with no lookup against the tables written earlier.
            For m = 0 To Ders_programlari_detayDataGridView.Rows.Count - 1
                rs.AddNew()
                fld(0).Value = Ders_programlari_detayDataGridView.Rows(m).Cells(0).Value
                fld(1).Value = Ders_programlari_detayDataGridView.Rows(m).Cells(1).Value
                fld(2).Value = Ders_programlari_detayDataGridView.Rows(m).Cells(2).Value
                fld(3).Value = Ders_programlari_detayDataGridView.Rows(m).Cells(3).Value
                fld(4).Value = Ders_programlari_detayDataGridView.Rows(m).Cells(4).Value
                fld(5).Value = Ders_programlari_detayDataGridView.Rows(m).Cells(5).Value
                fld(6).Value = Ders_programlari_detayDataGridView.Rows(m).Cells(6).Value
                fld(7).Value = Ders_programlari_detayDataGridView.Rows(m).Cells(7).Value
                fld(8).Value = Ders_programlari_detayDataGridView.Rows(m).Cells(8).Value
                fld(9).Value = Ders_programlari_detayDataGridView.Rows(m).Cells(9).Value
                rs.Update()
            Next
        End If
        Application.DoEvents()

        '*******************************
        'dyk programlari
        '******************************
        If Dyk_programlariDataGridView.Rows.Count > 0 Then
            ' Same shape as the ders_programlari block: a code in cell 0 and two dates in cells 1
            ' and 2, converted through tarih and tarih2.
            rs = DB.OpenRecordset("dyk_programlari")
            fld(0) = rs.Fields("program_kodu")
            fld(1) = rs.Fields("baslangic_tarihi")
            fld(2) = rs.Fields("bitis_tarihi")
            For n = 0 To Dyk_programlariDataGridView.Rows.Count - 1
                rs.AddNew()
                tarih = Dyk_programlariDataGridView.Rows(n).Cells(1).Value
                tarih2 = Dyk_programlariDataGridView.Rows(n).Cells(2).Value
                fld(0).Value = Dyk_programlariDataGridView.Rows(n).Cells(0).Value
                fld(1).Value = tarih
                fld(2).Value = tarih2
                rs.Update()
            Next
        End If
        '******************************
        'dyk programlari detay
        '*****************************
        If Dyk_programlari_detayDataGridView.Rows.Count > 0 Then
            ' Binds nine fields, with no rehberlik_gunu column. Slot 9 still refers to the
            ' previous detail table's field, but this block never writes it.
            rs = DB.OpenRecordset("dyk_programlari_detay")
            fld(0) = rs.Fields("program_kodu")
            fld(1) = rs.Fields("ogretmen_kodu")
            fld(2) = rs.Fields("pazartesi")
            fld(3) = rs.Fields("sali")
            fld(4) = rs.Fields("carsamba")
            fld(5) = rs.Fields("persembe")
            fld(6) = rs.Fields("cuma")
            fld(7) = rs.Fields("cumartesi")
            fld(8) = rs.Fields("pazar")
            For o = 0 To Dyk_programlari_detayDataGridView.Rows.Count - 1
                rs.AddNew()
                fld(0).Value = Dyk_programlari_detayDataGridView.Rows(o).Cells(0).Value
                fld(1).Value = Dyk_programlari_detayDataGridView.Rows(o).Cells(1).Value
                fld(2).Value = Dyk_programlari_detayDataGridView.Rows(o).Cells(2).Value
                fld(3).Value = Dyk_programlari_detayDataGridView.Rows(o).Cells(3).Value
                fld(4).Value = Dyk_programlari_detayDataGridView.Rows(o).Cells(4).Value
                fld(5).Value = Dyk_programlari_detayDataGridView.Rows(o).Cells(5).Value
                fld(6).Value = Dyk_programlari_detayDataGridView.Rows(o).Cells(6).Value
                fld(7).Value = Dyk_programlari_detayDataGridView.Rows(o).Cells(7).Value
                fld(8).Value = Dyk_programlari_detayDataGridView.Rows(o).Cells(8).Value
                rs.Update()
            Next
        End If
        ' One DoEvents covers both dyk blocks; the panel can only repaint once the detail rows are
        ' appended.
        Application.DoEvents()
        '******************************
        'yedek2_ana_tablo
        '*****************************
        If Yedek2_ana_tabloDataGridView.Rows.Count > 0 Then
            ' Fifty-one fields: yedek_no, sut01 to sut49 and satir_no, bound to slots 0 to 50.
            ' This is the widest binding in the handler, which is why fld was sized to 60.
            rs = DB.OpenRecordset("yedek2_ana_tablo")
            fld(0) = rs.Fields("yedek_no")
            fld(1) = rs.Fields("sut01")
            fld(2) = rs.Fields("sut02")
            fld(3) = rs.Fields("sut03")
            fld(4) = rs.Fields("sut04")
            fld(5) = rs.Fields("sut05")
            fld(6) = rs.Fields("sut06")
            fld(7) = rs.Fields("sut07")
            fld(8) = rs.Fields("sut08")
            fld(9) = rs.Fields("sut09")
            fld(10) = rs.Fields("sut10")
            fld(11) = rs.Fields("sut11")
            fld(12) = rs.Fields("sut12")
            fld(13) = rs.Fields("sut13")
            fld(14) = rs.Fields("sut14")
            fld(15) = rs.Fields("sut15")
            fld(16) = rs.Fields("sut16")
            fld(17) = rs.Fields("sut17")
            fld(18) = rs.Fields("sut18")
            fld(19) = rs.Fields("sut19")
            fld(20) = rs.Fields("sut20")
            fld(21) = rs.Fields("sut21")
            fld(22) = rs.Fields("sut22")
            fld(23) = rs.Fields("sut23")
            fld(24) = rs.Fields("sut24")
            fld(25) = rs.Fields("sut25")
            fld(26) = rs.Fields("sut26")
            fld(27) = rs.Fields("sut27")
            fld(28) = rs.Fields("sut28")
            fld(29) = rs.Fields("sut29")
            fld(30) = rs.Fields("sut30")
            fld(31) = rs.Fields("sut31")
            fld(32) = rs.Fields("sut32")
            fld(33) = rs.Fields("sut33")
            fld(34) = rs.Fields("sut34")
            fld(35) = rs.Fields("sut35")
            fld(36) = rs.Fields("sut36")
            fld(37) = rs.Fields("sut37")
            fld(38) = rs.Fields("sut38")
            fld(39) = rs.Fields("sut39")
            fld(40) = rs.Fields("sut40")
            fld(41) = rs.Fields("sut41")
            fld(42) = rs.Fields("sut42")
            fld(43) = rs.Fields("sut43")
            fld(44) = rs.Fields("sut44")
            fld(45) = rs.Fields("sut45")
            fld(46) = rs.Fields("sut46")
            fld(47) = rs.Fields("sut47")
            fld(48) = rs.Fields("sut48")
            fld(49) = rs.Fields("sut49")
            fld(50) = rs.Fields("satir_no")

            ' Grid cells 0 to 50 map one-to-one onto the slots. For example, 10 grid rows give 10
            ' records with 51 field writes each, 510 assignments. A grid with fewer than 51
            ' columns throws at the first missing index.
            For p = 0 To Yedek2_ana_tabloDataGridView.Rows.Count - 1
                rs.AddNew()
                fld(0).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(0).Value
                fld(1).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(1).Value
                fld(2).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(2).Value
                fld(3).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(3).Value
                fld(4).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(4).Value
                fld(5).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(5).Value
                fld(6).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(6).Value
                fld(7).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(7).Value
                fld(8).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(8).Value
                fld(9).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(9).Value
                fld(10).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(10).Value
                fld(11).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(11).Value
                fld(12).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(12).Value
                fld(13).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(13).Value
                fld(14).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(14).Value
                fld(15).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(15).Value
                fld(16).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(16).Value
                fld(17).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(17).Value
                fld(18).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(18).Value
                fld(19).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(19).Value
                fld(20).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(20).Value
                fld(21).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(21).Value
                fld(22).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(22).Value
                fld(23).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(23).Value
                fld(24).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(24).Value
                fld(25).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(25).Value
                fld(26).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(26).Value
                fld(27).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(27).Value
                fld(28).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(28).Value
                fld(29).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(29).Value
                fld(30).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(30).Value
                fld(31).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(31).Value
                fld(32).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(32).Value
                fld(33).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(33).Value
                fld(34).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(34).Value
                fld(35).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(35).Value
                fld(36).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(36).Value
                fld(37).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(37).Value
                fld(38).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(38).Value
                fld(39).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(39).Value
                fld(40).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(40).Value
                fld(41).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(41).Value
                fld(42).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(42).Value
                fld(43).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(43).Value
                fld(44).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(44).Value
                fld(45).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(45).Value
                fld(46).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(46).Value
                fld(47).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(47).Value
                fld(48).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(48).Value
                fld(49).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(49).Value
                fld(50).Value = Yedek2_ana_tabloDataGridView.Rows(p).Cells(50).Value
                rs.Update()
            Next
        End If
        Application.DoEvents()
        '*****************************
        'yedek2_bilgi
        '*****************************
        If Yedek2_bilgiDataGridView.Rows.Count > 0 Then
            ' Six fields; cells 2 and 3 hold the dates for picker_baslangic and picker_bitis,
            ' while the other four cells are copied as they are.
            rs = DB.OpenRecordset("yedek2_bilgi")
            fld(0) = rs.Fields("yedek_no")
            fld(1) = rs.Fields("yedek_adi")
            fld(2) = rs.Fields("picker_baslangic")
            fld(3) = rs.Fields("picker_bitis")
            fld(4) = rs.Fields("ogretmen_sayisi")
            fld(5) = rs.Fields("ogretmenin_turu")
            For q = 0 To Yedek2_bilgiDataGridView.Rows.Count - 1
                rs.AddNew()
                ' The date cells here are 2 and 3, not 1 and 2 as in the program tables, so tarih
                ' and tarih2 read different column positions in this block.
                tarih = Yedek2_bilgiDataGridView.Rows(q).Cells(2).Value
                tarih2 = Yedek2_bilgiDataGridView.Rows(q).Cells(3).Value
                fld(0).Value = Yedek2_bilgiDataGridView.Rows(q).Cells(0).Value
                fld(1).Value = Yedek2_bilgiDataGridView.Rows(q).Cells(1).Value
                fld(2).Value = tarih
                fld(3).Value = tarih2
                fld(4).Value = Yedek2_bilgiDataGridView.Rows(q).Cells(4).Value
                fld(5).Value = Yedek2_bilgiDataGridView.Rows(q).Cells(5).Value
                rs.Update()
            Next
        End If
        Application.DoEvents()
        '******************************
        'yedek2_dgv6
        '*******************************
        If Yedek2_dgv6DataGridView.Rows.Count > 0 Then
            ' Sixteen fields: yedek_no, sut01 to sut14 and Satir_no. Jet field names are not
            ' case-sensitive, so "Satir_no" resolves to the same column as a lowercase spelling
            ' would.
            rs = DB.OpenRecordset("yedek2_dgv6")
            fld(0) = rs.Fields("yedek_no")
            fld(1) = rs.Fields("sut01")
            fld(2) = rs.Fields("sut02")
            fld(3) = rs.Fields("sut03")
            fld(4) = rs.Fields("sut04")
            fld(5) = rs.Fields("sut05")
            fld(6) = rs.Fields("sut06")
            fld(7) = rs.Fields("sut07")
            fld(8) = rs.Fields("sut08")
            fld(9) = rs.Fields("sut09")
            fld(10) = rs.Fields("sut10")
            fld(11) = rs.Fields("sut11")
            fld(12) = rs.Fields("sut12")
            fld(13) = rs.Fields("sut13")
            fld(14) = rs.Fields("sut14")
            fld(15) = rs.Fields("Satir_no")
            ' Cells 0 to 15 go to slots 0 to 15 in order, so Satir_no comes from cell 15.
            For r = 0 To Yedek2_dgv6DataGridView.Rows.Count - 1
                rs.AddNew()
                fld(0).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(0).Value
                fld(1).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(1).Value
                fld(2).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(2).Value
                fld(3).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(3).Value
                fld(4).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(4).Value
                fld(5).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(5).Value
                fld(6).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(6).Value
                fld(7).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(7).Value
                fld(8).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(8).Value
                fld(9).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(9).Value
                fld(10).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(10).Value
                fld(11).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(11).Value
                fld(12).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(12).Value
                fld(13).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(13).Value
                fld(14).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(14).Value
                fld(15).Value = Yedek2_dgv6DataGridView.Rows(r).Cells(15).Value
                rs.Update()
            Next
        End If
        Application.DoEvents()
        '*******************************
        'yedek2_dgv7
        '*******************************
        If Yedek2_dgv7DataGridView.Rows.Count > 0 Then
            ' Four fields; Satir_no comes from cell 3.
            rs = DB.OpenRecordset("yedek2_dgv7")
            fld(0) = rs.Fields("yedek_no")
            fld(1) = rs.Fields("sut01")
            fld(2) = rs.Fields("sut02")
            fld(3) = rs.Fields("Satir_no")
            For s = 0 To Yedek2_dgv7DataGridView.Rows.Count - 1
                rs.AddNew()
                fld(0).Value = Yedek2_dgv7DataGridView.Rows(s).Cells(0).Value
                fld(1).Value = Yedek2_dgv7DataGridView.Rows(s).Cells(1).Value
                fld(2).Value = Yedek2_dgv7DataGridView.Rows(s).Cells(2).Value
                fld(3).Value = Yedek2_dgv7DataGridView.Rows(s).Cells(3).Value
                rs.Update()
            Next
        End If
        Application.DoEvents()
        '******************************
        'yedek2_isleme_kapali_satirlar
        '*******************************
        If Yedek2_isleme_kapali_satirlarDataGridView.Rows.Count > 0 Then
            ' Two fields only: yedek_no and satir_no from cells 0 and 1.
            rs = DB.OpenRecordset("yedek2_isleme_kapali_satirlar")
            fld(0) = rs.Fields("yedek_no")
            fld(1) = rs.Fields("satir_no")
            For t = 0 To Yedek2_isleme_kapali_satirlarDataGridView.Rows.Count - 1
                rs.AddNew()
                fld(0).Value = Yedek2_isleme_kapali_satirlarDataGridView.Rows(t).Cells(0).Value
                fld(1).Value = Yedek2_isleme_kapali_satirlarDataGridView.Rows(t).Cells(1).Value
                rs.Update()
            Next
        End If
        Application.DoEvents()

        '******************************
        'yedek2_tatil
        '*******************************
        If Yedek2_tatilDataGridView.Rows.Count > 0 Then
            ' Forty-six fields: yedek_no and sut01 to sut45, with no satir_no column. Slots 46 to
            ' 50 still refer to the yedek2_ana_tablo or dgv6 fields, but this block never writes
            ' them.
            rs = DB.OpenRecordset("yedek2_tatil")
            fld(0) = rs.Fields("yedek_no")
            fld(1) = rs.Fields("sut01")
            fld(2) = rs.Fields("sut02")
            fld(3) = rs.Fields("sut03")
            fld(4) = rs.Fields("sut04")
            fld(5) = rs.Fields("sut05")
            fld(6) = rs.Fields("sut06")
            fld(7) = rs.Fields("sut07")
            fld(8) = rs.Fields("sut08")
            fld(9) = rs.Fields("sut09")
            fld(10) = rs.Fields("sut10")
            fld(11) = rs.Fields("sut11")
            fld(12) = rs.Fields("sut12")
            fld(13) = rs.Fields("sut13")
            fld(14) = rs.Fields("sut14")
            fld(15) = rs.Fields("sut15")
            fld(16) = rs.Fields("sut16")
            fld(17) = rs.Fields("sut17")
            fld(18) = rs.Fields("sut18")
            fld(19) = rs.Fields("sut19")
            fld(20) = rs.Fields("sut20")
            fld(21) = rs.Fields("sut21")
            fld(22) = rs.Fields("sut22")
            fld(23) = rs.Fields("sut23")
            fld(24) = rs.Fields("sut24")
            fld(25) = rs.Fields("sut25")
            fld(26) = rs.Fields("sut26")
            fld(27) = rs.Fields("sut27")
            fld(28) = rs.Fields("sut28")
            fld(29) = rs.Fields("sut29")
            fld(30) = rs.Fields("sut30")
            fld(31) = rs.Fields("sut31")
            fld(32) = rs.Fields("sut32")
            fld(33) = rs.Fields("sut33")
            fld(34) = rs.Fields("sut34")
            fld(35) = rs.Fields("sut35")
            fld(36) = rs.Fields("sut36")
            fld(37) = rs.Fields("sut37")
            fld(38) = rs.Fields("sut38")
            fld(39) = rs.Fields("sut39")
            fld(40) = rs.Fields("sut40")
            fld(41) = rs.Fields("sut41")
            fld(42) = rs.Fields("sut42")
            fld(43) = rs.Fields("sut43")
            fld(44) = rs.Fields("sut44")
            fld(45) = rs.Fields("sut45")
            ' Cells 0 to 45 map positionally onto slots 0 to 45, so the grid needs at least 46
            ' columns.
            For u = 0 To Yedek2_tatilDataGridView.Rows.Count - 1
                rs.AddNew()
                fld(0).Value = Yedek2_tatilDataGridView.Rows(u).Cells(0).Value
                fld(1).Value = Yedek2_tatilDataGridView.Rows(u).Cells(1).Value
                fld(2).Value = Yedek2_tatilDataGridView.Rows(u).Cells(2).Value
                fld(3).Value = Yedek2_tatilDataGridView.Rows(u).Cells(3).Value
                fld(4).Value = Yedek2_tatilDataGridView.Rows(u).Cells(4).Value
                fld(5).Value = Yedek2_tatilDataGridView.Rows(u).Cells(5).Value
                fld(6).Value = Yedek2_tatilDataGridView.Rows(u).Cells(6).Value
                fld(7).Value = Yedek2_tatilDataGridView.Rows(u).Cells(7).Value
                fld(8).Value = Yedek2_tatilDataGridView.Rows(u).Cells(8).Value
                fld(9).Value = Yedek2_tatilDataGridView.Rows(u).Cells(9).Value
                fld(10).Value = Yedek2_tatilDataGridView.Rows(u).Cells(10).Value
                fld(11).Value = Yedek2_tatilDataGridView.Rows(u).Cells(11).Value
                fld(12).Value = Yedek2_tatilDataGridView.Rows(u).Cells(12).Value
                fld(13).Value = Yedek2_tatilDataGridView.Rows(u).Cells(13).Value
                fld(14).Value = Yedek2_tatilDataGridView.Rows(u).Cells(14).Value
                fld(15).Value = Yedek2_tatilDataGridView.Rows(u).Cells(15).Value
                fld(16).Value = Yedek2_tatilDataGridView.Rows(u).Cells(16).Value
                fld(17).Value = Yedek2_tatilDataGridView.Rows(u).Cells(17).Value
                fld(18).Value = Yedek2_tatilDataGridView.Rows(u).Cells(18).Value
                fld(19).Value = Yedek2_tatilDataGridView.Rows(u).Cells(19).Value
                fld(20).Value = Yedek2_tatilDataGridView.Rows(u).Cells(20).Value
                fld(21).Value = Yedek2_tatilDataGridView.Rows(u).Cells(21).Value
                fld(22).Value = Yedek2_tatilDataGridView.Rows(u).Cells(22).Value
                fld(23).Value = Yedek2_tatilDataGridView.Rows(u).Cells(23).Value
                fld(24).Value = Yedek2_tatilDataGridView.Rows(u).Cells(24).Value
                fld(25).Value = Yedek2_tatilDataGridView.Rows(u).Cells(25).Value
                fld(26).Value = Yedek2_tatilDataGridView.Rows(u).Cells(26).Value
                fld(27).Value = Yedek2_tatilDataGridView.Rows(u).Cells(27).Value
                fld(28).Value = Yedek2_tatilDataGridView.Rows(u).Cells(28).Value
                fld(29).Value = Yedek2_tatilDataGridView.Rows(u).Cells(29).Value
                fld(30).Value = Yedek2_tatilDataGridView.Rows(u).Cells(30).Value
                fld(31).Value = Yedek2_tatilDataGridView.Rows(u).Cells(31).Value
                fld(32).Value = Yedek2_tatilDataGridView.Rows(u).Cells(32).Value
                fld(33).Value = Yedek2_tatilDataGridView.Rows(u).Cells(33).Value
                fld(34).Value = Yedek2_tatilDataGridView.Rows(u).Cells(34).Value
                fld(35).Value = Yedek2_tatilDataGridView.Rows(u).Cells(35).Value
                fld(36).Value = Yedek2_tatilDataGridView.Rows(u).Cells(36).Value
                fld(37).Value = Yedek2_tatilDataGridView.Rows(u).Cells(37).Value
                fld(38).Value = Yedek2_tatilDataGridView.Rows(u).Cells(38).Value
                fld(39).Value = Yedek2_tatilDataGridView.Rows(u).Cells(39).Value
                fld(40).Value = Yedek2_tatilDataGridView.Rows(u).Cells(40).Value
                fld(41).Value = Yedek2_tatilDataGridView.Rows(u).Cells(41).Value
                fld(42).Value = Yedek2_tatilDataGridView.Rows(u).Cells(42).Value
                fld(43).Value = Yedek2_tatilDataGridView.Rows(u).Cells(43).Value
                fld(44).Value = Yedek2_tatilDataGridView.Rows(u).Cells(44).Value
                fld(45).Value = Yedek2_tatilDataGridView.Rows(u).Cells(45).Value
                rs.Update()
            Next
        End If
        '*******************************
        'DEVAMSİZLİK
        '*******************************
        If DevamsizlikDataGridView.Rows.Count > 0 Then
            ' Refills the devamsizlik table that was emptied with SQL at the start. kayit_no is
            ' written explicitly from cell 0, keeping the grid's record numbers instead of leaving
            ' them to the table.
            rs = DB.OpenRecordset("devamsizlik")
            fld(0) = rs.Fields("kayit_no")
            fld(1) = rs.Fields("ogretmen_no")
            fld(2) = rs.Fields("baslangic")
            fld(3) = rs.Fields("bitis")
            fld(4) = rs.Fields("turu")
            fld(5) = rs.Fields("aciklama")
            fld(6) = rs.Fields("ozur_durumu")
            For v = 0 To DevamsizlikDataGridView.Rows.Count - 1
                rs.AddNew()
                ' The start and end dates come from cells 2 and 3 and pass through the Date
                ' conversion; the other five cells are copied as they are.
                tarih = DevamsizlikDataGridView.Rows(v).Cells(2).Value
                tarih2 = DevamsizlikDataGridView.Rows(v).Cells(3).Value
                fld(0).Value = DevamsizlikDataGridView.Rows(v).Cells(0).Value
                fld(1).Value = DevamsizlikDataGridView.Rows(v).Cells(1).Value
                fld(2).Value = tarih
                fld(3).Value = tarih2
                fld(4).Value = DevamsizlikDataGridView.Rows(v).Cells(4).Value
                fld(5).Value = DevamsizlikDataGridView.Rows(v).Cells(5).Value
                fld(6).Value = DevamsizlikDataGridView.Rows(v).Cells(6).Value
                rs.Update()
            Next
        End If

        '******************************
        'devamsizlik_detay
        '*******************************
        If Devamsizlik_detayDataGridView.Rows.Count > 0 Then
            ' Refilled after devamsizlik, so each detail row's devamsizlik_kayit_no (cell 0) is
            ' written after the parent rows carrying those kayit_no values.
            rs = DB.OpenRecordset("devamsizlik_detay")
            fld(0) = rs.Fields("devamsizlik_kayit_no")
            fld(1) = rs.Fields("ogretmen_no")
            fld(2) = rs.Fields("tarih")
            fld(3) = rs.Fields("turu")
            fld(4) = rs.Fields("ozur_durumu")

            For w = 0 To Devamsizlik_detayDataGridView.Rows.Count - 1
                rs.AddNew()
                ' Only one date cell is converted here. tarih2 still holds the last value from an
                ' earlier block, but this block does not use it.
                tarih = Devamsizlik_detayDataGridView.Rows(w).Cells(2).Value
                fld(0).Value = Devamsizlik_detayDataGridView.Rows(w).Cells(0).Value
                fld(1).Value = Devamsizlik_detayDataGridView.Rows(w).Cells(1).Value
                fld(2).Value = tarih
                fld(3).Value = Devamsizlik_detayDataGridView.Rows(w).Cells(3).Value
                fld(4).Value = Devamsizlik_detayDataGridView.Rows(w).Cells(4).Value
                rs.Update()
            Next
        End If
        ' No DoEvents ran after the tatil or devamsizlik blocks, so this is the first repaint
        ' chance since yedek2_dgv7 and yedek2_isleme_kapali_satirlar.
        Application.DoEvents()

        '***********************************
        'acik_lise_programi
        '**********************************
        If Acik_lise_programiDataGridView.Rows.Count > 0 Then
            ' Same three-field shape as ders_programlari and dyk_programlari: a code plus two
            ' dates from cells 1 and 2.
            rs = DB.OpenRecordset("acik_lise_programi")
            fld(0) = rs.Fields("program_kodu")
            fld(1) = rs.Fields("baslangic_tarihi")
            fld(2) = rs.Fields("bitis_tarihi")
            For x = 0 To Acik_lise_programiDataGridView.Rows.Count - 1
                rs.AddNew()
                tarih = Acik_lise_programiDataGridView.Rows(x).Cells(1).Value
                tarih2 = Acik_lise_programiDataGridView.Rows(x).Cells(2).Value
                fld(0).Value = Acik_lise_programiDataGridView.Rows(x).Cells(0).Value
                fld(1).Value = tarih
                fld(2).Value = tarih2
                rs.Update()
            Next
        End If

        '*****************************
        'acik_lise_programi_detay
        '***************************
        If Acik_lise_programi_detayDataGridView.Rows.Count > 0 Then
            ' Nine fields, like dyk_programlari_detay, with no rehberlik_gunu. Cells 0 to 8 map to
            ' slots 0 to 8.
            rs = DB.OpenRecordset("acik_lise_programi_detay")
            fld(0) = rs.Fields("program_kodu")
            fld(1) = rs.Fields("ogretmen_kodu")
            fld(2) = rs.Fields("pazartesi")
            fld(3) = rs.Fields("sali")
            fld(4) = rs.Fields("carsamba")
            fld(5) = rs.Fields("persembe")
            fld(6) = rs.Fields("cuma")
            fld(7) = rs.Fields("cumartesi")
            fld(8) = rs.Fields("pazar")
            For y = 0 To Acik_lise_programi_detayDataGridView.Rows.Count - 1
                rs.AddNew()
                fld(0).Value = Acik_lise_programi_detayDataGridView.Rows(y).Cells(0).Value
                fld(1).Value = Acik_lise_programi_detayDataGridView.Rows(y).Cells(1).Value
                fld(2).Value = Acik_lise_programi_detayDataGridView.Rows(y).Cells(2).Value
                fld(3).Value = Acik_lise_programi_detayDataGridView.Rows(y).Cells(3).Value
                fld(4).Value = Acik_lise_programi_detayDataGridView.Rows(y).Cells(4).Value
                fld(5).Value = Acik_lise_programi_detayDataGridView.Rows(y).Cells(5).Value
                fld(6).Value = Acik_lise_programi_detayDataGridView.Rows(y).Cells(6).Value
                fld(7).Value = Acik_lise_programi_detayDataGridView.Rows(y).Cells(7).Value
                fld(8).Value = Acik_lise_programi_detayDataGridView.Rows(y).Cells(8).Value
                rs.Update()
            Next
        End If
        Finally
            ' Runs both on success and on any exception raised inside the Try. Closing the DAO
            ' Database also closes the recordsets opened from it, including the last one still
            ' held in rs.
            DB.Close()
        End Try
        ' Reached only when every block has finished, so a failed run leaves the wait panel
        ' visible and shows no success message.
        ExcelBekle.Visible = False
        ' Shown only after the file has been closed, so every appended record has already been
        ' saved when the user sees it.
        MsgBox("          Eski Veritabaninizdaki Veriler, Basariyla Alindi.!", , "Islem Basarili")
        ' The form closes right after the message, so the grids are not shown again once the
        ' transfer is done.
        Me.Close()
        ' Dispose matters when the form was opened with ShowDialog, where Close only hides it; for
        ' a modeless form, Close has already disposed it.
        Me.Dispose()
    End Sub

End Class
