' Builds an editable timesheet for a chosen date range. It first checks the dates and asks for
' confirmation, then sizes a day-label grid (DataGridView3), a header grid (DataGridView4) and the
' body grid (DataGridView5). For each row of OgretmenlerDataGridView it appends a block of body
' rows: a schedule row, a salary row, a daytime row, optional planning and guidance rows, and one
' row per extra-lesson item read from the database. DataGridView6 gains one row for every body row
' so the two grids share indices, and DataGridView7 records each block's first and last row.
' Weekly helpers fill the day columns, a second pass applies the day codes and colours from
' DataGridView1 and DataGridView2, and totals are recomputed at the end.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns 1 on every path, including each early exit after a message box, so the result does
    ''' not show whether the table was built.
    ''' </summary>
    Function Bos_Tabloyu_Hazirla()

        Dim Egzersiz_Dgv_Sat_Ind As Integer
        Dim Acik_Grid_Sat_Ind As Integer
        ' Holds the result of comparing the item count from Bu_Kalemden_Kac_Var with zero; it
        ' picks "E" or "H" for the matching DataGridView6 row.
        Dim Planlama_Fazla_Kac_Var As Boolean?
        Dim Plan_Kalemi As String
        Dim Fazla_kac_var As Integer
        Dim Bransi As String
        Dim Renk_Genel As Color
        ' Index of the last body column, the image column added at runtime; each body row puts a
        ' button image or Gorunmez there.
        Dim Renk_Sonra As Integer
        Dim Acik_lise_var As Boolean
        Dim Egzersiz_Var_mi As Boolean
        Dim Icerde_Fazla_Kalem_Var_Mi As Boolean
        Dim Baslangic_Sat_Ind As Integer
        Dim Dongu_Tarihi As Date
        Dim Gun_Sat_Ind As Integer
        Dim Gun_Sut_Ind As Integer
        Dim Hafta_Sayisi As Integer
        Dim Unvani As String
        Dim Acik_Lise_Gecici_mi As Boolean

        Dim Resim As New DataGridViewImageColumn

        'Tarihleri Kontrol Et / Oku
        '=============================


        Bas_Tar = DateTimePicker1.Text
        ' Both dates come from the pickers' text through implicit conversion; Gun_Sayisi is
        ' computed only after Hafta_Butunlugu has run.
        Bit_Tar = DateTimePicker2.Text

        If Bas_Tar > Bit_Tar Then
            MsgBox("          Baslangic Tarihini, Bitis Tarihinden Daha Ileri Bir Tarih Olarak Secmissiniz.", ,
                   "Tarih Secimini Duzeltin")
            Return 1
        End If

        'Arada Ayın Değiştiği Hafa Var mı? Var İse ay sonuna kadar veya istenilen tarihe kadar tarihleri uzat.

        Hafta_Butunlugu()


        ' Inclusive day count: a range from the 1st to the 28th gives 27 + 1 = 28 day columns.
        ' Ranges over 45 days are refused.
        Gun_Sayisi = Bit_Tar.Subtract(Bas_Tar).Days + 1
        If Gun_Sayisi > 45 Then
            MsgBox("          Secilen Iki Tarih Arasi Cok Fazla, Lutfen Sectiginiz Tarihleri Kontrol Edin.", ,
                   "Tarih Secimini Duzeltin")
            Return 1
        End If

        ' Answering No returns before any grid is cleared, so the current table stays as it is.
        If MsgBox("          " + DateTimePicker1.Text + " ile " + DateTimePicker2.Text + " Tarihleri Arasini Iceren Puantaj Tablonuz Olusturulacaktir. " +
                  "Tablonuz, ADIM 2 de Yer Alan Tatil Gunleri Baz Alinarak Olusturulacaktir. Lutfen Tablonuzu Olusturmadan Once Bu Tatil Gunlerinin Dogrulugundan Emin Olunuz, " +
                  "Varsa Gerekli Duzenlemeleri Yaptiktan Sonra Tablonuzu Olusturunuz. (Tablonuzu Olusturduktan Sonra Tatil Gunleri Uzerinde Islem Yapilamaz)" + vbCr + vbCr +
                  "          Devam Edip Tablonuzu Olusturmak Istediginizden Emin Misiniz?", vbYesNo, "Onay Alma") = vbNo Then
            Return 1
        End If

        'Tarih Kontrolu Bitti

        'Puantaj Verileri Aktarılacak Tabloları Hazırla
        '===============================================

        'Puantaj Tablosu



        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        DataGridView5.Visible = False 'Öğretmenlerden alınan bilgileri gizle

        'Tarih ve Gün Kısmını Hazırla
        DataGridView3.Rows.Clear()
        ' One column per day and a single row; the labels are copied from DataGridView2 in the
        ' second pass.
        DataGridView3.ColumnCount = Gun_Sayisi
        DataGridView3.Rows.Add(1)

        DataGridView4.Rows.Clear()
        ' Three leading columns, then the days, then TOP. and Islem. For 28 days that makes 33
        ' columns: days at 3 to 30, TOP. at 31, Islem at 32.
        DataGridView4.ColumnCount = Gun_Sayisi + 5
        DataGridView4.Rows.Add(1)

        DataGridView4.Columns(0).Width = 100
        DataGridView4.Columns(1).Width = 75
        DataGridView4.Columns(2).Width = 155
        DataGridView4.Columns(DataGridView4.Columns.Count - 2).Width = 40
        DataGridView4.Columns(DataGridView4.Columns.Count - 1).Width = 65

        DataGridView4.Rows(0).Cells(0).Value = "Adi Soyadi"
        DataGridView4.Rows(0).Cells(1).Value = "Bransi"
        DataGridView4.Rows(0).Cells(2).Value = "Kalemler"
        DataGridView4.Rows(0).Cells(DataGridView4.Columns.Count - 2).Value = "TOP."
        DataGridView4.Rows(0).Cells(DataGridView4.Columns.Count - 1).Value = "Islem"

        DataGridView4.Columns(DataGridView4.Columns.Count - 1).Visible = False

        '-Puantaj Tablosunu hazırla
        DataGridView5.Rows.Clear()
        DataGridView5.Columns.Clear()
        ' Three leading columns, the days and a total column give Gun_Sayisi + 4 columns. The
        ' image column added next makes Gun_Sayisi + 5, matching DataGridView4, so day d sits at
        ' column d + 3 in both grids.
        DataGridView5.ColumnCount = Gun_Sayisi + 4

        DataGridView5.Columns(0).Width = 100
        DataGridView5.Columns(1).Width = 75
        DataGridView5.Columns(2).Width = 155
        DataGridView5.Columns(DataGridView5.Columns.Count - 1).Width = 40
        DataGridView5.Columns.Add(Resim)
        DataGridView5.Columns(DataGridView5.Columns.Count - 1).Width = 65

        '-Puantaj Atılarak Oluştur
        DataGridView6.Rows.Clear()
        DataGridView7.Rows.Clear()

        DataGridView5.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridView5.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridView5.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

        aksamdgv.Rows.Clear()
        egzersizdgv.Rows.Clear()

        Acik_lise_var = False

        ' Row 1 of DataGridView1 holds one code per day. Acik_lise_var becomes true as soon as any
        ' day has "S", and the loop stops at that first match.
        For i = 0 To DataGridView1.Columns.Count - 1
            If DataGridView1.Rows(1).Cells(i).Value = "S" Then
                Acik_lise_var = True
                Exit For
            End If
        Next

        ' Teacher blocks alternate between gray and white; the colour is swapped after each block
        ' is finished.
        Renk_Genel = Renk_Gri   'renk gri
        Gun_Sat_Ind = 0
        Renk_Sonra = DataGridView5.Columns.Count - 1

        ExcelBekle.Text = "Ogretmen Bilgileriniz Aliniyor." + vbCr + "Lutfen Bekleyiniz..." + vbCr + "0" + "/" + CStr(Ogretmen_Sayisi)
        ExcelBekle.Refresh()
        ' Gun_Sat_Ind always points at the last body row added. Every DataGridView5.Rows.Add is
        ' paired with one DataGridView6.Rows.Add, so the same index addresses both grids.
        For Ogretmen_Sayisi_Index = 0 To Ogretmen_Sayisi - 1

            ' Lets the form repaint and handle input during long loops over many teachers.
            System.Windows.Forms.Application.DoEvents()

            Bransi = Trim(OgretmenlerDataGridView.Rows(Ogretmen_Sayisi_Index).Cells(0).Value)
            Unvani = Trim(OgretmenlerDataGridView.Rows(Ogretmen_Sayisi_Index).Cells(3).Value)
            ' The block's first row is the key row: DataGridView6 stores the teacher's metadata on
            ' this row, and the row index of each special item is written back into its cells.
            Baslangic_Sat_Ind = Gun_Sat_Ind
            DataGridView5.Rows.Add(StrConv(OgretmenlerDataGridView.Rows(Ogretmen_Sayisi_Index).Cells(1).Value, VbStrConv.ProperCase), Trim(OgretmenlerDataGridView.Rows(Ogretmen_Sayisi_Index).Cells(2).Value), "Ders Programi")
            DataGridView5.Rows(Baslangic_Sat_Ind).Cells(Renk_Sonra).Value = Buton_Beyaz
            DataGridView5.Rows(Baslangic_Sat_Ind).DefaultCellStyle.BackColor = Renk_Genel

            ' Thirteen values fill cells 0 to 12. Cell 8 keeps the block's start row, and cell 9
            ' stays empty until the block's last row is written. Cells 10 to 12 start as "H" and
            ' are replaced by the row index of item 119, 116 or 117 when one is found. Cell 13 is
            ' written only for item 110.
            DataGridView6.Rows.Add(Bransi, Unvani, Trim(OgretmenlerDataGridView.Rows(Ogretmen_Sayisi_Index).Cells(4).Value), Trim(OgretmenlerDataGridView.Rows(Ogretmen_Sayisi_Index).Cells(5).Value),
                                   Trim(OgretmenlerDataGridView.Rows(Ogretmen_Sayisi_Index).Cells(6).Value), Trim(OgretmenlerDataGridView.Rows(Ogretmen_Sayisi_Index).Cells(7).Value),
                                   Trim(OgretmenlerDataGridView.Rows(Ogretmen_Sayisi_Index).Cells(11).Value), Trim(OgretmenlerDataGridView.Rows(Ogretmen_Sayisi_Index).Cells(9).Value), Baslangic_Sat_Ind, "", "H", "H", "H")

            Dongu_Tarihi = DateTimePicker1.Text
            ' All three weekly fill loops start from the same shifted date and from column 3, so
            ' their weeks line up with the same day columns.
            Dongu_Tarihi = Dongu_Tarihi.AddDays(-1 * CikarilanGunSayisi) 'ders programını doldur tarih değiştirmek başlangıç tarhinden itibaren yapılması lazım
            Gun_Sut_Ind = 3
            ' Gun_Sayisi / 7 is a Double, converted to the Integer loop limit by rounding to the
            ' nearest value, with halves going to the even value. For 35 days it runs 5 times and
            ' covers columns 3 to 9, 10 to 16, and so on up to 37.
            For Hafta_Sayisi = 1 To (Gun_Sayisi / 7)
                Ders_Programi_Doldur(Dongu_Tarihi, Bransi, Baslangic_Sat_Ind, Gun_Sut_Ind)
                Gun_Sut_Ind = Gun_Sut_Ind + 7
                Dongu_Tarihi = Dongu_Tarihi.AddDays(7)
            Next

            Gun_Sat_Ind = Gun_Sat_Ind + 1
            DataGridView5.Rows.Add("", "", "Maas Karsiligi")
            DataGridView5.Rows(Gun_Sat_Ind).Cells(Renk_Sonra).Value = Gorunmez
            DataGridView5.Rows(Gun_Sat_Ind).DefaultCellStyle.BackColor = Renk_Genel
            ' A single-cell row keeps DataGridView6 aligned with the salary row just added.
            DataGridView6.Rows.Add("E")
            ' Both branches add the same daytime row. They differ only in the label written into
            ' column 0 of the block's second row, the salary row, so that label shows under the
            ' teacher's name.
            If Trim(OgretmenlerDataGridView.Rows(Ogretmen_Sayisi_Index).Cells(11).Value) = "H" Then  'yüksek lisans mı?

                Gun_Sat_Ind = Gun_Sat_Ind + 1
                DataGridView5.Rows.Add("", "", "101-Gündüz")
                If Unvani = "MD" Then
                    DataGridView5.Rows(Baslangic_Sat_Ind + 1).Cells(0).Value = "(Müdür)"
                End If
                If Unvani = "YR" Then
                    DataGridView5.Rows(Baslangic_Sat_Ind + 1).Cells(0).Value = "(Müdür Yardimcisi)"
                End If
                If Unvani = "MB" Then
                    DataGridView5.Rows(Baslangic_Sat_Ind + 1).Cells(0).Value = "(Müdür Basyardimcisi)"
                End If
                If Unvani = "RH" Then
                    DataGridView5.Rows(Baslangic_Sat_Ind + 1).Cells(0).Value = "(REHBERLIK)"
                End If
                If Unvani = "PM" Then
                    DataGridView5.Rows(Baslangic_Sat_Ind + 1).Cells(0).Value = "(Pansiyon Müdür Yrd)"
                End If
            Else
                Gun_Sat_Ind = Gun_Sat_Ind + 1
                DataGridView5.Rows.Add("", "", "101-Gündüz")
                If Unvani = "MD" Then
                    DataGridView5.Rows(Baslangic_Sat_Ind + 1).Cells(0).Value = "(Müdür - Y.L.)"
                ElseIf Unvani = "YR" Then
                    DataGridView5.Rows(Baslangic_Sat_Ind + 1).Cells(0).Value = "(Müdür Yrd. - Y.L.)"
                ElseIf Unvani = "MB" Then
                    DataGridView5.Rows(Baslangic_Sat_Ind + 1).Cells(0).Value = "(Müdür BYrd. - Y.L.)"
                ElseIf Unvani = "RH" Then
                    DataGridView5.Rows(Baslangic_Sat_Ind + 1).Cells(0).Value = "(Rehberlik - Y.L.)"
                ElseIf Unvani = "PM" Then
                    DataGridView5.Rows(Baslangic_Sat_Ind + 1).Cells(0).Value = "(Pans. M.Y. - Y.L.)"
                Else
                    DataGridView5.Rows(Baslangic_Sat_Ind + 1).Cells(0).Value = "(Yüksek Lisans)"
                End If
            End If
            DataGridView5.Rows(Gun_Sat_Ind).Cells(Renk_Sonra).Value = Gorunmez
            DataGridView5.Rows(Gun_Sat_Ind).DefaultCellStyle.BackColor = Renk_Genel
            DataGridView6.Rows.Add("E")

            ' Only teachers whose title is not one of the five management or guidance codes get
            ' the read-only Planning row. Every one of them except "SN" also gets an editable
            ' guidance and club row.
            If Unvani <> "MD" And Unvani <> "YR" And Unvani <> "MB" And Unvani <> "RH" And Unvani <> "PM" Then

                Gun_Sat_Ind = Gun_Sat_Ind + 1
                DataGridView5.Rows.Add("", "", "Planlama")
                DataGridView5.Rows(Gun_Sat_Ind).Cells(Renk_Sonra).Value = Gorunmez
                DataGridView5.Rows(Gun_Sat_Ind).DefaultCellStyle.BackColor = Renk_Genel
                DataGridView6.Rows.Add("H")
                DataGridView5.Rows(Gun_Sat_Ind).ReadOnly = True
                If Unvani <> "SN" Then
                    Gun_Sat_Ind = Gun_Sat_Ind + 1
                    DataGridView5.Rows.Add("", "", "Rehberlik ve Kulüp")
                    DataGridView5.Rows(Gun_Sat_Ind).Cells(Renk_Sonra).Value = Gorunmez
                    DataGridView5.Rows(Gun_Sat_Ind).DefaultCellStyle.BackColor = Renk_Genel
                    DataGridView6.Rows.Add("H")
                    DataGridView5.Rows(Gun_Sat_Ind).ReadOnly = False
                End If
            End If

            Icerde_Fazla_Kalem_Var_Mi = False
            Acik_Lise_Gecici_mi = False


            Egzersiz_Var_mi = False

            ' The grid's rows are read right after this fill, so the loop depends on
            ' Ek_ders_bilgileriDataGridView showing the table just loaded for this branch.
            Ek_ders_bilgileriTableAdapter.Ogretmen_Bul(VerilerDataSet.ek_ders_bilgileri, Bransi)

            If Ek_ders_bilgileriDataGridView.Rows.Count > 0 Then

                For Ek_derslerin_kactane_Var = 0 To Ek_ders_bilgileriDataGridView.Rows.Count - 1

                    Gun_Sat_Ind = Gun_Sat_Ind + 1 'plan kalemleri
                    Plan_Kalemi = Ek_ders_bilgileriDataGridView.Rows(Ek_derslerin_kactane_Var).Cells(1).Value
                    ' The label is item code, a dash, then the description from cell 2. Code
                    ' comparisons below use cell 1 alone.
                    DataGridView5.Rows.Add("", "", Plan_Kalemi + "-" & Ek_ders_bilgileriDataGridView.Rows(Ek_derslerin_kactane_Var).Cells(2).Value)
                    DataGridView5.Rows(Gun_Sat_Ind).Cells(Renk_Sonra).Value = Gorunmez
                    DataGridView5.Rows(Gun_Sat_Ind).DefaultCellStyle.BackColor = Renk_Genel
                    'planlama kalemi aylık mı değil mi bunu bulacağız, ondan sonra dataghridview6 bilgisi eklenecek
                    Fazla_kac_var = 0
                    ' A count above zero from Bu_Kalemden_Kac_Var gives "E" for this row in
                    ' DataGridView6; zero gives "H".
                    Planlama_Fazla_Kac_Var = Planlama_KalemleriTableAdapter.Bu_Kalemden_Kac_Var(Plan_Kalemi) > Fazla_kac_var

                    If Planlama_Fazla_Kac_Var = True Then
                        DataGridView6.Rows.Add("E")
                    Else
                        DataGridView6.Rows.Add("H")
                    End If

                    ' The item's row index is written into the teacher's key row in DataGridView6,
                    ' so later code can find that item's row from the block start alone.
                    If Plan_Kalemi = "119" Then
                        DataGridView6.Rows(Baslangic_Sat_Ind).Cells(10).Value = Gun_Sat_Ind 'yetiştirme yurdu sorumluğu
                    End If
                    If Plan_Kalemi = "116" Then
                        DataGridView6.Rows(Baslangic_Sat_Ind).Cells(11).Value = Gun_Sat_Ind 'ders dışı etkinlik
                    End If
                    If Plan_Kalemi = "117" Then
                        DataGridView6.Rows(Baslangic_Sat_Ind).Cells(12).Value = Gun_Sat_Ind 'görevli öğretmen
                    End If
                    If Plan_Kalemi = "110" Then
                        DataGridView6.Rows(Baslangic_Sat_Ind).Cells(13).Value = Gun_Sat_Ind 'Ekders yerine geçmek üzere görevli öğretmen
                        Icerde_Fazla_Kalem_Var_Mi = True
                    End If
                    ' If a teacher has several rows with code 102 or 108, each one is added to
                    ' aksamdgv or egzersizdgv. Acik_Grid_Sat_Ind and Egzersiz_Dgv_Sat_Ind keep
                    ' only the last one.
                    If Plan_Kalemi = "102" Then
                        aksamdgv.Rows.Add(Bransi, Gun_Sat_Ind)
                        Acik_Lise_Gecici_mi = True
                        Acik_Grid_Sat_Ind = Gun_Sat_Ind 'nerde yazmamız lazım onu buluyoruz
                    End If
                    If Plan_Kalemi = "108" Then
                        egzersizdgv.Rows.Add(Bransi, Gun_Sat_Ind)
                        Egzersiz_Var_mi = True
                        Egzersiz_Dgv_Sat_Ind = Gun_Sat_Ind 'nerde yazmamız lazım onu buluyoruz
                    End If

                Next
            End If

            ' Adds a 110 row when some day in the range is coded "S" and the teacher has no 110
            ' item of their own. Management and guidance titles are left out.
            If Acik_lise_var = True And Icerde_Fazla_Kalem_Var_Mi = False AndAlso Unvani <> "MD" And Unvani <> "YR" And Unvani <> "MB" And Unvani <> "RH" And Unvani <> "PM" Then

                Gun_Sat_Ind = Gun_Sat_Ind + 1
                DataGridView5.Rows.Add("", "", "110-Ekders Yer. Gec. Gorev - Gunduz")
                DataGridView5.Rows(Gun_Sat_Ind).Cells(Renk_Sonra).Value = Gorunmez
                DataGridView5.Rows(Gun_Sat_Ind).DefaultCellStyle.BackColor = Renk_Genel
                'planlama kalemi aylık mı değil mi bunu bulacağız, ondan sonra dataghridview6 bilgisi eklenecek
                Fazla_kac_var = 0
                Planlama_Fazla_Kac_Var = Planlama_KalemleriTableAdapter.Bu_Kalemden_Kac_Var("110") > Fazla_kac_var
                If Planlama_Fazla_Kac_Var = True Then
                    DataGridView6.Rows.Add("E")
                Else
                    DataGridView6.Rows.Add("H")
                End If
                DataGridView6.Rows(Baslangic_Sat_Ind).Cells(13).Value = Gun_Sat_Ind 'Ekders yerine geçmek üzere görevli öğretmen
            End If

            ' Runs only when this teacher has a 102 row. The weekly fill writes into the row saved
            ' in Acik_Grid_Sat_Ind.
            If Acik_Lise_Gecici_mi = True Then

                Dongu_Tarihi = DateTimePicker1.Text

                Dongu_Tarihi = Dongu_Tarihi.AddDays(-1 * CikarilanGunSayisi) 'acik lise programını doldur tarih değiştirmek başlangıç tarhinden itibaren yapılması lazım
                Gun_Sut_Ind = 3
                For Hafta_Sayisi = 1 To (Gun_Sayisi / 7)
                    Acik_Lise_Programi_Doldur(Dongu_Tarihi, Bransi, Baslangic_Sat_Ind, Gun_Sut_Ind, Acik_Grid_Sat_Ind)
                    Gun_Sut_Ind = Gun_Sut_Ind + 7
                    Dongu_Tarihi = Dongu_Tarihi.AddDays(7)
                Next
            End If

            ' Same weekly walk as above, writing into the saved 108 row.
            If Egzersiz_Var_mi = True Then
                Dongu_Tarihi = DateTimePicker1.Text

                Dongu_Tarihi = Dongu_Tarihi.AddDays(-1 * CikarilanGunSayisi)
                Gun_Sut_Ind = 3
                For Hafta_Sayisi = 1 To (Gun_Sayisi / 7)
                    Egzersiz_Programi_Doldur(Dongu_Tarihi, Bransi, Baslangic_Sat_Ind, Gun_Sut_Ind, Egzersiz_Dgv_Sat_Ind)
                    Gun_Sut_Ind = Gun_Sut_Ind + 7
                    Dongu_Tarihi = Dongu_Tarihi.AddDays(7)
                Next
            End If
            ' The key row now holds both ends of the block: cell 8 has the start and cell 9 the
            ' end. DataGridView7 keeps the same pair so the second pass can reach each schedule
            ' row directly.
            DataGridView6.Rows(Baslangic_Sat_Ind).Cells(9).Value = Gun_Sat_Ind 'öğretmenin kendi bilgilerini toplam kısmına yazmak lazım bu!!!!
            DataGridView7.Rows.Add(Baslangic_Sat_Ind, Gun_Sat_Ind)
            ' Moves past the block so the next teacher's key row equals the next row to be added.
            Gun_Sat_Ind = Gun_Sat_Ind + 1

            If Renk_Genel = Renk_Gri Then
                Renk_Genel = Color.White
            Else
                Renk_Genel = Renk_Gri
            End If


            ExcelBekle.Text = "Ogretmen Bilgileriniz Aliniyor." + vbCr + "Lutfen Bekleyiniz..." + vbCr + CStr(Ogretmen_Sayisi_Index + 1) + "/" + CStr(Ogretmen_Sayisi)
            ExcelBekle.Refresh()
        Next

        'Puantaj Tablolarını Oluştur
        'DataGridView5 PUANTAJa Biçim ve Değer Atılıyor

        For Gun_Sat_Ind = 0 To Gun_Sayisi - 1

            DataGridView3.Columns(Gun_Sat_Ind).Width = 22
            DataGridView4.Columns(Gun_Sat_Ind + 3).Width = 22
            DataGridView5.Columns(Gun_Sat_Ind + 3).Width = 22

            DataGridView3.Rows(0).Cells(Gun_Sat_Ind).Value = DataGridView2.Rows(0).Cells(Gun_Sat_Ind).Value
            DataGridView4.Rows(0).Cells(Gun_Sat_Ind + 3).Value = DataGridView1.Rows(0).Cells(Gun_Sat_Ind).Value

            ' On days coded R, S or A, only each teacher's schedule row (the first of the block)
            ' is changed. A cell already holding A, S, M, Y or X keeps its value; otherwise R days
            ' get "R" and S or A days get "0".
            If DataGridView1.Rows(1).Cells(Gun_Sat_Ind).Value = "R" Or DataGridView1.Rows(1).Cells(Gun_Sat_Ind).Value = "S" Or DataGridView1.Rows(1).Cells(Gun_Sat_Ind).Value = "A" Then

                For i = 0 To DataGridView7.Rows.Count - 1
                    Plan_Kalemi = DataGridView5.Rows(DataGridView7.Rows(i).Cells(0).Value).Cells(Gun_Sat_Ind + 3).Value
                    If Plan_Kalemi <> "A" And Plan_Kalemi <> "S" And Plan_Kalemi <> "M" And Plan_Kalemi <> "Y" And Plan_Kalemi <> "X" Then
                        If DataGridView1.Rows(1).Cells(Gun_Sat_Ind).Value = "R" Then
                            DataGridView5.Rows(DataGridView7.Rows(i).Cells(0).Value).Cells(Gun_Sat_Ind + 3).Value = "R"
                        End If
                        If DataGridView1.Rows(1).Cells(Gun_Sat_Ind).Value = "S" Then
                            DataGridView5.Rows(DataGridView7.Rows(i).Cells(0).Value).Cells(Gun_Sat_Ind + 3).Value = "0"
                        End If
                        If DataGridView1.Rows(1).Cells(Gun_Sat_Ind).Value = "A" Then
                            DataGridView5.Rows(DataGridView7.Rows(i).Cells(0).Value).Cells(Gun_Sat_Ind + 3).Value = "0"
                        End If
                    End If
                Next

            End If
            ' A day whose label in DataGridView2 is coloured Renk_HS gets the same colour in both
            ' header grids. The colour also goes on every body cell for that day except the coded
            ' ones.
            If DataGridView2.Rows(0).Cells(Gun_Sat_Ind).Style.BackColor = Renk_HS Then
                DataGridView3.Rows(0).Cells(Gun_Sat_Ind).Style.BackColor = Renk_HS
                DataGridView4.Rows(0).Cells(Gun_Sat_Ind + 3).Style.BackColor = Renk_HS

                For i = 0 To DataGridView5.Rows.Count - 1
                    Plan_Kalemi = DataGridView5.Rows(i).Cells(Gun_Sat_Ind + 3).Value
                    If Plan_Kalemi <> "A" And Plan_Kalemi <> "S" And Plan_Kalemi <> "M" And Plan_Kalemi <> "Y" And Plan_Kalemi <> "X" Then
                        DataGridView5.Rows(i).Cells(Gun_Sat_Ind + 3).Style.BackColor = Renk_HS
                    End If
                Next
            End If
        Next

        DataGridView3.Width = (Gun_Sayisi * 22) + 3
        DataGridView4.Width = (Gun_Sayisi * 22) + 456
        DataGridView5.Width = (Gun_Sayisi * 22) + 456

        ' Called only after every block and every day mark is in place, so both calls see the
        ' finished grid.
        Gecerli_Tarih_Gorseli()
        Tumunu_Yeniden_Hesapla()

        ' Name, branch, item, total and image columns are locked; only the day cells can be
        ' edited.
        DataGridView5.Columns(0).ReadOnly = True
        DataGridView5.Columns(1).ReadOnly = True
        DataGridView5.Columns(2).ReadOnly = True
        DataGridView5.Columns(DataGridView5.Columns.Count - 1).ReadOnly = True
        DataGridView5.Columns(DataGridView5.Columns.Count - 2).ReadOnly = True

        ' Gun_Sayisi + 4 is the last column index, the image column, so the button images are
        ' hidden once the table is built.
        DataGridView5.Columns(Gun_Sayisi + 4).Visible = False

        'EKLENEN  KOD BAŞLA
        DataGridView5.Width = Gun_Sayisi * 22 + 391
        ' These widths replace the ones set before recalculation: 22 pixels per day plus 391, so
        ' 28 days give 1007.
        DataGridView4.Width = Gun_Sayisi * 22 + 391
        'EKLENEN KOD BİTİR

        DataGridView5.Visible = True


        Return 1

    End Function


End Class
