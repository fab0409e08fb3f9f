' Builds a day-by-day calendar strip for a range of at most 45 days and then redistributes the
' numeric day values of DataGridView5 rows week by week. Tatil_Barini_Olustur sets the shared day
' count Gun_Sayisi and fills DataGridView1 with day numbers and a marker row, and DataGridView2
' with weekday names, using one 22-pixel column per day. The distribution methods walk
' DataGridView5 in 7-column blocks starting at column 3, so DataGridView5 column c is the same day
' as DataGridView1 column c − 3, and they read limits or codes from DataGridView6. Every
' distribution method ends by calling Toplam_Duzelt, which writes a row total into the
' second-to-last column after leaving out a number of days at both ends. The calendar must be
' built first, because every loop bound comes from Gun_Sayisi.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds both header grids for the picked range and returns 1 on every path, including the
    ''' error exits, so the result never tells a caller whether the grids changed. Passing "E" asks
    ''' afterwards whether to load the last saved table through Form39, and any other value skips
    ''' that step.
    ''' </summary>
    Public Function Tatil_Barini_Olustur(ByVal otomatik_yedek_yuklensinmi As Char)

        ' Bas_Tar and Bit_Tar are not declared here, so the picked dates stay available to other
        ' code after this returns.
        Bas_Tar = DateTimePicker1.Text
        Bit_Tar = DateTimePicker2.Text

        ' A reversed range exits here, before the day count or either grid changes.
        If Bas_Tar > Bit_Tar Then MsgBox("          Baslangic Tarihini, Bitis Tarihinden Daha Ileri Bir Tarih Olarak Secmissiniz.", MsgBoxStyle.OkOnly, "Tarih Secimini Duzeltin") : Return 1
        ' Runs after the order check but before the length check, so the 45-day limit is tested on
        ' the dates as they stand once this call returns.
        Hafta_Butunlugu()
        ' The count includes both ends, so the 1st to the 14th gives 14.
        ' This returns before the day count or the grids change, so the previous calendar stays in
        ' use.
        If Bit_Tar.Subtract(Bas_Tar).Days + 1 > 45 Then MsgBox("          Secilen Tarih Araligi 45 Gunden Uzun Olamaz.", MsgBoxStyle.OkOnly, "Tarih Secimini Duzeltin") : Return 1
        ' Example: 1 March to 4 April is 34 days apart, so this gives 35, which the methods below
        ' walk as five full 7-column blocks.
        Gun_Sayisi = Bit_Tar.Subtract(Bas_Tar).Days + 1

        DataGridView1.Rows.Clear()
        ' Columns are cleared as well as rows, so ColumnCount starts from zero and a shorter range
        ' leaves no stale columns.
        DataGridView1.Columns.Clear()
        DataGridView1.ColumnCount = Gun_Sayisi
        ' Row 0 holds the day-of-month numbers and row 1 the day markers that the methods below
        ' read as DataGridView1.Rows(1).
        DataGridView1.Rows.Add(2)

        DataGridView2.Rows.Clear()
        DataGridView2.Columns.Clear()
        DataGridView2.ColumnCount = Gun_Sayisi
        DataGridView2.Rows.Add(1)

        ' Sutun is not declared in this method, so this loop shares its counter with Nobet_Dagit
        ' and leaves it at its last value.
        For Sutun = 0 To Gun_Sayisi - 1

            DataGridView1.Columns(Sutun).Width = 22
            DataGridView2.Columns(Sutun).Width = 22

            ' Sutun is the offset from the start date, and DataGridView5 shows the same day at
            ' column Sutun + 3.
            Dim Aktuel_Gun = Bas_Tar.AddDays(Sutun)
            Dim Aktuel_Gun_No = DateAndTime.Day(Aktuel_Gun)
            Dim Aktuel_Ay_No = Month(Aktuel_Gun)
            Dim Aktuel_Hafta_Gunu = Weekday(Aktuel_Gun, vbSunday)   '  1 Pazar olarak set edildi...
            DataGridView1.Rows(0).Cells(Sutun).Value = Aktuel_Gun_No
            ' Gun_Adlari is indexed from 1 to 7 by the Weekday result, so its element 0 is never
            ' read here.
            DataGridView2.Rows(0).Cells(Sutun).Value = Gun_Adlari(Aktuel_Hafta_Gunu)
            ' Fixed month and day pairs are marked in every year. The two lists share no pair, so
            ' a marked cell holds exactly one letter, and unlisted days stay empty because the
            ' rows were just recreated.
            If (Aktuel_Ay_No = 1 And Aktuel_Gun_No = 1) Or (Aktuel_Ay_No = 5 And Aktuel_Gun_No = 1) Or (Aktuel_Ay_No = 7 And Aktuel_Gun_No = 15) Then DataGridView1.Rows(1).Cells(Sutun).Value = "R"
            If (Aktuel_Ay_No = 4 And Aktuel_Gun_No = 23) Or (Aktuel_Ay_No = 5 And Aktuel_Gun_No = 19) Or (Aktuel_Ay_No = 8 And Aktuel_Gun_No = 30) Or (Aktuel_Ay_No = 10 And Aktuel_Gun_No = 29) Then DataGridView1.Rows(1).Cells(Sutun).Value = "B"

            ' Under the vbSunday start, 1 and 7 are Sunday and Saturday, and only their colour
            ' changes, not the marker value.
            If Aktuel_Hafta_Gunu = 1 Or Aktuel_Hafta_Gunu = 7 Then
                DataGridView1.Rows(0).Cells(Sutun).Style.BackColor = Renk_HS
                DataGridView1.Rows(1).Cells(Sutun).Style.BackColor = Renk_HS
                DataGridView2.Rows(0).Cells(Sutun).Style.BackColor = Renk_HS
            End If

        Next Sutun

        ' Each grid is sized to its columns plus 3 pixels, so 35 days give 35 × 22 + 3 = 773.
        DataGridView1.Width = (Gun_Sayisi * 22) + 3
        DataGridView2.Width = (Gun_Sayisi * 22) + 3

        If otomatik_yedek_yuklensinmi = "E" Then
            ' Answering No returns before Form39 opens.
            If MsgBox("          Son Yaptiginiz Calismanin Tablosu Yuklensin mi?", MsgBoxStyle.YesNo, "Onay Alma") = vbNo Then Return 1
            ' The mode value is assigned before the modal dialog opens, and the form is disposed
            ' as soon as it closes.
            Form39.islem = "geriyukle"
            ' Refresh forces the wait label to paint before the modal dialog blocks this method.
            ExcelBekle.Visible = True : ExcelBekle.Refresh()
            Form39.ShowDialog()
            Form39.Dispose()
        End If

        Return 1

    End Function


    ''' <summary>
    ''' Writes Toplami into the second-to-last column of row Satiri, less the values found in the
    ''' leading CikarilanGunSayisi and trailing EklenenGunSayisi day columns. Non-numeric cells
    ''' count as 0, and a count of 0 skips its loop.
    ''' </summary>
    Public Function Toplam_Duzelt(ByVal Satiri As Integer, ByVal Toplami As Integer)
        Dim NobetToplamB As Integer = 0
        Dim NobetToplamS As Integer = 0
        Dim Sayac As Integer

        If CikarilanGunSayisi > 0 Then
            ' Day columns start at 3, so this range covers exactly the first CikarilanGunSayisi
            ' days.
            For Sayac = 3 To CikarilanGunSayisi + 2
                If IsNumeric(DataGridView5.Rows(Satiri).Cells(Sayac).Value) Then
                    NobetToplamB = NobetToplamB + DataGridView5.Rows(Satiri).Cells(Sayac).Value
                End If
            Next
        End If
        If EklenenGunSayisi > 0 Then
            ' Example: Gun_Sayisi 35 and EklenenGunSayisi 3 read columns 35 to 37. With Toplami
            ' 40, values 3 and 3 in front and blanks at the end, 34 is written.
            For Sayac = Gun_Sayisi + 3 - EklenenGunSayisi To Gun_Sayisi + 2
                If IsNumeric(DataGridView5.Rows(Satiri).Cells(Sayac).Value) Then
                    NobetToplamS = NobetToplamS + DataGridView5.Rows(Satiri).Cells(Sayac).Value
                End If
            Next
        End If

        ' Columns.Count − 2 is the total column, and the last column is not touched here.
        DataGridView5.Rows(Satiri).Cells(DataGridView5.Columns.Count - 2).Value = Toplami - NobetToplamB - NobetToplamS


        Return 1

    End Function

    ''' <summary>
    ''' Splits each full week of row DP_SatirNo into a kept part, written to row DP_SatirNo + 1, and
    ''' an excess, written to row DP_SatirNo + 2. The excess is how far the week's sum exceeds one
    ''' limit, capped at 30. It is taken one unit at a time, round-robin over the days, and the
    ''' three rows' totals then go through Toplam_Duzelt.
    ''' </summary>
    Public Function Ekders_Dagit_Yontem1(ByVal DP_SatirNo As Integer, ByVal fiili_rehberlik_varsa_1saat_dusulsunmu As Char)
        Dim Haftalik_Toplam, OBN_B_Kontrol_Sonrstinde, Gunluk_Haftalik_Kalan_Gun_Sayisi As Integer
        Dim OkutmanBaskaHoca, B_Baslangic_Kolon_No, B_Kolon_No, Gun_Sirasi, Kac_Kez_Tekrarli_Dolasalim As Integer
        Dim Toplam_Haftalik_Ekders_Toplami, Ekders_Kullan_Toplami, Ekders_Hakki_Tamamlandimi As Integer
        Dim OBN_B_Kontrol_Yapilacakmi, Obn_B_Kontrol_Bayraklari_Yeri As Boolean

        Dim Ekders_Kalan As String
        Dim Gunluk(7), Ekders_Yap(7) As String

        ' The limit is read once for all weeks, unlike Ekders_Dagit_Yontem2, which reloads it
        ' every week.
        Ekders_Hakki_Tamamlandimi = DataGridView6.Rows(DP_SatirNo).Cells(5).Value

        Toplam_Haftalik_Ekders_Toplami = 0

        Ekders_Kullan_Toplami = 0

        OkutmanBaskaHoca = 0

        ' Only full blocks are visited, because a start of at most Gun_Sayisi − 4 keeps start + 6
        ' within Gun_Sayisi + 2, the last day column. With 40 days the starts are 3, 10, 17, 24
        ' and 31, and the last five day columns are left unchanged.
        For B_Baslangic_Kolon_No = 3 To Gun_Sayisi - 4 Step 7

            ' Lets the form repaint and handle input between weeks, so events touching these grids
            ' can run part-way through.
            Application.DoEvents()

            Gun_Sirasi = 0

            Haftalik_Toplam = 0

            OBN_B_Kontrol_Yapilacakmi = False

            ' Only with "E" is a red-text day searched for. It must hold a non-zero number, and
            ' its day must not carry "P" in DataGridView1 row 1. The loop does not stop at a
            ' match, so the last qualifying day of the week is the one remembered.
            If fiili_rehberlik_varsa_1saat_dusulsunmu = "E" Then
                For B_Kolon_No = B_Baslangic_Kolon_No To B_Baslangic_Kolon_No + 6
                    If DataGridView5.Rows(DP_SatirNo).Cells(B_Kolon_No).Style.ForeColor = System.Drawing.Color.Red Then
                        Ekders_Kalan = DataGridView5.Rows(DP_SatirNo).Cells(B_Kolon_No).Value
                        If Len(Trim(Ekders_Kalan)) > 0 And IsNumeric(Ekders_Kalan) And (Trim(Ekders_Kalan) <> "0") And DataGridView1.Rows(1).Cells(B_Kolon_No - 3).Value <> "P" Then
                            OBN_B_Kontrol_Yapilacakmi = True
                            OBN_B_Kontrol_Sonrstinde = B_Kolon_No
                        End If
                    End If
                Next B_Kolon_No
            End If

            For B_Kolon_No = B_Baslangic_Kolon_No To B_Baslangic_Kolon_No + 6
                Ekders_Kalan = DataGridView5.Rows(DP_SatirNo).Cells(B_Kolon_No).Value
                ' Blank or non-numeric cells become "0" so that the sums below, which convert
                ' strings implicitly, do not throw.
                If (Len(Trim(Ekders_Kalan)) = 0) Or (Not IsNumeric(Ekders_Kalan)) Then Ekders_Kalan = "0"
                Gunluk(Gun_Sirasi) = Ekders_Kalan
                Ekders_Yap(Gun_Sirasi) = "0"
                Haftalik_Toplam = Haftalik_Toplam + Ekders_Kalan
                ' This total runs across all weeks and is later passed to Toplam_Duzelt for row
                ' DP_SatirNo.
                Toplam_Haftalik_Ekders_Toplami = Toplam_Haftalik_Ekders_Toplami + Ekders_Kalan
                Gun_Sirasi = Gun_Sirasi + 1
            Next B_Kolon_No

            '------ EkDers dagitimi burdan basliyor...

            If Haftalik_Toplam <= Ekders_Hakki_Tamamlandimi Then
                Gunluk_Haftalik_Kalan_Gun_Sayisi = 0
            Else
                ' Example: a week summing to 9 with a limit of 5 has an excess of 4.
                Gunluk_Haftalik_Kalan_Gun_Sayisi = Haftalik_Toplam - Ekders_Hakki_Tamamlandimi
            End If

            If Gunluk_Haftalik_Kalan_Gun_Sayisi > 30 Then Gunluk_Haftalik_Kalan_Gun_Sayisi = 30

            Kac_Kez_Tekrarli_Dolasalim = 1

            ' Each pass walks days 0 to 6 and moves one unit from every day still above 1, until
            ' the excess is used up or 30 passes have run. Example: week 4,3,0,2,0,0,0 with excess
            ' 4. Pass 1 takes from days 0, 1 and 3, and pass 2 takes from day 0. That keeps
            ' 2,2,0,1 and moves 2,1,0,1.
            Do While Gunluk_Haftalik_Kalan_Gun_Sayisi > 0 And Kac_Kez_Tekrarli_Dolasalim < 31

                B_Kolon_No = 0
                Do
                    If Gunluk_Haftalik_Kalan_Gun_Sayisi > 0 AndAlso Val(Gunluk(B_Kolon_No)) > 1 Then
                        Gunluk(B_Kolon_No) = Val(Gunluk(B_Kolon_No)) - 1
                        Ekders_Yap(B_Kolon_No) = Val(Ekders_Yap(B_Kolon_No)) + 1
                        Gunluk_Haftalik_Kalan_Gun_Sayisi = Gunluk_Haftalik_Kalan_Gun_Sayisi - 1
                    End If
                    B_Kolon_No = B_Kolon_No + 1
                Loop Until B_Kolon_No > 6

                Kac_Kez_Tekrarli_Dolasalim = Kac_Kez_Tekrarli_Dolasalim + 1

            Loop

            ' The counter passes 30 only when all 30 passes ran. Either the excess ran out on the
            ' last pass, in which case nothing more happens, or every day was already at 1 or 0.
            ' This phase then walks from day 6 back to day 0 and may empty days, so 1,1,1,1,1,0,0
            ' with an excess of 3 keeps 1,1,0,0,0,0,0.
            If Kac_Kez_Tekrarli_Dolasalim > 30 Then
                Do While Gunluk_Haftalik_Kalan_Gun_Sayisi > 0
                    B_Kolon_No = 6
                    Do
                        If Gunluk_Haftalik_Kalan_Gun_Sayisi > 0 AndAlso Val(Gunluk(B_Kolon_No)) > 0 Then
                            Gunluk(B_Kolon_No) = Val(Gunluk(B_Kolon_No)) - 1
                            Ekders_Yap(B_Kolon_No) = Val(Ekders_Yap(B_Kolon_No)) + 1
                            Gunluk_Haftalik_Kalan_Gun_Sayisi = Gunluk_Haftalik_Kalan_Gun_Sayisi - 1
                        End If
                        B_Kolon_No = B_Kolon_No - 1
                    Loop Until B_Kolon_No < 0

                    Kac_Kez_Tekrarli_Dolasalim = Kac_Kez_Tekrarli_Dolasalim + 1

                Loop
            End If

            ' With a remembered red day, one unit is removed from the +2 row without being added
            ' to the +1 row, so those two rows then sum to one less than the source week.
            If OBN_B_Kontrol_Yapilacakmi = True Then
                Obn_B_Kontrol_Bayraklari_Yeri = False
                For B_Kolon_No = B_Baslangic_Kolon_No To B_Baslangic_Kolon_No + 6
                    ' Gunluk and Ekders_Yap are indexed by the offset inside the week, hence
                    ' B_Kolon_No − B_Baslangic_Kolon_No.
                    If Gunluk(B_Kolon_No - B_Baslangic_Kolon_No) = "0" Then
                        DataGridView5.Rows(DP_SatirNo + 1).Cells(B_Kolon_No).Value = ""
                    Else
                        DataGridView5.Rows(DP_SatirNo + 1).Cells(B_Kolon_No).Value = Gunluk(B_Kolon_No - B_Baslangic_Kolon_No)
                    End If

                    ' Summed from the kept values as written, so this total matches the +1 row.
                    OkutmanBaskaHoca = OkutmanBaskaHoca + Gunluk(B_Kolon_No - B_Baslangic_Kolon_No)

                    If B_Kolon_No = OBN_B_Kontrol_Sonrstinde Then
                        If Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) = "0" Then
                            DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value = ""
                        Else
                            ' A remembered day that moved exactly 1 is written as 0 rather than
                            ' left blank.
                            DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value = Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) - 1
                            Ekders_Kullan_Toplami = Ekders_Kullan_Toplami + (Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) - 1)
                            Obn_B_Kontrol_Bayraklari_Yeri = True
                        End If
                    Else
                        If Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) = "0" Then
                            DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value = ""
                        Else
                            DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value = Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No)
                            Ekders_Kullan_Toplami = Ekders_Kullan_Toplami + Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No)
                        End If
                    End If

                Next B_Kolon_No

                ' If the remembered day moved nothing, the unit comes from the first day of the
                ' week that moved any, by decrementing the cell just written. If no day moved
                ' anything, nothing is deducted.
                If Obn_B_Kontrol_Bayraklari_Yeri = False Then
                    For B_Kolon_No = B_Baslangic_Kolon_No To B_Baslangic_Kolon_No + 6
                        If Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) <> "0" And Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) <> "" Then
                            DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value = DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value - 1
                            Ekders_Kullan_Toplami = Ekders_Kullan_Toplami - 1
                            Exit For
                        End If
                    Next B_Kolon_No
                End If

            Else   '  O halde karsi hocaya hic kirma fiili rehberlik yok...

                ' Without a remembered red day, both rows are written as computed, with zeros
                ' shown as blanks.
                For B_Kolon_No = B_Baslangic_Kolon_No To B_Baslangic_Kolon_No + 6
                    If Gunluk(B_Kolon_No - B_Baslangic_Kolon_No) = "0" Then
                        DataGridView5.Rows(DP_SatirNo + 1).Cells(B_Kolon_No).Value = ""
                    Else
                        DataGridView5.Rows(DP_SatirNo + 1).Cells(B_Kolon_No).Value = Gunluk(B_Kolon_No - B_Baslangic_Kolon_No)
                    End If

                    If Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) = "0" Then
                        DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value = ""
                    Else
                        DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value = Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No)
                        Ekders_Kullan_Toplami = Ekders_Kullan_Toplami + Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No)
                    End If
                    OkutmanBaskaHoca = OkutmanBaskaHoca + Gunluk(B_Kolon_No - B_Baslangic_Kolon_No)
                Next B_Kolon_No

            End If

        Next B_Baslangic_Kolon_No

        ' The totals cover full weeks only, and Toplam_Duzelt then takes the end-day columns out
        ' of each.
        Call Toplam_Duzelt(DP_SatirNo, Toplam_Haftalik_Ekders_Toplami)
        Call Toplam_Duzelt(DP_SatirNo + 1, OkutmanBaskaHoca)
        Call Toplam_Duzelt(DP_SatirNo + 2, Ekders_Kullan_Toplami)

        Return 1

    End Function


    ''' <summary>
    ''' Writes the same rows and applies the same red-day deduction as Ekders_Dagit_Yontem1, but the
    ''' limit is used up day by day from the start of each week. Earlier days are kept whole, and
    ''' everything after the limit is reached moves to the +2 row, up to 30 per week.
    ''' </summary>
    Public Function Ekders_Dagit_Yontem2(ByVal DP_SatirNo As Integer, ByVal fiili_rehberlik_varsa_1saat_dusulsunmu As Char)
        Dim Haftalik_Toplam, OBN_B_Kontrol_Sonrstinde, Ekders_Hakki_Kalan_Fatura As Integer
        Dim OkutmanBaskaHoca, B_Baslangic_Kolon_No, B_Kolon_No, Gun_Sirasi As Integer
        Dim Ekders_Hakki, Toplam_Haftalik_Ekders_Toplami, Kullanilan_Haftalik_Ekders_Toplami As Integer
        Dim OBN_B_Kontrol_Yapilacakmi, Obn_B_Kontrol_Bayraklari_Yeri As Boolean

        Dim Ekders_Kalan As String
        Dim Gunluk(7), Ekders_Yap(7) As String

        Toplam_Haftalik_Ekders_Toplami = 0

        Kullanilan_Haftalik_Ekders_Toplami = 0

        OkutmanBaskaHoca = 0

        For B_Baslangic_Kolon_No = 3 To Gun_Sayisi - 4 Step 7

            Application.DoEvents()

            Gun_Sirasi = 0

            ' The limit is reset every week, so each week gets the full value from DataGridView6
            ' column 5.
            Ekders_Hakki_Kalan_Fatura = DataGridView6.Rows(DP_SatirNo).Cells(5).Value

            OBN_B_Kontrol_Yapilacakmi = False

            If fiili_rehberlik_varsa_1saat_dusulsunmu = "E" Then
                For B_Kolon_No = B_Baslangic_Kolon_No To B_Baslangic_Kolon_No + 6
                    If DataGridView5.Rows(DP_SatirNo).Cells(B_Kolon_No).Style.ForeColor = System.Drawing.Color.Red Then
                        Ekders_Kalan = DataGridView5.Rows(DP_SatirNo).Cells(B_Kolon_No).Value
                        If Len(Trim(Ekders_Kalan)) > 0 And IsNumeric(Ekders_Kalan) And (Trim(Ekders_Kalan) <> "0") And DataGridView1.Rows(1).Cells(B_Kolon_No - 3).Value <> "P" Then
                            OBN_B_Kontrol_Yapilacakmi = True
                            OBN_B_Kontrol_Sonrstinde = B_Kolon_No
                        End If
                    End If
                Next B_Kolon_No
            End If

            For B_Kolon_No = B_Baslangic_Kolon_No To B_Baslangic_Kolon_No + 6
                Ekders_Kalan = DataGridView5.Rows(DP_SatirNo).Cells(B_Kolon_No).Value
                If (Len(Trim(Ekders_Kalan)) = 0 Or (Not IsNumeric(Ekders_Kalan))) Then Ekders_Kalan = "0"
                Gunluk(Gun_Sirasi) = Ekders_Kalan
                Ekders_Yap(Gun_Sirasi) = "0"
                Toplam_Haftalik_Ekders_Toplami = Toplam_Haftalik_Ekders_Toplami + Ekders_Kalan
                Gun_Sirasi = Gun_Sirasi + 1
            Next B_Kolon_No

            ' A day within the remaining budget is kept whole, the day that crosses the budget is
            ' split, and later days move entirely. Example: budget 5 and week 3,4,2 keeps 3,2,0
            ' and moves 0,2,2.
            For B_Kolon_No = B_Baslangic_Kolon_No To B_Baslangic_Kolon_No + 6
                If Gunluk(B_Kolon_No - B_Baslangic_Kolon_No) <= Ekders_Hakki_Kalan_Fatura Then
                    Ekders_Hakki_Kalan_Fatura = Ekders_Hakki_Kalan_Fatura - Gunluk(B_Kolon_No - B_Baslangic_Kolon_No)
                Else
                    ' The zero test must come before the branch that sets the budget to 0; in the
                    ' reverse order, a split day would then be moved whole as well.
                    If Ekders_Hakki_Kalan_Fatura = 0 Then
                        Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) = Gunluk(B_Kolon_No - B_Baslangic_Kolon_No)
                        Gunluk(B_Kolon_No - B_Baslangic_Kolon_No) = "0"
                    End If
                    If Ekders_Hakki_Kalan_Fatura > 0 Then
                        Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) = Gunluk(B_Kolon_No - B_Baslangic_Kolon_No) - Ekders_Hakki_Kalan_Fatura
                        Gunluk(B_Kolon_No - B_Baslangic_Kolon_No) = Ekders_Hakki_Kalan_Fatura
                        Ekders_Hakki_Kalan_Fatura = 0
                    End If
                End If
            Next B_Kolon_No

            Haftalik_Toplam = 0

            For B_Kolon_No = B_Baslangic_Kolon_No To B_Baslangic_Kolon_No + 6

                If Len(Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No)) = 0 Then
                    Ekders_Hakki = 0
                Else
                    Ekders_Hakki = Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No)
                End If


                ' The day that crosses 30 moves only what fits, its kept value is replaced by the
                ' overflow, and later days move nothing. Example: moved values 0,20,15 become
                ' 0,20,10, and the third day's kept value is set to 5.
                If Haftalik_Toplam + Ekders_Hakki > 30 Then
                    Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) = 30 - Haftalik_Toplam
                    Gunluk(B_Kolon_No - B_Baslangic_Kolon_No) = Ekders_Hakki + Haftalik_Toplam - 30
                    Haftalik_Toplam = 30
                Else
                    Haftalik_Toplam = Haftalik_Toplam + Ekders_Hakki
                End If

                ' Both totals are taken before the red-day deduction, which later subtracts its
                ' unit from Kullanilan_Haftalik_Ekders_Toplami.
                OkutmanBaskaHoca = OkutmanBaskaHoca + Gunluk(B_Kolon_No - B_Baslangic_Kolon_No)
                Kullanilan_Haftalik_Ekders_Toplami = Kullanilan_Haftalik_Ekders_Toplami + Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No)

            Next B_Kolon_No

            ' The remembered day's moved value is written one lower. If that day moved nothing,
            ' the first day that moved any gives up one unit instead.
            If OBN_B_Kontrol_Yapilacakmi = True Then

                Obn_B_Kontrol_Bayraklari_Yeri = False

                For B_Kolon_No = B_Baslangic_Kolon_No To B_Baslangic_Kolon_No + 6
                    If Gunluk(B_Kolon_No - B_Baslangic_Kolon_No) = "0" Then
                        DataGridView5.Rows(DP_SatirNo + 1).Cells(B_Kolon_No).Value = ""
                    Else
                        DataGridView5.Rows(DP_SatirNo + 1).Cells(B_Kolon_No).Value = Gunluk(B_Kolon_No - B_Baslangic_Kolon_No)
                    End If


                    If B_Kolon_No = OBN_B_Kontrol_Sonrstinde Then
                        If Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) = "0" Then
                            DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value = ""
                        Else
                            DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value = Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) - 1
                            Kullanilan_Haftalik_Ekders_Toplami = Kullanilan_Haftalik_Ekders_Toplami - 1
                            Obn_B_Kontrol_Bayraklari_Yeri = True
                        End If
                    Else
                        If Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) = "0" Then
                            DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value = ""
                        Else
                            DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value = Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No)
                        End If
                    End If
                Next B_Kolon_No

                If Obn_B_Kontrol_Bayraklari_Yeri = False Then
                    For B_Kolon_No = B_Baslangic_Kolon_No To B_Baslangic_Kolon_No + 6
                        If Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) <> "0" And Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) <> "" Then
                            DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value = DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value - 1
                            Kullanilan_Haftalik_Ekders_Toplami = Kullanilan_Haftalik_Ekders_Toplami - 1
                            Exit For
                        End If
                    Next B_Kolon_No
                End If

            Else

                For B_Kolon_No = B_Baslangic_Kolon_No To B_Baslangic_Kolon_No + 6
                    If Gunluk(B_Kolon_No - B_Baslangic_Kolon_No) = "0" Then
                        DataGridView5.Rows(DP_SatirNo + 1).Cells(B_Kolon_No).Value = ""
                    Else
                        DataGridView5.Rows(DP_SatirNo + 1).Cells(B_Kolon_No).Value = Gunluk(B_Kolon_No - B_Baslangic_Kolon_No)
                    End If

                    If Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No) = "0" Then
                        DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value = ""
                    Else
                        DataGridView5.Rows(DP_SatirNo + 2).Cells(B_Kolon_No).Value = Ekders_Yap(B_Kolon_No - B_Baslangic_Kolon_No)
                    End If

                Next B_Kolon_No

            End If

        Next B_Baslangic_Kolon_No

        ' Same three totals as in Ekders_Dagit_Yontem1, adjusted for the end-day columns by
        ' Toplam_Duzelt.
        Call Toplam_Duzelt(DP_SatirNo, Toplam_Haftalik_Ekders_Toplami)
        Call Toplam_Duzelt(DP_SatirNo + 1, OkutmanBaskaHoca)
        Call Toplam_Duzelt(DP_SatirNo + 2, Kullanilan_Haftalik_Ekders_Toplami)

        Return 1

    End Function

    ''' <summary>
    ''' For each full week of row Nobet_satiri, keeps cells coloured Renk_Sabit and clears the rest.
    ''' A week with no such cell gets 3 on one chosen day, unless that day is blocked. The day is
    ''' chosen from a code in DataGridView6 row Baslangic, and DataGridView5 row Baslangic supplies
    ''' per-day markers.
    ''' </summary>
    Public Function Nobet_Dagit(ByVal Nobet_satiri As Integer, ByVal Baslangic As Integer)
        Dim Renk As String
        Dim Nobet_Toplami As Integer = 0
        Dim Dag_Bas_No As Integer
        Dim Sutun2 As Integer

        ' An unmatched or empty code leaves Dag_Bas_No at 0, the first day of each block, and "Cr"
        ' gives 2.
        Renk = DataGridView6.Rows(Baslangic).Cells(7).Value
        If Renk = "Pt" Then Dag_Bas_No = 0
        If Renk = "Sl" Then Dag_Bas_No = 1
        If Renk = "Cr" Then Dag_Bas_No = 2
        If Renk = "Pr" Then Dag_Bas_No = 3
        If Renk = "Cu" Then Dag_Bas_No = 4

        ' Uses the same full-week blocks as the distribution methods, so a trailing partial week
        ' is neither cleared nor filled.
        For Sutun = 3 To Gun_Sayisi - 4 Step 7

            Application.DoEvents()

            Dim NobetVarmi As Boolean = False
            For Sutun2 = Sutun To Sutun + 6 Step 1
                ' Fixed-colour cells count as already placed: their numeric values go into the
                ' total, and the week gets no new value. All other cells are blanked, which
                ' removes values from an earlier run.
                If DataGridView5.Rows(Nobet_satiri).Cells(Sutun2).Style.BackColor = Renk_Sabit Then
                    NobetVarmi = True
                    If IsNumeric(DataGridView5.Rows(Nobet_satiri).Cells(Sutun2).Value) Then
                        Nobet_Toplami = Nobet_Toplami + DataGridView5.Rows(Nobet_satiri).Cells(Sutun2).Value
                    End If
                Else
                    DataGridView5.Rows(Nobet_satiri).Cells(Sutun2).Value = ""
                End If
            Next Sutun2

            If NobetVarmi = False Then
                ' Example: block start 10 with code "Cr" targets column 12, which is DataGridView1
                ' column 9.
                Sutun2 = Sutun + Dag_Bas_No
                ' The day is skipped if its DataGridView1 row 1 marker is B, R, S, A or P, or if
                ' the trimmed DataGridView5 cell in row Baslangic is A, S, M, Y or X. A skipped
                ' week stays empty rather than moving to another day.
                If DataGridView1.Rows(1).Cells(Sutun2 - 3).Value <> "B" And DataGridView1.Rows(1).Cells(Sutun2 - 3).Value <> "R" And DataGridView1.Rows(1).Cells(Sutun2 - 3).Value <> "S" And DataGridView1.Rows(1).Cells(Sutun2 - 3).Value <> "A" And DataGridView1.Rows(1).Cells(Sutun2 - 3).Value <> "P" AndAlso Trim(DataGridView5.Rows(Baslangic).Cells(Sutun2).Value) <> "A" And Trim(DataGridView5.Rows(Baslangic).Cells(Sutun2).Value) <> "S" And Trim(DataGridView5.Rows(Baslangic).Cells(Sutun2).Value) <> "M" And Trim(DataGridView5.Rows(Baslangic).Cells(Sutun2).Value) <> "Y" And Trim(DataGridView5.Rows(Baslangic).Cells(Sutun2).Value) <> "X" Then
                    DataGridView5.Rows(Nobet_satiri).Cells(Sutun2).Value = "3"
                    Nobet_Toplami = Nobet_Toplami + 3
                End If
            End If

        Next Sutun

        ' Passes the sum of kept and newly placed values, and Toplam_Duzelt then removes the
        ' end-day columns from it.
        Call Toplam_Duzelt(Nobet_satiri, Nobet_Toplami)
        Return 1

    End Function


End Class
