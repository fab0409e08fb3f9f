' Recalculates a monthly grid of teacher hours in DataGridView5, one block of rows per teacher,
' and sets up the form that shows it. DataGridView7 lists each block's first and last row, and
' DataGridView6 holds per-block settings in the row at the block's first index.
' Tumunu_Yeniden_Hesapla walks those ranges and sends administrator codes to
' Yeniden_Hesapla_Yonetici and every other block to Yeniden_Hesapla. Both fill derived rows at
' fixed offsets from the block start and then call Toplam_Duzelt with the amount they placed. The
' Otomatik_Hesaplama and Hesapla flags are switched off around table rebuilding and date setting,
' and switched back on afterwards.
Imports System.Data.OleDb
Imports System.IO.Compression

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Function Tumunu_Yeniden_Hesapla()
        ' With no ranges the loop is skipped, but the wait label is still reset and hidden below.
        If DataGridView7.Rows.Count > 0 Then
            ExcelBekle.Text = "Tablonuz Hesaplaniyor." & vbCr & "Lutfen Bekleyiniz..." & vbCr & "0/" & DataGridView7.Rows.Count
            ExcelBekle.Refresh()
            Dim he_Baslangic, he_Bitis, z As Integer
            For z = 0 To DataGridView7.Rows.Count - 1
                ' Column 0 of DataGridView7 holds the block's first row in DataGridView5 and
                ' column 1 its last row. The same first index also selects the settings row in
                ' DataGridView6.
                he_Baslangic = DataGridView7.Rows(z).Cells(0).Value
                he_Bitis = DataGridView7.Rows(z).Cells(1).Value

                ' Column 1 of the settings row holds a type code. Five codes map to single-letter
                ' kinds for the administrator path; any other value, including an empty one, takes
                ' the teacher path with column 0 as the teacher code.
                If DataGridView6.Rows(he_Baslangic).Cells(1).Value = "MD" Then
                    Yeniden_Hesapla_Yonetici(he_Baslangic, he_Bitis, "M")
                ElseIf DataGridView6.Rows(he_Baslangic).Cells(1).Value = "YR" Then
                    Yeniden_Hesapla_Yonetici(he_Baslangic, he_Bitis, "Y")
                ElseIf DataGridView6.Rows(he_Baslangic).Cells(1).Value = "MB" Then
                    Yeniden_Hesapla_Yonetici(he_Baslangic, he_Bitis, "B")
                ElseIf DataGridView6.Rows(he_Baslangic).Cells(1).Value = "RH" Then
                    Yeniden_Hesapla_Yonetici(he_Baslangic, he_Bitis, "R")
                ElseIf DataGridView6.Rows(he_Baslangic).Cells(1).Value = "PM" Then
                    Yeniden_Hesapla_Yonetici(he_Baslangic, he_Bitis, "P")
                Else
                    Yeniden_Hesapla(he_Baslangic, he_Bitis, "E", DataGridView6.Rows(he_Baslangic).Cells(0).Value)
                End If
                ' The counter counts finished blocks, so with 12 blocks it runs 1/12 … 12/12.
                ' Refresh repaints the label at once, because the loop holds the UI thread.
                ExcelBekle.Text = "Tablonuz Hesaplaniyor." & vbCr & "Lutfen Bekleyiniz..." & vbCr & z + 1 & "/" & DataGridView7.Rows.Count
                ExcelBekle.Refresh()
            Next
        End If
        ' The text is reset before hiding so the label shows the generic message the next time it
        ' is made visible.
        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & vbCr & "Lutfen Bekleyiniz..."
        ExcelBekle.Visible = False
        Return 1
    End Function
    ''' <summary>
    ''' Rebuilds one teacher block. Row Baslangic holds the day values; the method fills row +4 with
    ''' duty marks, writes 3s into the row named by settings column 13, calls the duty and DYK
    ''' distributors, fills row +3 with planned hours, and can re-total the extra rows. Day columns
    ''' start at index 3, and DataGridView1 row 1, column j-3, holds the marker for day column j.
    ''' </summary>
    Function Yeniden_Hesapla(ByVal Baslangic As Integer, ByVal Bitis As Integer, Optional ByVal Ilave_Satirlar_Hesaplanacakmi As Char = "E", Optional ByVal ogretmenkodu As String = "") As Object
        Dim i, j, x, pt, sl, Topla, y, z, l, ara_top, Planlanan_Toplam, Ara_Toplam_Sorumlu_Fazla_Calismasi As Integer
        Dim Ozel_Rapor_Var As Boolean
        Dim Kod As String
        Dim Hucre_Arkaplan_Rengi As Char = "E"
        ' Looks up the teacher by code in column 0. Only an "H" in column 12 switches the flag,
        ' which turns off the fallback duty mark below; an unknown code leaves it at "E".
        For l = 0 To OgretmenlerDataGridView.Rows.Count - 1
            If OgretmenlerDataGridView.Rows(l).Cells(0).Value = ogretmenkodu Then
                If OgretmenlerDataGridView.Rows(l).Cells(12).Value = "H" Then
                    Hucre_Arkaplan_Rengi = "H"
                    Exit For
                End If
            End If
        Next
        If Hesaplama_Yontemi = "a" Then
            Ekders_Dagit_Yontem1(Baslangic, "E")
        Else
            Ekders_Dagit_Yontem2(Baslangic, "E")
        End If
        Ara_Toplam_Sorumlu_Fazla_Calismasi = 0
        ' Weekly windows are seven columns wide and i stops at Gun_Sayisi-4, so only full weeks
        ' inside columns 3..Gun_Sayisi+2 are visited. With Gun_Sayisi=31, i is 3, 10, 17, 24,
        ' covering columns 3..30, and columns 31..33 are left alone.
        For i = 3 To Gun_Sayisi - 4 Step 7
            ' DoEvents keeps the form responsive during long recalculations.
            Application.DoEvents()
            x = 0
            Ozel_Rapor_Var = False
            For j = i To i + 6
                ' A red day cell marks a week with a set duty day. x keeps the last red column,
                ' and it can only be above 0 when one was found, because j starts at 3. A red cell
                ' that is blank, non-numeric or "0" raises Ozel_Rapor_Var.
                If DataGridView5.Rows(Baslangic).Cells(j).Style.ForeColor = Drawing.Color.Red Then
                    x = j
                    If Len(Trim(DataGridView5.Rows(Baslangic).Cells(j).Value)) = 0 Or IsNumeric(DataGridView5.Rows(Baslangic).Cells(j).Value) = False Or Trim(DataGridView5.Rows(Baslangic).Cells(j).Value) = "0" Then
                        Ozel_Rapor_Var = True
                    End If
                End If
                ' Row +4 is cleared for the whole week before any mark is placed, so old marks
                ' never survive a recalculation.
                DataGridView5.Rows(Baslangic + 4).Cells(j).Value = ""
            Next
            ' A valid red cell gets the 2-hour mark unless its day is marked "P". Otherwise, when
            ' the teacher allows it, the fallback scans the week from its last column backwards
            ' and marks only the latest day with a non-zero number.
            If x > 0 And Not Ozel_Rapor_Var Then
                If DataGridView1.Rows(1).Cells(x - 3).Value <> "P" Then
                    DataGridView5.Rows(Baslangic + 4).Cells(x).Value = "2"
                    Ara_Toplam_Sorumlu_Fazla_Calismasi = Ara_Toplam_Sorumlu_Fazla_Calismasi + 2
                End If
            Else
                If Hucre_Arkaplan_Rengi = "E" Then
                    Dim nobet_koydu As Boolean = False ' BU satiri ekdersizze ekliyoruz. Diger satirda nobet bulamadiysak ve ekdersiz varsa onu verecek. 
                    For j = i + 6 To i Step -1
                        ' nobet_koydu stops the scan after one mark, so a week gets at most 2. For
                        ' example, with non-zero values in columns 4 and 7 of week 3..9, only
                        ' column 7 receives "2".
                        If Len(Trim(DataGridView5.Rows(Baslangic).Cells(j).Value)) > 0 And IsNumeric(DataGridView5.Rows(Baslangic).Cells(j).Value) And Trim(DataGridView5.Rows(Baslangic).Cells(j).Value) <> "0" And Not nobet_koydu Then
                            If DataGridView1.Rows(1).Cells(j - 3).Value <> "P" Then
                                DataGridView5.Rows(Baslangic + 4).Cells(j).Value = "2"
                                nobet_koydu = True
                                Ara_Toplam_Sorumlu_Fazla_Calismasi = Ara_Toplam_Sorumlu_Fazla_Calismasi + 2
                            End If
                        End If
                    Next
                End If
            End If
        Next
        ' The running total holds exactly the 2s written above, so row +4's total matches its
        ' marks.
        Toplam_Duzelt(Baslangic + 4, Ara_Toplam_Sorumlu_Fazla_Calismasi)
        ' Settings column 13, when numeric, is a row index. Every day marked "S" that has a
        ' numeric value in row Baslangic gets 3 in that row.
        If IsNumeric(DataGridView6.Rows(Baslangic).Cells(13).Value) Then
            pt = DataGridView6.Rows(Baslangic).Cells(13).Value
            For i = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows(1).Cells(i).Value = "S" Then
                    If Len(Trim(DataGridView5.Rows(Baslangic).Cells(i + 3).Value)) > 0 Then
                        If IsNumeric(DataGridView5.Rows(Baslangic).Cells(i + 3).Value) Then
                            DataGridView5.Rows(pt).Cells(i + 3).Value = 3
                        End If
                    End If
                End If
            Next
        End If
        If IsNumeric(DataGridView6.Rows(Baslangic).Cells(10).Value) Then 'Nobet hesaplama
            sl = DataGridView6.Rows(Baslangic).Cells(10).Value
            Nobet_Dagit(sl, Baslangic)
        End If
        'Ilk Girisin boslugu DYK ve KPSS degeri anlamina gelir.  DYK KPSS Toplamini bulup girer.
        If (IsNumeric(DataGridView6.Rows(Baslangic).Cells(11).Value) Or IsNumeric(DataGridView6.Rows(Baslangic).Cells(12).Value)) Then
            DYK_Dagit(Baslangic)
        End If
        Planlanan_Toplam = 0
        ' For each week, the source hours are row Baslangic plus each extra row
        ' (Baslangic+5..Bitis) whose settings column 0 is "E". Planlama_Bul turns this sum into
        ' the amount to spread across row +3, which is cleared first.
        For i = 3 To Gun_Sayisi - 4 Step 7
            Topla = 0
            Application.DoEvents()
            For j = i To i + 6
                If IsNumeric(DataGridView5.Rows(Baslangic).Cells(j).Value) Then
                    Topla = Topla + DataGridView5.Rows(Baslangic).Cells(j).Value
                End If
                DataGridView5.Rows(Baslangic + 3).Cells(j).Value = ""
            Next
            ' A difference above 4 means rows exist past the five fixed ones
            ' (Baslangic..Baslangic+4).
            If Bitis - Baslangic > 4 Then
                For j = Baslangic + 5 To Bitis
                    If DataGridView6.Rows(j).Cells(0).Value = "E" Then
                        For x = i To i + 6
                            If IsNumeric(DataGridView5.Rows(j).Cells(x).Value) Then
                                Topla = Topla + DataGridView5.Rows(j).Cells(x).Value
                            End If
                        Next
                    End If
                Next
            End If
            Topla = Planlama_Bul(Topla)
            ara_top = 0
            If Topla <> 0 Then  ' 0 ise baska sorgulamaya gerek yok.
                ' Hands out one unit per eligible day per pass, with at most four passes, so
                ' anything beyond four per eligible day is dropped. For example, 5 units over
                ' eligible columns 3, 4, 5 give 2, 2, 1.
                Do While (Topla > 0 And ara_top < 4)
                    For z = i To i + 6
                        ' And binds tighter than Or here, so a day is eligible when it holds a
                        ' non-zero number or is marked "S". It also needs Topla still above zero.
                        If Topla > 0 AndAlso (Len(Trim(DataGridView5.Rows(Baslangic).Cells(z).Value)) > 0 And IsNumeric(DataGridView5.Rows(Baslangic).Cells(z).Value) And Trim(DataGridView5.Rows(Baslangic).Cells(z).Value) <> "0" Or DataGridView1.Rows(1).Cells(z - 3).Value = "S") Then
                            If IsNumeric(DataGridView5.Rows(Baslangic + 3).Cells(z).Value) Then
                                ' A cell already holding a number is increased; a blank or text
                                ' cell starts at "1".
                                DataGridView5.Rows(Baslangic + 3).Cells(z).Value += 1
                            Else
                                DataGridView5.Rows(Baslangic + 3).Cells(z).Value = "1"
                            End If
                            Topla = Topla - 1
                            Planlanan_Toplam = Planlanan_Toplam + 1
                        End If
                    Next
                    ara_top = 1 + ara_top
                Loop

            End If
        Next
        Toplam_Duzelt(Baslangic + 3, Planlanan_Toplam)
        ' Extra rows are re-totaled only on request. Rows whose label in column 2 begins with 116
        ' or 117 keep their totals.
        If Ilave_Satirlar_Hesaplanacakmi = "E" Then 'Tabloda yavas calismayi engellemek icin hesaplama eki ilave satirlarin hesaplanip hesaplanmamasi teyit ediliyor.
            For l = Baslangic + 5 To Bitis
                ' Substring needs at least three characters of label text in column 2.
                Kod = DataGridView5.Rows(l).Cells(2).Value.Substring(0, 3)
                If Kod <> "116" And Kod <> "117" Then
                    Topla = 0
                    ' These totals span every day column, 3..Gun_Sayisi+2, including the partial
                    ' week that the weekly loops skip.
                    For y = 3 To Gun_Sayisi + 2
                        If IsNumeric(DataGridView5.Rows(l).Cells(y).Value) Then
                            Topla = Topla + DataGridView5.Rows(l).Cells(y).Value
                        End If
                    Next
                    Toplam_Duzelt(l, Topla)
                End If
            Next
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Adds a fixed per-weekday amount for an administrator kind to the first five columns of each
    ''' week, then runs duty and DYK distribution as the teacher path does. The target row is
    ''' Baslangic+2, or the row named in settings column 13 when column 6 is "E".
    ''' </summary>
    Function Yeniden_Hesapla_Yonetici(ByVal Baslangic As Integer, ByVal Bitis As Integer, ByVal Turu As Char) As Object
        Dim l, xx, z, Ara_Toplam_Sorumsuz_Surucu_Calismasi As Integer
        ' Only indexes 0..4 are filled. An unmatched Turu leaves all of them 0, so the loops below
        ' would add nothing.
        Dim yd_Sabitleri(5) As Integer
        Dim Nobet_lutfen As Char = DataGridView6.Rows(Baslangic).Cells(6).Value
        Dim ozel_Nobet_Satiri As Integer = 0
        If Nobet_lutfen = "E" Then
            ozel_Nobet_Satiri = DataGridView6.Rows(Baslangic).Cells(13).Value
        End If
        If Hesaplama_Yontemi = "a" Then
            ' This path passes "H" where the teacher path passes "E".
            Ekders_Dagit_Yontem1(Baslangic, "H")
        Else
            Ekders_Dagit_Yontem2(Baslangic, "H")
        End If
        If Turu = "M" Then
            yd_Sabitleri(0) = MD_pt
            yd_Sabitleri(1) = MD_sl
            yd_Sabitleri(2) = MD_cr
            yd_Sabitleri(3) = MD_pr
            yd_Sabitleri(4) = MD_cm
        End If

        If Turu = "Y" Then
            yd_Sabitleri(0) = YR_pt
            yd_Sabitleri(1) = YR_sl
            yd_Sabitleri(2) = YR_cr
            yd_Sabitleri(3) = YR_pr
            yd_Sabitleri(4) = YR_cm
        End If

        If Turu = "B" Then
            yd_Sabitleri(0) = MB_pt
            yd_Sabitleri(1) = MB_sl
            yd_Sabitleri(2) = MB_cr
            yd_Sabitleri(3) = MB_pr
            yd_Sabitleri(4) = MB_cm
        End If

        If Turu = "R" Then
            yd_Sabitleri(0) = RH_pt
            yd_Sabitleri(1) = RH_sl
            yd_Sabitleri(2) = RH_cr
            yd_Sabitleri(3) = RH_pr
            yd_Sabitleri(4) = RH_cm
        End If

        If Turu = "P" Then
            yd_Sabitleri(0) = PM_pt
            yd_Sabitleri(1) = PM_sl
            yd_Sabitleri(2) = PM_cr
            yd_Sabitleri(3) = PM_pr
            yd_Sabitleri(4) = PM_cm
        End If

        Ara_Toplam_Sorumsuz_Surucu_Calismasi = 0
        If Nobet_lutfen = "H" Then
            For l = 3 To Gun_Sayisi - 4 Step 7
                Application.DoEvents()
                z = 0
                For xx = l To l + 4
                    ' A day is skipped when its source cell holds non-numeric text. z still
                    ' advances, so each column keeps the constant for its position in the week.
                    If IsNumeric(DataGridView5.Rows(Baslangic).Cells(xx).Value) Or Len(Trim(DataGridView5.Rows(Baslangic).Cells(xx).Value)) = 0 Then
                        If IsNumeric(DataGridView5.Rows(Baslangic + 2).Cells(xx).Value) Then
                            DataGridView5.Rows(Baslangic + 2).Cells(xx).Value = DataGridView5.Rows(Baslangic + 2).Cells(xx).Value + yd_Sabitleri(z)
                            ' The running total takes the cell's whole new value. A cell holding 2
                            ' with a constant of 3 becomes 5 and adds 5, not 3.
                            Ara_Toplam_Sorumsuz_Surucu_Calismasi = Ara_Toplam_Sorumsuz_Surucu_Calismasi + DataGridView5.Rows(Baslangic + 2).Cells(xx).Value
                        Else
                            DataGridView5.Rows(Baslangic + 2).Cells(xx).Value = yd_Sabitleri(z)
                            Ara_Toplam_Sorumsuz_Surucu_Calismasi = Ara_Toplam_Sorumsuz_Surucu_Calismasi + yd_Sabitleri(z)
                        End If
                    End If
                    z = z + 1
                Next
            Next
            Toplam_Duzelt(Baslangic + 2, Ara_Toplam_Sorumsuz_Surucu_Calismasi)
        Else '13 satir icin yapilan yonetici yazma bolumu haftada 1 gun yapan kisiler icin...
            ' Same loop as above, but writing into the row taken from settings column 13.
            For l = 3 To Gun_Sayisi - 4 Step 7
                Application.DoEvents()
                z = 0
                For xx = l To l + 4
                    If IsNumeric(DataGridView5.Rows(Baslangic).Cells(xx).Value) Or Len(Trim(DataGridView5.Rows(Baslangic).Cells(xx).Value)) = 0 Then
                        If IsNumeric(DataGridView5.Rows(ozel_Nobet_Satiri).Cells(xx).Value) Then
                            DataGridView5.Rows(ozel_Nobet_Satiri).Cells(xx).Value = DataGridView5.Rows(ozel_Nobet_Satiri).Cells(xx).Value + yd_Sabitleri(z)
                            Ara_Toplam_Sorumsuz_Surucu_Calismasi = Ara_Toplam_Sorumsuz_Surucu_Calismasi + DataGridView5.Rows(ozel_Nobet_Satiri).Cells(xx).Value
                        Else
                            DataGridView5.Rows(ozel_Nobet_Satiri).Cells(xx).Value = yd_Sabitleri(z)
                            Ara_Toplam_Sorumsuz_Surucu_Calismasi = Ara_Toplam_Sorumsuz_Surucu_Calismasi + yd_Sabitleri(z)
                        End If
                    End If
                    z = z + 1
                Next
            Next
            Toplam_Duzelt(ozel_Nobet_Satiri, Ara_Toplam_Sorumsuz_Surucu_Calismasi)
        End If

        If IsNumeric(DataGridView6.Rows(Baslangic).Cells(10).Value) Then 'Nobet hesaplama
            z = DataGridView6.Rows(Baslangic).Cells(10).Value
            Nobet_Dagit(z, Baslangic)
        End If
        'Ilk Girisin boslugu DYK ve KPSS degeri anlamina gelir.  DYK KPSS Toplamini bulup girer.
        If IsNumeric(DataGridView6.Rows(Baslangic).Cells(11).Value) Or IsNumeric(DataGridView6.Rows(Baslangic).Cells(12).Value) Then
            DYK_Dagit(Baslangic)
        End If

        Return 1
    End Function

    ''' <summary>
    ''' Otomatik_Hesaplama is held off while the empty table is built, so code that reads the flag
    ''' sees it off throughout the rebuild.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Otomatik_Hesaplama = False
        Bos_Tabloyu_Hazirla()
        Otomatik_Hesaplama = True
    End Sub

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Double buffering reduces flicker on the large day grid.
        ExtensionMethods.DoubleBuffered(DataGridView5, True)

        Otomatik_Hesaplama = False
        ' Loads only teachers of the current type into the data set behind
        ' OgretmenlerDataGridView, which the teacher-count check below depends on.
        Me.OgretmenlerTableAdapter.Ogretmen_Turune_Gore_Bul(VerilerDataSet.ogretmenler, Ogretmenin_Turu)
        Label11.Visible = False
        Label6.Text = ""

        DataGridView6.Rows.Clear()
        DataGridView7.Rows.Clear()
        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & vbCr & "Lutfen Bekleyin..."
        ' With no teacher the form closes here (Close: a form disposed during its own Load makes
        ' ShowDialog throw under Mono).
        If OgretmenlerDataGridView.Rows.Count = 0 Then
            MsgBox("          Programa Kayitli ve Ders Ucretli Olmayan Hicbir Ogretmen Bulunamadi. Lutfen Once Ana Sayfaya Donup, Burada Kasiften Ogretmenlerinizi Programa Aliniz veya Kendiniz Ogretmenlerinizi Kaydediniz.", MsgBoxStyle.OkOnly, "Ogretmen Yok")
            Close()
        Else
            ' Teachers are sorted by column 1 before the grids are prepared.
            OgretmenlerDataGridView.Sort(OgretmenlerDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
            DataGridView1.Width = 0
            DataGridView2.Width = 0
            DataGridView3.Width = 0
            DataGridView4.Width = 0
            DataGridView5.Width = 0
            Ogretmen_Sayisi = OgretmenlerDataGridView.Rows.Count
            If Ogretmen_Sayisi = 0 Then
                MsgBox("          Programa Kayitli ve Ders Ucretli Olmayan Hicbir Ogretmen Bulunamadi. Lutfen Once Ana sayfadan (Ogretmenler) Sayfasina Giderek Kasif Veritabaninizdaki Ogretmenleri Programa Kaydedin.", MsgBoxStyle.OkOnly, "Ogretmen Bulunamadi")
                Close()
            End If

            ExcelBekle.Visible = False
            ' Making the selection colors equal the normal colors hides selection highlighting in
            ' grids 2–4.
            DataGridView2.DefaultCellStyle.SelectionBackColor = DataGridView2.DefaultCellStyle.BackColor
            DataGridView2.DefaultCellStyle.SelectionForeColor = DataGridView2.DefaultCellStyle.ForeColor

            DataGridView3.DefaultCellStyle.SelectionBackColor = DataGridView3.DefaultCellStyle.BackColor
            DataGridView3.DefaultCellStyle.SelectionForeColor = DataGridView3.DefaultCellStyle.ForeColor

            DataGridView4.DefaultCellStyle.SelectionBackColor = DataGridView4.DefaultCellStyle.BackColor
            DataGridView4.DefaultCellStyle.SelectionForeColor = DataGridView4.DefaultCellStyle.ForeColor
        End If
        Try
            ' Saves the two button images into the streams and keeps their bytes. A failure only
            ' shows a message, and the form stays open.
            PictureBox1.Image.Save(Btn_Beyaz, PictureBox1.Image.RawFormat)
            PictureBox3.Image.Save(Grnmz, PictureBox3.Image.RawFormat)
            Buton_Beyaz = Btn_Beyaz.ToArray()
            Gorunmez = Grnmz.ToArray()
        Catch ex As Exception
            MsgBox("Yenileme Butonlari Yuklenirken Hata Olustu")
        End Try

    End Sub

    Private Sub Form4_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Mono raises Shown even after Load has closed the form for want of teachers.
        If OgretmenlerDataGridView.Rows.Count = 0 Then Exit Sub
        ' Sets the date range to the whole current month; in a 30-day month that is day 1 to day
        ' 30. Hesapla is off while both pickers change and turned back on only after both are set.
        Dim simdi As Date = Now
        Dim Aylik_Toplam_Gun As Integer = DateTime.DaysInMonth(simdi.Year, simdi.Month)
        Hesapla = False
        DateTimePicker2.Value = New Date(simdi.Year, simdi.Month, Aylik_Toplam_Gun)
        DateTimePicker1.Value = New Date(simdi.Year, simdi.Month, 1)
        Hesapla = True
        ' The holiday bar is built only after the date range is final.
        Tatil_Barini_Olustur("E")

        DataGridView1.Rows(0).ReadOnly = True
        Otomatik_Hesaplama = True
    End Sub

    Private Sub DataGridView5_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellClick

    End Sub

    Private Sub DataGridView5_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellDoubleClick
        Dim satir, sutun As Integer
        Dim rapor_nu As String
        satir = e.RowIndex
        sutun = e.ColumnIndex
        ' Only day columns can be edited here. The first three label columns and the last two
        ' columns are ignored.
        If sutun < 3 Or sutun > DataGridView5.Columns.Count - 3 Then
            Exit Sub
        End If
        ' A day marked "R" in DataGridView1 row 1 blocks any change.
        If DataGridView1.Rows(1).Cells(sutun - 3).Value = "R" Then
            MsgBox("          Islem Yapmak Istediginiz Gun Resmi Tatil Gunudur. Bu Sebeple Bugune, Ders, Rapor veya Sevk Olusturulamaz.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        rapor_nu = DataGridView5.Rows(satir).Cells(2).Value
        ' Under Mono the second click of a double-click has already begun an edit of the cell: only a cell whose
        ' text the user has changed keeps its edit and does not open Form23.
        If rapor_nu = "Ders Programi" And DataGridView5.CurrentCell.EditedFormattedValue = DataGridView5.CurrentCell.FormattedValue Then
            DataGridView5.CancelEdit()
            Form23.satir = satir
            Form23.sutun = sutun
            Form23.Gelen_Satir_Rengi = DataGridView5.Rows(satir).Cells(2).Style.BackColor
            Form23.Gelen_Hucre_Rengi = DataGridView5.Rows(satir).Cells(sutun).Style.BackColor
            Form23.Gelen_Deger = DataGridView5.Rows(satir).Cells(sutun).Value
            Form23.ShowDialog()
        End If
        ' The code is the first three characters of the row label. A "Ders Programi" row falls
        ' through as "Der" and matches none of the codes.
        rapor_nu = rapor_nu.Substring(0, 3)
        If rapor_nu = "119" Or rapor_nu = "116" Or rapor_nu = "117" Then 'Resmi Tatil Sabit Olmali ve silinmemeli
            DataGridView5.Rows(satir).Cells(sutun).Selected = False
            ' Double-clicking a row whose code is 119, 116 or 117 toggles the fixed color. A
            ' numeric cell is pinned with Renk_Sabit; a pinned cell goes back to Renk_HS if the
            ' header cell in DataGridView4 has it, otherwise to the row label's color.
            If DataGridView5.Rows(satir).Cells(sutun).Style.BackColor <> Renk_Sabit Then
                If IsNumeric(DataGridView5.Rows(satir).Cells(sutun).Value) Then
                    DataGridView5.Rows(satir).Cells(sutun).Style.BackColor = Renk_Sabit
                End If
            Else
                If DataGridView4.Rows(0).Cells(sutun).Style.BackColor = Renk_HS Then
                    DataGridView5.Rows(satir).Cells(sutun).Style.BackColor = Renk_HS
                Else
                    DataGridView5.Rows(satir).Cells(sutun).Style.BackColor = DataGridView5.Rows(satir).Cells(2).Style.BackColor
                End If
            End If
        End If
    End Sub

    Private Sub dataGridView5_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView5.EditingControlShowing
        Dim tb As TextBox
        ' The cast assumes every editor in DataGridView5 is a TextBox.
        tb = DirectCast(e.Control, TextBox) ' Get a reference to the textbox control.
        'Then detach and re-attach the event handler to the KeyPress event

        RemoveHandler tb.KeyPress, AddressOf txtEdit_Keypress
        ' The editing control is reused across edits, so removing the handler before adding it
        ' keeps exactly one KeyPress handler attached.
        AddHandler tb.KeyPress, AddressOf txtEdit_Keypress
    End Sub
    Private Sub txtEdit_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        ' Only digits and Backspace reach the cell; every other typed key is swallowed.
        If IsNumeric(e.KeyChar.ToString) Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
End Class
