' Builds a teacher attendance workbook in Excel from the grids on Form4 and the institution grid
' on this form. The button handler copies a template workbook and drives Excel through late
' binding. It writes the title and day headers, then pastes a five-row block for each teacher and
' fills it day by day from Form4.DataGridView5, choosing the row in the block by the colour of
' grid cells. Afterwards it writes a legend, deletes the template area and hides unused day
' columns before showing Excel. The title reads row 0 of KurumDataGridView, so that grid must hold
' a row when the button is pressed.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class Form34
    ''' <summary>
    ''' Compared by exact ARGB value against the back colour of Form4 grid cells. A match on any of
    ''' the five Renk_Devamsiz_ colours treats the day as an absence, so changing an RGB here breaks
    ''' matching unless the grids use the same colour.
    ''' </summary>
    Dim Renk_Devamsiz_Ozursuz As System.Drawing.Color = Color.FromArgb(237, 28, 36)
    Dim Renk_Devamsiz_Yillik As System.Drawing.Color = Color.FromArgb(0, 162, 232)
    Dim Renk_Devamsiz_Mazeret As System.Drawing.Color = Color.FromArgb(181, 230, 29)
    Dim Renk_Devamsiz_Saglik As System.Drawing.Color = Color.FromArgb(163, 73, 164)
    Dim Renk_Devamsiz_Ayliksiz As System.Drawing.Color = Color.FromArgb(185, 122, 87)
    ''' <summary>
    ''' Checked against the day cell of Form4.DataGridView1 row 0; a match sends that day's value to
    ''' row sutun + 2 of the teacher block instead of row sutun.
    ''' </summary>
    Dim Renk_HS As System.Drawing.Color = Color.FromArgb(239, 82, 82)

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Top row of the current teacher's five-row block. It grows by 5 per teacher, and after
        ' the loop it marks the row for the legend.
        Dim sutun As Integer = 7
        ExcelBekle.Text = "Excel Dosyaniz Olusturuluyor." & Chr(13) & "Lutfen Bekleyiniz..."
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Try
            ' Overwrites the working copy from the template on each run, so every export starts
            ' from the same sheet. A failure, such as the file being open in Excel, shows a
            ' message and exits before Excel is started.
            My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory & "\Tampon\Taslak2.xlsx", My.Computer.FileSystem.CurrentDirectory & "\Taslak2.xlsx", True)

        Catch ex As Exception
            MsgBox("          Bilgisayarinizda Su Anda Devamsizlik Defteri Icin Acilmis Olan Herhangi Bir Excel Dosyaniz Varsa Tum Bu Excel Dosyalarinizi Kapatip Tekrar Deneyin. Program Ile Birlikte Gelen (Taslak2) Adli Excel Dosyasinin Zarar Gormemis Oldugundan Emin Olun.", , "Excel Acma Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End Try
        Dim Gostergec As Integer
        Dim satir3 As String
        Dim baslangic As Date = Form4.DateTimePicker1.Text
        Dim bitis As Date = Form4.DateTimePicker2.Text
        ' Inclusive day count: the 1st to the 7th gives 6 + 1 = 7 days.
        Dim toplamGun As Integer = bitis.Subtract(baslangic).Days + 1
        Dim excelUygulamasi As Object
        ' Late-bound COM automation, so Excel member names are resolved only at run time.
        excelUygulamasi = CreateObject("Excel.Application")
        excelUygulamasi.Visible = False
        Dim Book0 As Object
        Dim Book5 As Object
        Book0 = excelUygulamasi.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory & "\Taslak2.xlsx")
        Book5 = Book0.Worksheets(1)
        excelUygulamasi.Cells(1, 1).Value = UCase(KurumDataGridView.Rows(0).Cells(1).Value) & " KAYMAKAMLIĞI"
        excelUygulamasi.Cells(2, 1).Value = UCase(KurumDataGridView.Rows(0).Cells(0).Value)
        ' Replaces the value written on the line above with the name, date range and title.
        excelUygulamasi.Cells(2, 1).Value = UCase(KurumDataGridView.Rows(0).Cells(0).Value) & " " & CStr(baslangic) & " - " & CStr(bitis) & " TARİHLERİ ARASI ÖĞRETMEN DEVAMSIZLIK DEFTERİ"
        ' Weekday code of the first exported day. It maps to a start column from 5 (Pt) to 11
        ' (Pz), so each weekday keeps a fixed column within a seven-column week. Any other code
        ' leaves Gostergec at 0.
        Dim GunNo As String = Form4.DataGridView3.Rows(0).Cells(Form4.CikarilanGunSayisi).Value
        If GunNo = "Pt" Then
            Gostergec = 5
        End If
        If GunNo = "Sl" Then
            Gostergec = 6
        End If
        If GunNo = "Cr" Then
            Gostergec = 7
        End If
        If GunNo = "Pr" Then
            Gostergec = 8
        End If
        If GunNo = "Cu" Then
            Gostergec = 9
        End If
        If GunNo = "Ct" Then
            Gostergec = 10
        End If
        If GunNo = "Pz" Then
            Gostergec = 11
        End If

        ' Day data starts 3 columns after CikarilanGunSayisi. VB is case-insensitive, so the later
        ' For J loops reuse this same variable, and every j in the date and DataGridView1 lookups
        ' is that loop's current column.
        Dim j As Integer = Form4.CikarilanGunSayisi + 3
        Dim sayac As Integer = 0

        Dim i, k As Integer
        ' Writes the row-5 day headers. When the target already reads Haftalık Toplam, sayac
        ' shifts this write and all later writes one column right, so that template cell is kept.
        For i = Gostergec To Gostergec + toplamGun - 1 Step 1
            If excelUygulamasi.Cells(5, i + sayac).Value = "Haftalık Toplam" Then
                sayac = sayac + 1
            End If
            excelUygulamasi.Cells(5, i + sayac).Value = Form4.DataGridView4.Rows(0).Cells(j).Value
            j = j + 1
        Next
        ' After the loop, i is one past its last value, so eklenen is the column after the last
        ' header. For example, Gostergec 5 with 7 days and no skip gives 12. It decides which
        ' columns are hidden at the end.
        Dim eklenen As Integer = i + sayac
        Dim tsatirno As Integer
        tsatirno = Form4.DataGridView7.Rows.Count
        ' Each DataGridView7 row stands for one teacher: cell 0 is that teacher's heading row in
        ' DataGridView5/6 and cell 1 is the last detail row.
        For i = 0 To tsatirno - 1 Step 1
            ExcelBekle.Text = "Ogretmenleriniz Aktariliyor." & Chr(13) & "Lutfen Bekleyiniz..." & Chr(13) & i + 1 & "/" & tsatirno
            ExcelBekle.Refresh()
            ' Notes are collected per teacher and cleared here, so they never carry over to the
            ' next block.
            satir3 = ""
            Dim ButunGunlerRow As Integer = Form4.DataGridView7.Rows(i).Cells(0).Value
            Dim satirno As Integer = Form4.DataGridView7.Rows(i).Cells(1).Value
            'Ogretmen Baslikları Excel'e Aktariyor
            excelUygulamasi.Range(excelUygulamasi.Cells(7, 68), excelUygulamasi.Cells(11, 133)).Copy()
            ' Pastes the 5 x 66 template copied from rows 7–11, columns 68–133, into columns 1–66
            ' of this teacher's block. The template is deleted only after every teacher is done.
            excelUygulamasi.Range(excelUygulamasi.Cells(sutun, 1), excelUygulamasi.Cells(sutun + 4, 66)).Select()
            Book5.Paste()
            excelUygulamasi.Cells(sutun, 1).Value = Form4.DataGridView5.Rows(ButunGunlerRow).Cells(0).Value
            excelUygulamasi.Cells(sutun, 2).Value = Form4.DataGridView6.Rows(ButunGunlerRow).Cells(3).Value
            excelUygulamasi.Cells(sutun, 3).Value = Form4.DataGridView5.Rows(ButunGunlerRow).Cells(1).Value
            Dim ButunGunlerRow2 As Integer = ButunGunlerRow + 1
            ' Scans the teacher's detail rows. Column 2 gives the kind of row, and only three
            ' kinds write anything.
            For k = ButunGunlerRow2 To satirno Step 1
                Dim Kosul2 As String = Form4.DataGridView5.Rows(k).Cells(2).Value
                ' Excel column for the current day, reset to the week-start column for every
                ' detail row.
                Dim R As Integer = Gostergec
                Dim degerPa As String
                Dim degerAP As String
                Dim ChilpakRenk As System.Drawing.Color
                If Kosul2 = "Maas Karsiligi" Then

                    ' Each day reads three stacked rows: this row (degerRa), the row above
                    ' (degerPa, whose back colour gives the absence kind) and the row below
                    ' (degerAP).
                    For J = Form4.CikarilanGunSayisi + 3 To Form4.DataGridView5.Columns.Count - 3 - Form4.EklenenGunSayisi Step 1
                        Dim degerRa As String = Form4.DataGridView5.Rows(k).Cells(J).Value 'puantaj degeri
                        degerPa = Form4.DataGridView5.Rows(k - 1).Cells(J).Value 'satır degeri
                        degerAP = Form4.DataGridView5.Rows(k + 1).Cells(J).Value
                        ChilpakRenk = Form4.DataGridView5.Rows(k - 1).Cells(J).Style.BackColor

                        ' Absence day: a 1 goes to row sutun + 4 for Renk_Devamsiz_Ozursuz and to
                        ' row sutun + 3 for the other four colours.
                        If ChilpakRenk = Renk_Devamsiz_Ayliksiz Or ChilpakRenk = Renk_Devamsiz_Saglik Or ChilpakRenk = Renk_Devamsiz_Mazeret Or ChilpakRenk = Renk_Devamsiz_Yillik Or ChilpakRenk = Renk_Devamsiz_Ozursuz Then

                            If ChilpakRenk = Renk_Devamsiz_Ozursuz Then

                                excelUygulamasi.Cells(sutun + 4, R).Value = 1

                            Else
                                excelUygulamasi.Cells(sutun + 3, R).Value = 1
                            End If

                            ' A number in the row above produces a note sentence with the date and
                            ' that number, and the other rows are still filled. Otherwise the
                            ' row-above value itself goes to the hours row.
                            If IsNumeric(degerPa) Then
                                ' j minus the column offset is the day index, so the first day
                                ' column gives the start date plus 0 days. The result passes
                                ' through a long date string before it becomes a Date again.
                                Dim izinGunu As Date = Form4.DateTimePicker1.Value.Date.AddDays(j - Form4.CikarilanGunSayisi - 3).ToLongDateString
                                If ChilpakRenk = Renk_Devamsiz_Ayliksiz Then
                                    satir3 = satir3 & izinGunu & " Tarihinde " & degerPa & " Saat Derse Girip Ayliksiz Izin Almistir"
                                End If
                                If ChilpakRenk = Renk_Devamsiz_Saglik Then
                                    satir3 = satir3 & izinGunu & " Tarihinde " & degerPa & " Saat Derse Girip Saglik Izni Almistir"
                                End If
                                If ChilpakRenk = Renk_Devamsiz_Mazeret Then
                                    satir3 = satir3 & izinGunu & " Tarihinde " & degerPa & " Saat Derse Girip Mazeret Izni Almistir"
                                End If
                                If ChilpakRenk = Renk_Devamsiz_Yillik Then
                                    satir3 = satir3 & izinGunu & " Tarihinde " & degerPa & " Saat Derse Girip Yillik Izin Almistir"
                                End If
                                If ChilpakRenk = Renk_Devamsiz_Ozursuz Then
                                    satir3 = satir3 & izinGunu & " Tarihinde " & degerPa & " Saat Derse Girip Ozursuz Izin Almistir"
                                End If

                                excelUygulamasi.Cells(sutun + 1, R).Value = degerAP
                                ' The day's cell in DataGridView1 is at column j - 3.
                                If Form4.DataGridView1.Rows(0).Cells(j - 3).Style.BackColor = Renk_HS Then 'HS
                                    excelUygulamasi.Cells(sutun + 2, R).Value = degerRa
                                Else
                                    excelUygulamasi.Cells(sutun, R).Value = degerRa
                                End If

                            Else

                                If Form4.DataGridView1.Rows(0).Cells(j - 3).Style.BackColor = Renk_HS Then 'HS
                                    excelUygulamasi.Cells(sutun + 2, R).Value = degerPa
                                Else

                                    excelUygulamasi.Cells(sutun, R).Value = degerPa
                                End If


                            End If

                        ElseIf degerPa = "R" Then
                            ' A value of R in the row above is copied as is to the hours row, and
                            ' the marker rows stay empty.
                            If Form4.DataGridView1.Rows(0).Cells(j - 3).Style.BackColor = Renk_HS Then 'HS

                                excelUygulamasi.Cells(sutun + 2, R).Value = degerPa
                            Else

                                excelUygulamasi.Cells(sutun, R).Value = degerPa
                            End If

                        Else
                            ' Ordinary day: the row below goes to sutun + 1, and this row's value
                            ' goes to sutun + 2 or sutun.
                            excelUygulamasi.Cells(sutun + 1, R).Value = degerAP
                            If Form4.DataGridView1.Rows(0).Cells(j - 3).Style.BackColor = Renk_HS Then 'HS

                                excelUygulamasi.Cells(sutun + 2, R).Value = degerRa
                            Else

                                excelUygulamasi.Cells(sutun, R).Value = degerRa
                            End If

                        End If
                        R = R + 1

                        ' Skips every eighth column from 12 (12, 20 … 60), leaving seven day
                        ' columns between skips. For example, R runs 5–11, jumps to 13–19, then to
                        ' 21.
                        If R = 12 Then        'R GUN SAYISI
                            R = 13
                        End If

                        If R = 20 Then        'R GUN SAYISI  (SUTUNDA GİRDİ)
                            R = 21
                        End If

                        If R = 28 Then        'R GUN SAYISI  (SUTUNDA GİRDİ)
                            R = 29
                        End If

                        If R = 36 Then        'R GUN SAYISI  (SUTUNDA GİRDİ)
                            R = 37
                        End If

                        If R = 44 Then        'R GUN SAYISI  (SUTUNDA GİRDİ)
                            R = 45
                        End If

                        If R = 52 Then        'R GUN SAYISI  (SUTUNDA GİRDİ)
                            R = 53
                        End If

                        If R = 60 Then        'R GUN SAYISI  (SUTUNDA GİRDİ)
                            R = 61
                        End If
                    Next 'j

                    ' Notes go to column 66 only when some sentence was built.
                    If Len(Trim(satir3)) > 0 Then
                        excelUygulamasi.Cells(sutun, 66).Value = satir3
                    End If


                End If 'hangikosul
                If Kosul2 = "119-Nobet Gorevi" Then
                    ' Writes the value from the grid's second-last column to column 64.
                    excelUygulamasi.Cells(sutun, 64).Value = Form4.DataGridView5.Rows(k).Cells(Form4.DataGridView5.Columns.Count - 2).Value
                End If
                ' Adds each day's number to the value already in row sutun + 2: 2 there plus "3"
                ' here gives 5. A non-numeric cell is overwritten instead.
                If Kosul2 = "117-Takviye Kursu - Haftasonu/Gece" Then
                    Dim degerd3, degerd4 As String
                    Dim toplamintedt As Integer = Form4.CikarilanGunSayisi + 3
                    Dim says As Integer
                    Dim degerd5, degerd6 As Integer

                    For J = toplamintedt To Form4.DataGridView5.Columns.Count - 3 - Form4.EklenenGunSayisi Step 1
                        degerd3 = Form4.DataGridView5.Rows(k).Cells(J).Value

                        If IsNumeric(degerd3) Then
                            degerd4 = excelUygulamasi.Cells(sutun + 2, R).Value
                            If IsNumeric(degerd4) Then
                                degerd5 = degerd3
                                degerd6 = degerd4
                                says = degerd5 + degerd6
                                excelUygulamasi.Cells(sutun + 2, R).Value = says
                            Else
                                excelUygulamasi.Cells(sutun + 2, R).Value = degerd3
                            End If
                        End If
                        ' Same column skipping as the day loop above, so both loops land on the
                        ' same columns for the same day.
                        R = R + 1
                        If R = 12 Then        'R GUN SAYISI
                            R = 13
                        End If

                        If R = 20 Then        'R GUN SAYISI  (SUTUNDA GİRDİ)
                            R = 21
                        End If

                        If R = 28 Then        'R GUN SAYISI  (SUTUNDA GİRDİ)
                            R = 29
                        End If

                        If R = 36 Then        'R GUN SAYISI  (SUTUNDA GİRDİ)
                            R = 37
                        End If

                        If R = 44 Then        'R GUN SAYISI  (SUTUNDA GİRDİ)
                            R = 45
                        End If

                        If R = 52 Then        'R GUN SAYISI  (SUTUNDA GİRDİ)
                            R = 53
                        End If

                        If R = 60 Then        'R GUN SAYISI  (SUTUNDA GİRDİ)
                            R = 61
                        End If
                    Next 'j
                End If 'hangikosul
            Next
            sutun += 5
        Next
        ' Legend goes directly under the last teacher block.
        excelUygulamasi.Cells(sutun, 1).Value = "R - Resmi Tatil Günü"
        excelUygulamasi.Cells(sutun, 3).Value = "A - Aylıksız İzin"
        excelUygulamasi.Cells(sutun + 1, 3).Value = "S - Sağlık İzni"
        excelUygulamasi.Cells(sutun + 2, 3).Value = "M - Mazeret İzni"
        excelUygulamasi.Cells(sutun + 3, 3).Value = "Y - Yıllık İzin"
        excelUygulamasi.Cells(sutun + 4, 3).Value = "X - Özürsüz İzin"


        'SİLİNECEKLER
        excelUygulamasi.Range(excelUygulamasi.Cells(7, 68), excelUygulamasi.Cells(11, 133)).Delete()

        ' Hides trailing day columns by setting their width to 0, depending on where the headers
        ' ended. For example, eklenen 16 hides columns 21–60, 48 hides only 53–60, and 52 or more
        ' hides none.
        If eklenen <= 51 Then
            If eklenen > 43 And eklenen <= 51 Then ' H
                For i = 60 To 53 Step -1
                    excelUygulamasi.Columns(i).columnwidth = 0
                Next
            End If
            If eklenen > 35 And eklenen <= 43 Then '- G
                For i = 60 To 45 Step -1
                    excelUygulamasi.Columns(i).columnwidth = 0
                Next
            End If
            If eklenen > 27 And eklenen <= 35 Then ' F
                For i = 60 To 37 Step -1
                    excelUygulamasi.Columns(i).columnwidth = 0
                Next
            End If
            If eklenen > 19 And eklenen <= 27 Then ' E
                For i = 60 To 29 Step -1
                    excelUygulamasi.Columns(i).columnwidth = 0
                Next
            End If
            If eklenen > 11 And eklenen <= 19 Then '- D
                For i = 60 To 21 Step -1
                    excelUygulamasi.Columns(i).columnwidth = 0
                Next
            End If

        End If
        ' Hides the weekday columns before the first exported day; for example, Gostergec 7 hides
        ' columns 6 and 5.
        If Gostergec > 5 Then
            For i = Gostergec - 1 To 5 Step -1
                excelUygulamasi.Columns(i).columnwidth = 0
            Next
        End If
        ExcelBekle.Visible = False
        excelUygulamasi.Range("A1:A1").Select()
        ' Excel becomes visible only here, with the finished workbook left open for the user.
        excelUygulamasi.Visible = True
        System.GC.Collect()
    End Sub
    Private Sub Form34_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Loads the kurum table into VerilerDataSet when the form opens and hides the waiting
        ' label until an export starts.
        Me.KurumTableAdapter.Fill(Me.VerilerDataSet.kurum)
        ExcelBekle.Visible = False
    End Sub

    Private Sub KurumBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        ' Validate and EndEdit commit pending edits to the dataset first, so UpdateAll also sends
        ' the edit still in progress.
        Me.Validate()
        Me.KurumBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.VerilerDataSet)

    End Sub
End Class
