''' <summary>
''' Builds an Excel timesheet of teachers' daily lesson hours for the period chosen on Form14, with
''' one coloured block per teacher. Button1_Click copies a macro-enabled template next to the
''' program and opens it in a hidden, late-bound Excel instance. It writes headers, one day column
''' per day from Form14.Gun_Sayisi, and each teacher's rows from Form14.DataGridView5 plus
''' extra-lesson rows looked up in ek_ders_bilgileri, each row ending in a SUM formula. It then adds
''' a grand total, removes the optional columns the check boxes exclude, and records layout numbers
''' on the second worksheet. Form14 must already hold its grids, pickers and day count, and the
''' kurum table needs at least one row.
''' </summary>
Public Class Form17
    ''' <summary>
    ''' Back colour that marks a day cell in Form14.DataGridView2; matching day columns are painted
    ''' yellow in the sheet.
    ''' </summary>
    Dim Renk_HS As Color = Color.FromArgb(239, 82, 82)
    ''' <summary>
    ''' Renk1 and Renk2 alternate between teacher blocks so neighbouring teachers are told apart.
    ''' </summary>
    Dim Renk1 As Color = Color.FromArgb(222, 222, 222)
    Dim Renk2 As Color = Color.FromArgb(255, 255, 255)
    ''' <summary>
    ''' Turns a 1-based number into the column letters used in formula strings, for 1 to 45;
    ''' anything else throws on the array index. The table has no "F", so from 6 upward the letter
    ''' is that of the next sheet column: 7 gives "H" (sheet column 8, the first day column) and 36
    ''' gives "AK" (sheet column 37).
    ''' </summary>
    Function Sutun_Adi_Bul(ByVal Numarasi As Integer)
        Dim sutunlar() As String = New String() {"A", "B", "C", "D", "E", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT"}

        Dim sutun_adi As String = sutunlar(Numarasi - 1)
        Return (sutun_adi)
    End Function

    ''' <summary>
    ''' Maps a total to a band: below 10 gives 0, 10–19 gives 1, 20–29 gives 2, 30 and above gives
    ''' 3; negative totals also give 0.
    ''' </summary>
    Function Planlama_Bul(ByVal Toplam As Integer)
        Dim Gercek As Integer = 0
        If Toplam >= 10 And Toplam <= 19 Then
            Gercek = 1
        End If
        If Toplam >= 20 And Toplam <= 29 Then
            Gercek = 2
        End If
        If Toplam >= 30 Then
            Gercek = 3
        End If
        Return (Gercek)
    End Function

    Private Sub Form17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the extra-lesson and institution tables; the export reads institution row 0 for
        ' the header and the signature lines.
        Me.Ek_ders_bilgileriTableAdapter.Fill(Me.VerilerDataSet.ek_ders_bilgileri)
        Me.KurumTableAdapter.Fill(Me.VerilerDataSet.kurum)
        Me.ExcelBekle.Visible = False
        ' Columns 2 and 6 are kept by default, and 3 and 5 are dropped unless the user ticks them.
        Me.CheckBox1.Checked = True
        Me.CheckBox4.Checked = True
        Me.RadioButton2.Checked = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form6.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim satir_say, toplam_satir, sutun_say, gun_say, toplam_ders, satir_say_1 As Integer
        Dim Deger_den, ogretmen_kodu, Yazisi As String
        Dim Tahakkuk_Cetveli, Sayfa1, Sayfa2 As Object
        Dim planlama_sayisi, degisken, yazilan_deger, Renk_Degistir, Ara As Integer
        Dim baslangic_tarihi As Date
        Dim baslangic_sutun As Integer
        Dim deger As Integer = 9
        Me.ExcelBekle.Text = "Excel Dosyaniz Olusturuluyor." & Chr(13) & "Lutfen Bekleyiniz..."
        Me.ExcelBekle.Visible = True
        Me.ExcelBekle.Refresh()
        Try

            ' Overwrites any earlier copy with a fresh template; if the copy fails (e.g. the old
            ' copy is open in Excel or the template is missing), the user is told and the method
            ' stops before Excel is started.
            My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory + "\Tampon\taslak.xlsm", My.Computer.FileSystem.CurrentDirectory + "\taslak.xlsm", True)
        Catch ex As Exception
            MsgBox("          Bilgisayarinizda Su Anda Tahakkuk Taslagi Icin Acilmis Olan Herhangi Bir Excel Dosyaniz Varsa Ise Tum Bu Excel Dosyalarinizi Kapatip Tekrar Deneyin. Program Ile Birlikte Gelen (taslak) Adli Excel Dosyasinin Zarar Gormemis Oldugundan Emin Olun.", , "Excel Acma Hatasi")
            Me.ExcelBekle.Visible = False
            Exit Sub
        End Try

        ' Columns 1–7 are fixed, days fill 8 to Gun_Sayisi+7, and the last column holds the row
        ' total; with 30 days this is 38.
        sutun_say = Form14.Gun_Sayisi + 8
        ' Late binding through Object means every Excel call is resolved at run time, so misspelt
        ' members fail only when reached.
        Tahakkuk_Cetveli = CreateObject("Excel.Application")
        Tahakkuk_Cetveli.Visible = False
        Sayfa1 = Tahakkuk_Cetveli.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory + "\taslak.xlsm")
        Sayfa2 = Sayfa1.Worksheets(2)
        ' Application-level Cells and Columns act on the active sheet, which is the template's
        ' first sheet after opening.
        Tahakkuk_Cetveli.Columns(sutun_say).columnwidth = 9
        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(1, 1), Tahakkuk_Cetveli.Cells(1, sutun_say)).Merge()
        Tahakkuk_Cetveli.Cells(2, 1).Value = "KURUMU : " & UCase(KurumDataGridView.Rows(0).Cells(0).Value)
        ' The period text is built as day.month of the start, a dash, then day.month.year of the
        ' end.
        Tahakkuk_Cetveli.Cells(3, 1).Value = "AIT OLDUGU AY : " & DateAndTime.Day(Form14.DateTimePicker1.Text) & "." & Month(Form14.DateTimePicker1.Text) & " - " & DateAndTime.Day(Form14.DateTimePicker2.Text) & "." & Month(Form14.DateTimePicker2.Text) & "." & Year(Form14.DateTimePicker2.Text)
        Tahakkuk_Cetveli.Cells(1, 1).Value = "ÜCRETLİ ÖĞRETMEN EK DERS PUANTAJ CETVELİ"

        Tahakkuk_Cetveli.Cells(4, 1).Value = "S.N."
        Tahakkuk_Cetveli.Cells(4, 2).Value = "T.C. KIMLIK NO"
        Tahakkuk_Cetveli.Cells(4, 2).WrapText = True
        Tahakkuk_Cetveli.Cells(4, 3).Value = "SAYMANLIK NO"
        Tahakkuk_Cetveli.Cells(4, 3).WrapText = True
        Tahakkuk_Cetveli.Cells(4, 4).Value = "ADI SOYADI"
        Tahakkuk_Cetveli.Cells(4, 4).WrapText = True
        Tahakkuk_Cetveli.Cells(4, 5).Value = "UNVANI"
        Tahakkuk_Cetveli.Cells(4, 6).Value = "BRANSI"
        Tahakkuk_Cetveli.Cells(4, 7).Value = "GÜNLÜK OKUTULAN DERS SAATLERİ"
        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(4, 7), Tahakkuk_Cetveli.Cells(4, sutun_say - 1)).Merge()
        Tahakkuk_Cetveli.Cells(6, 7).Value = "GÜNLER"
        Tahakkuk_Cetveli.Cells(6, 7).Orientation = 90
        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(6, 7), Tahakkuk_Cetveli.Cells(5, 7)).Merge()
        Tahakkuk_Cetveli.Cells(7, 7).Value = "DERS GÖR. NİTELİĞİ"
        Tahakkuk_Cetveli.Cells(7, 7).WrapText = True
        Tahakkuk_Cetveli.Cells(7, 7).VerticalAlignment = 2
        Tahakkuk_Cetveli.Cells(7, 7).horizontalAlignment = 3
        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(7, 7), Tahakkuk_Cetveli.Cells(8, 7)).Merge()


        baslangic_tarihi = Form14.DateTimePicker1.Text
        ' Day column 8 gets the start date and each following column one day later; rows 5–8 are
        ' merged and turned to vertical text.
        For gun_say = 8 To sutun_say - 1
            'Tarihler
            Tahakkuk_Cetveli.Cells(8, gun_say).Value = baslangic_tarihi.AddDays(gun_say - 8).ToLongDateString
            Tahakkuk_Cetveli.Cells(8, gun_say).Font.Size = 9
            Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(8, gun_say), Tahakkuk_Cetveli.Cells(5, gun_say)).Merge()
            Tahakkuk_Cetveli.Cells(8, gun_say).Orientation = 90
        Next


        Tahakkuk_Cetveli.Cells(8, sutun_say).Value = "Aylık Okutulan Ders Saatleri Toplamı"
        Tahakkuk_Cetveli.Cells(8, sutun_say).VerticalAlignment = 2
        Tahakkuk_Cetveli.Cells(8, sutun_say).horizontalAlignment = 3
        Tahakkuk_Cetveli.Cells(8, sutun_say).WrapText = True
        Tahakkuk_Cetveli.Cells(8, sutun_say).Font.Size = 9
        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(8, sutun_say), Tahakkuk_Cetveli.Cells(4, sutun_say)).Merge()
        Tahakkuk_Cetveli.Visible = False

        ' deger is the next free sheet row; data starts at row 9 under the headers in rows 4–8.
        satir_say = 1
        toplam_satir = Form14.DataGridView5.Rows.Count
        yazilan_deger = 1
        Renk_Degistir = 1
        Ara = 1

        ' Each grid row is one teacher; its main row carries the identity fields, and cells 3, 4,
        ' 5, 2 and 6 feed sheet columns 2 to 6 in that order.
        For planlama_sayisi = 0 To Form14.DataGridView5.Rows.Count - 1
            ogretmen_kodu = Form14.DataGridView5.Rows(planlama_sayisi).Cells(0).Value
            'Satir Sayisi
            Tahakkuk_Cetveli.Cells(deger, 1).Value = satir_say
            Tahakkuk_Cetveli.Cells(deger, 2).Value = Form14.DataGridView5.Rows(planlama_sayisi).Cells(3).Value
            Tahakkuk_Cetveli.Cells(deger, 3).Value = Form14.DataGridView5.Rows(planlama_sayisi).Cells(4).Value
            Tahakkuk_Cetveli.Cells(deger, 4).Value = Form14.DataGridView5.Rows(planlama_sayisi).Cells(5).Value
            Tahakkuk_Cetveli.Cells(deger, 5).Value = Form14.DataGridView5.Rows(planlama_sayisi).Cells(2).Value
            Tahakkuk_Cetveli.Cells(deger, 6).Value = Form14.DataGridView5.Rows(planlama_sayisi).Cells(6).Value
            Tahakkuk_Cetveli.Cells(deger, 7).Value = "Maaş Karşılığı"
            toplam_ders = 0
            ' Day column n is read from grid cell n+8, so column 8 takes grid cell 16.
            For degisken = 8 To sutun_say - 1
                Yazisi = Form14.DataGridView5.Rows(planlama_sayisi).Cells(degisken + 8).Value
                Tahakkuk_Cetveli.Cells(deger, degisken).Value = Yazisi
                If Yazisi = "" Then
                    Yazisi = 0
                End If
            Next
            ' Sums the teacher's day cells H to the last day column on this row; with 30 days and
            ' deger 9 the range is H9 to AK9.
            Deger_den = "=SUM(" & Sutun_Adi_Bul(7) & deger & ":" & Sutun_Adi_Bul(sutun_say - 2) & deger
            Tahakkuk_Cetveli.Cells(deger, sutun_say).Formula = Deger_den
            ' Reloads ek_ders_bilgileri with this teacher's assignments; the rows are then read
            ' back through Ek_ders_bilgileriDataGridView.
            Ek_ders_bilgileriTableAdapter.Ogretmen_Bul(VerilerDataSet.ek_ders_bilgileri, ogretmen_kodu)

            satir_say_1 = Ek_ders_bilgileriDataGridView.Rows.Count
            If satir_say_1 > 0 Then
                For degisken = 0 To satir_say_1 - 1
                    ' Each assignment gets its own row under the main row, with the same day-range
                    ' SUM, so deger ends on the block's last row.
                    deger = deger + 1
                    'Ek Ders Atamalari
                    Tahakkuk_Cetveli.Cells(deger, 7).Value = Ek_ders_bilgileriDataGridView.Rows(degisken).Cells(1).Value & "-" & Ek_ders_bilgileriDataGridView.Rows(degisken).Cells(2).Value
                    Deger_den = "=SUM(" & Sutun_Adi_Bul(7) & deger & ":" & Sutun_Adi_Bul(sutun_say - 2) & deger
                    Tahakkuk_Cetveli.Cells(deger, sutun_say).Formula = Deger_den
                Next
            End If
            ' Selects the whole block, from the main row (deger minus the assignment count) to the
            ' last day column, and fills it with the alternating colour.
            Tahakkuk_Cetveli.Range("A" & deger - satir_say_1 & ":" & Sutun_Adi_Bul(sutun_say - 2) & deger).Select()
            If Renk_Degistir = 1 Then
                Tahakkuk_Cetveli.Selection.Interior.Color = Renk1
                Renk_Degistir = 2
            Else
                Tahakkuk_Cetveli.Selection.Interior.Color = Renk2
                Renk_Degistir = 1
            End If

            ' Columns 1 to 6 of the block's last row get the same alignment codes; each range is a
            ' single cell.
            Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(deger, 1), Tahakkuk_Cetveli.Cells(deger, 1)).Select()
            Tahakkuk_Cetveli.Selection.Merge()
            Tahakkuk_Cetveli.Selection.horizontalAlignment = 3
            Tahakkuk_Cetveli.Selection.VerticalAlignment = 2
            Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(deger, 2), Tahakkuk_Cetveli.Cells(deger, 2)).Select()
            Tahakkuk_Cetveli.Selection.Merge()
            Tahakkuk_Cetveli.Selection.horizontalAlignment = 3
            Tahakkuk_Cetveli.Selection.VerticalAlignment = 2
            Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(deger, 3), Tahakkuk_Cetveli.Cells(deger, 3)).Select()
            Tahakkuk_Cetveli.Selection.Merge()
            Tahakkuk_Cetveli.Selection.horizontalAlignment = 3
            Tahakkuk_Cetveli.Selection.VerticalAlignment = 2

            Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(deger, 4), Tahakkuk_Cetveli.Cells(deger, 4)).Select()
            Tahakkuk_Cetveli.Selection.Merge()

            Tahakkuk_Cetveli.Selection.horizontalAlignment = 3
            Tahakkuk_Cetveli.Selection.VerticalAlignment = 2

            Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(deger, 5), Tahakkuk_Cetveli.Cells(deger, 5)).Select()

            Tahakkuk_Cetveli.Selection.Merge()

            Tahakkuk_Cetveli.Selection.horizontalAlignment = 3
            Tahakkuk_Cetveli.Selection.VerticalAlignment = 2


            Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(deger, 6), Tahakkuk_Cetveli.Cells(deger, 6)).Select()

            Tahakkuk_Cetveli.Selection.Merge()

            Tahakkuk_Cetveli.Selection.horizontalAlignment = 3
            Tahakkuk_Cetveli.Selection.VerticalAlignment = 2

            satir_say = satir_say + 1
            deger = deger + 1
            ' Progress shown as a whole percentage, e.g. teacher 3 of 12 shows 25; an empty grid
            ' skips the loop, so there is no division by zero.
            ExcelBekle.Text = "Veriler Aktarılıyor..." & Chr(13) & "% " & Int((yazilan_deger * 100) / toplam_satir)
            ExcelBekle.Refresh()
            yazilan_deger = yazilan_deger + 1
        Next

        ' Grid column i maps to sheet day column 8+i (letter from Sutun_Adi_Bul(i+7)); each
        ' matching day is painted yellow from row 9 to the last data row.
        For planlama_sayisi = 0 To Form14.DataGridView2.Columns.Count - 1
            If Form14.DataGridView2.Rows(0).Cells(planlama_sayisi).Style.BackColor = Renk_HS Then
                Tahakkuk_Cetveli.Range(Sutun_Adi_Bul(planlama_sayisi + 7) & "9:" & Sutun_Adi_Bul(planlama_sayisi + 7) & deger - 1).Select()
                Tahakkuk_Cetveli.Selection.Interior.Color = Color.Yellow

            End If
        Next
        ExcelBekle.Text = "Son Duzenlemeler Yapiliyor..."
        ExcelBekle.Refresh()
        ' Shrinks and wraps the identity and lesson-type columns of all data rows.
        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(9, 1), Tahakkuk_Cetveli.Cells(deger - 1, 7)).Select()
        Tahakkuk_Cetveli.Selection.Font.Size = 8
        Tahakkuk_Cetveli.Selection.WrapText = True
        Tahakkuk_Cetveli.Visible = True

        ' Borders run from the header row to the last data row and out to the total column
        ' (Sutun_Adi_Bul(sutun_say-1) is that column's letter).
        Tahakkuk_Cetveli.Range("A4:" & Sutun_Adi_Bul(sutun_say - 1) & deger - 1).Select()
        Tahakkuk_Cetveli.Selection.Borders.Color = 0L


        ' The grand total sums the per-row totals in column sutun_say and sits just below the last
        ' data row.
        Deger_den = "=SUM(" & Sutun_Adi_Bul(sutun_say - 1) & "9" & ":" & Sutun_Adi_Bul(sutun_say - 1) & deger - 1
        Tahakkuk_Cetveli.Cells(deger, sutun_say).Formula = Deger_den
        Tahakkuk_Cetveli.Cells(deger, sutun_say).Font.Bold = True


        Tahakkuk_Cetveli.Cells(deger + 1, 1).Value = CDate(Form14.DateTimePicker1.Text) & " - " & CDate(Form14.DateTimePicker2.Text) & " tarihleri arasında"
        'Yazi Cevir
        Tahakkuk_Cetveli.Cells(deger + 2, 1).Formula = "= ParaCevir(" & Sutun_Adi_Bul(sutun_say - 1) & deger & ")"

        ' Columns are deleted from the highest number down, so each deletion leaves the lower
        ' column numbers still to be checked in place.
        If CheckBox4.Checked = False Then
            Tahakkuk_Cetveli.Columns(6).Delete()
        End If
        If CheckBox3.Checked = False Then
            Tahakkuk_Cetveli.Columns(5).Delete()
        End If
        If CheckBox2.Checked = False Then
            Tahakkuk_Cetveli.Columns(3).Delete()
        End If
        If CheckBox1.Checked = False Then
            Tahakkuk_Cetveli.Columns(2).Delete()
        End If

        ' Signature lines go two and three rows below the amount text, merged over columns 8–14
        ' and 18–24 after any deletions, so these positions do not move with them.
        Tahakkuk_Cetveli.Cells(deger + 3, 8).Value = KurumDataGridView.Rows(0).Cells(2).Value

        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(deger + 3, 8), Tahakkuk_Cetveli.Cells(deger + 3, 14)).Select()
        Tahakkuk_Cetveli.Selection.Merge()
        Tahakkuk_Cetveli.Selection.horizontalAlignment = 3

        Tahakkuk_Cetveli.Cells(deger + 3, 18).Value = KurumDataGridView.Rows(0).Cells(4).Value

        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(deger + 3, 18), Tahakkuk_Cetveli.Cells(deger + 3, 24)).Select()
        Tahakkuk_Cetveli.Selection.Merge()
        Tahakkuk_Cetveli.Selection.horizontalAlignment = 3


        Tahakkuk_Cetveli.Cells(deger + 4, 8).Value = KurumDataGridView.Rows(0).Cells(3).Value

        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(deger + 4, 8), Tahakkuk_Cetveli.Cells(deger + 4, 14)).Select()
        Tahakkuk_Cetveli.Selection.Merge()
        Tahakkuk_Cetveli.Selection.horizontalAlignment = 3


        Tahakkuk_Cetveli.Cells(deger + 4, 18).Value = KurumDataGridView.Rows(0).Cells(5).Value

        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(deger + 4, 18), Tahakkuk_Cetveli.Cells(deger + 4, 24)).Select()
        Tahakkuk_Cetveli.Selection.Merge()
        Tahakkuk_Cetveli.Selection.horizontalAlignment = 3

        ' Starts at 1 and adds one for each kept optional column among 3, 5 and 6; CheckBox1 is
        ' not counted.
        baslangic_sutun = 1
        If CheckBox2.Checked = True Then
            baslangic_sutun = baslangic_sutun + 1
        End If
        If CheckBox3.Checked = True Then
            baslangic_sutun = baslangic_sutun + 1
        End If
        If CheckBox4.Checked = True Then
            baslangic_sutun = baslangic_sutun + 1
        End If

        ' With all three ticked and 30 days, C1 gets 8 and D1 gets 37; these bound the day columns
        ' for the later transfer noted in G1.
        Sayfa2.Cells(1, 3).Value = baslangic_sutun + 4
        Sayfa2.Cells(1, 4).Value = baslangic_sutun + 3 + Form14.Gun_Sayisi
        ' Floating division, so an odd count such as 7 rows stores 3.5.
        Sayfa2.Cells(1, 5).Value = Form14.DataGridView5.Rows.Count / 2
        Sayfa2.Cells(1, 7).Value = "Bu Sayfadaki Bilgiler, KBS ye Aktarim Yaparken Program Tarafindan Kullanilacaktir. Lutfen Silmeyiniz veya Degistirmeyiniz."

        ' F1 stores 1 when RadioButton1 is chosen and 0 otherwise.
        If (RadioButton1.Checked = True) Then
            Sayfa2.Cells(1, 6).Value = 1
        Else
            Sayfa2.Cells(1, 6).Value = 0
        End If

        ExcelBekle.Visible = False
        Tahakkuk_Cetveli.Visible = True

        ' Forces a garbage collection before returning; Excel stays open and visible for the user.
        GC.Collect()
    End Sub
End Class
