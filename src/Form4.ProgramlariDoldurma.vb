' Fills rows of DataGridView5 with one teacher's weekly schedule, seven columns per week starting
' at a caller-supplied column. Each method queries a seven-day window from its start date into the
' shared VerilerDataSet through a table adapter. It then reads the result back through that
' table's detail grid, using only the first row for the day values. Ders_Programi_Doldur writes
' the base row and overlays leave records onto it. Acik_Lise_Programi_Doldur and
' Egzersiz_Programi_Doldur write their values into another row, but only on days where that base
' row still holds a number, so the base-row method must run before them for the same week.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Function Ders_Programi_Doldur(ByVal Tarihimiz As Date, ByVal ogretmenkodu As String, ByVal SatirNo As Integer, ByVal SutunNo As Integer)
        ' Pending window messages are handled before the database work, so the form can repaint,
        ' and any queued event handler can run at this point.
        Application.DoEvents()
        Dim iltarih As Date
        Dim songun As Date
        Dim sontarih As Date
        Dim gunfarki As Integer
        Dim ldchar As String
        Dim sonuc As String
        Dim song As String

        iltarih = Tarihimiz
        ' The window is inclusive and seven days long: a start day D covers D through D+6, which
        ' matches the seven target columns SutunNo to SutunNo+6.
        sontarih = Tarihimiz.AddDays(6)

        'DERS PROGRAMI ÇEKME
        Me.Ders_programlari_detayTableAdapter.Tarihlerarasi_Ogretmen_Programi(Me.VerilerDataSet.ders_programlari_detay, iltarih, sontarih, ogretmenkodu)

        ' The detail grid is read straight after the fill, so the values come from the rows the
        ' query just loaded. Only row 0 is used, and cells 2 through 8 map in order onto the seven
        ' day columns.
        If Ders_programlari_detayDataGridView.Rows.Count > 0 Then
            DataGridView5.Rows(SatirNo).Cells(SutunNo).Value = Ders_programlari_detayDataGridView.Rows(0).Cells(2).Value
            DataGridView5.Rows(SatirNo).Cells(SutunNo + 1).Value = Ders_programlari_detayDataGridView.Rows(0).Cells(3).Value
            DataGridView5.Rows(SatirNo).Cells(SutunNo + 2).Value = Ders_programlari_detayDataGridView.Rows(0).Cells(4).Value
            DataGridView5.Rows(SatirNo).Cells(SutunNo + 3).Value = Ders_programlari_detayDataGridView.Rows(0).Cells(5).Value
            DataGridView5.Rows(SatirNo).Cells(SutunNo + 4).Value = Ders_programlari_detayDataGridView.Rows(0).Cells(6).Value
            DataGridView5.Rows(SatirNo).Cells(SutunNo + 5).Value = Ders_programlari_detayDataGridView.Rows(0).Cells(7).Value
            DataGridView5.Rows(SatirNo).Cells(SutunNo + 6).Value = Ders_programlari_detayDataGridView.Rows(0).Cells(8).Value
            ' Cell 9 holds a two-letter day code. The matching code colours that day's cell red,
            ' and only one of the seven checks below can match. An unrecognised code, or one that
            ' differs only by padding the Trim removes, leaves every cell at its current colour.
            ldchar = Trim(Ders_programlari_detayDataGridView.Rows(0).Cells(9).Value)
            If ldchar = "Pt" Then DataGridView5.Rows(SatirNo).Cells(SutunNo).Style.ForeColor = Color.Red
            If ldchar = "Sl" Then DataGridView5.Rows(SatirNo).Cells(SutunNo + 1).Style.ForeColor = Color.Red
            If ldchar = "Cr" Then DataGridView5.Rows(SatirNo).Cells(SutunNo + 2).Style.ForeColor = Color.Red
            If ldchar = "Pr" Then DataGridView5.Rows(SatirNo).Cells(SutunNo + 3).Style.ForeColor = Color.Red
            If ldchar = "Cu" Then DataGridView5.Rows(SatirNo).Cells(SutunNo + 4).Style.ForeColor = Color.Red
            If ldchar = "Ct" Then DataGridView5.Rows(SatirNo).Cells(SutunNo + 5).Style.ForeColor = Color.Red
            If ldchar = "Pz" Then DataGridView5.Rows(SatirNo).Cells(SutunNo + 6).Style.ForeColor = Color.Red
        Else
            ' When the teacher has no program rows for the week, every day is set to the string
            ' "0". That value is numeric, so the later fill methods still treat these days as
            ' eligible.
            DataGridView5.Rows(SatirNo).Cells(SutunNo).Value = "0"
            DataGridView5.Rows(SatirNo).Cells(SutunNo + 1).Value = "0"
            DataGridView5.Rows(SatirNo).Cells(SutunNo + 2).Value = "0"
            DataGridView5.Rows(SatirNo).Cells(SutunNo + 3).Value = "0"
            DataGridView5.Rows(SatirNo).Cells(SutunNo + 4).Value = "0"
            DataGridView5.Rows(SatirNo).Cells(SutunNo + 5).Value = "0"
            DataGridView5.Rows(SatirNo).Cells(SutunNo + 6).Value = "0"

        End If

        'DEVAMSIZLIK PROGRAMI ÇEKME
        Me.Devamsizlik_detayTableAdapter.Tarihler_Arasi_Devamsizlik(Me.VerilerDataSet.devamsizlik_detay, iltarih, sontarih, ogretmenkodu)


        ' Leave records are applied after the program values, so on any day that has leave the
        ' letter replaces the program value in the same cell.
        If Devamsizlik_detayDataGridView.Rows.Count > 0 Then
            ' The rows are sorted by date in column 1. When two records fall on the same day, the
            ' later one in this order is written last and is the one left in the cell.
            Devamsizlik_detayDataGridView.Sort(Devamsizlik_detayDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
            For i As Integer = 0 To Devamsizlik_detayDataGridView.Rows.Count - 1 Step 1
                songun = CDate(Devamsizlik_detayDataGridView.Rows(i).Cells(1).Value)
                song = Trim(Devamsizlik_detayDataGridView.Rows(i).Cells(2).Value)
                ' The offset is the whole-day difference from the window start. For example, a
                ' record on D+3 gives gunfarki 3 and lands in column SutunNo+3. The offset stays
                ' within 0..6 only while the query returns dates inside the window.
                gunfarki = DateDiff(DateInterval.Day, iltarih, songun)
                ' Leave text that matches none of the five names leaves sonuc empty. The cell is
                ' then blanked and its tooltip set, but its back colour is left as it was.
                sonuc = ""
                If song = "AYLIKSIZ IZIN" Then sonuc = "A" : DataGridView5.Rows(SatirNo).Cells(SutunNo + gunfarki).Style.BackColor = Renk_Devamsiz_Ayliksiz
                If song = "SAGLIK IZNI" Then sonuc = "S" : DataGridView5.Rows(SatirNo).Cells(SutunNo + gunfarki).Style.BackColor = Renk_Devamsiz_Saglik
                If song = "MAZERET IZNI" Then sonuc = "M" : DataGridView5.Rows(SatirNo).Cells(SutunNo + gunfarki).Style.BackColor = Renk_Devamsiz_Mazeret
                If song = "YILLIK IZIN" Then sonuc = "Y" : DataGridView5.Rows(SatirNo).Cells(SutunNo + gunfarki).Style.BackColor = Renk_Devamsiz_Yillik
                If song = "OZURSUZ IZIN" Then sonuc = "X" : DataGridView5.Rows(SatirNo).Cells(SutunNo + gunfarki).Style.BackColor = Renk_Devamsiz_Ozursuz
                ' The leave letters A, S, M, Y and X are not numeric. That is what makes the Açık
                ' Lise and Egzersiz fills below skip these days.
                DataGridView5.Rows(SatirNo).Cells(SutunNo + gunfarki).Value = sonuc
                DataGridView5.Rows(SatirNo).Cells(SutunNo + gunfarki).ToolTipText = song
            Next

        End If

        ' The caller always gets 1, whatever was found. The function has no declared return type,
        ' so it returns an Object.
        Return 1
    End Function
    Function Acik_Lise_Programi_Doldur(ByVal Tarih As Date, ByVal Ogretmen_Kodu As String, ByVal Baslangic As Integer, ByVal SutunNo As Integer, ByVal Aksamsatiri As Integer)
        Application.DoEvents()
        Dim Ilktarih As Date
        Dim Sontarih As Date
        Ilktarih = Tarih
        Sontarih = Tarih.AddDays(6)

        'AÇIK LİSE PROGRAMI EKLEME.
        Me.Acik_lise_programi_detayTableAdapter.Tarihlerarasi_Ogretmen_Programi(Me.VerilerDataSet.acik_lise_programi_detay, Ilktarih, Sontarih, Ogretmen_Kodu)

        ' When rows exist, each day is written only if it passes two checks. The base row at
        ' Baslangic must still hold a number for that day, and the matching flag cell in row 1 of
        ' DataGridView1 must not be "S", "R" or "A". Days that fail either check keep whatever the
        ' evening row already held.
        If Acik_lise_programi_detayDataGridView.Rows.Count > 0 Then
            ' DataGridView1 columns sit three positions to the left of DataGridView5. For example,
            ' with SutunNo 5, day 0 checks DataGridView1 column 2 and day 6 checks column 8. The
            ' And operator evaluates every comparison, so all three flag reads happen even after
            ' IsNumeric fails.
            If IsNumeric(DataGridView5.Rows(Baslangic).Cells(SutunNo).Value) = True And DataGridView1.Rows(1).Cells(SutunNo - 3).Value <> "S" And DataGridView1.Rows(1).Cells(SutunNo - 3).Value <> "R" And DataGridView1.Rows(1).Cells(SutunNo - 3).Value <> "A" Then
                ' As in the base fill, only the first result row is used, and cells 2 to 8 supply
                ' the seven days in order.
                DataGridView5.Rows(Aksamsatiri).Cells(SutunNo).Value = Acik_lise_programi_detayDataGridView.Rows(0).Cells(2).Value
            End If

            If IsNumeric(DataGridView5.Rows(Baslangic).Cells(SutunNo + 1).Value) = True And DataGridView1.Rows(1).Cells(SutunNo - 2).Value <> "S" And DataGridView1.Rows(1).Cells(SutunNo - 2).Value <> "R" And DataGridView1.Rows(1).Cells(SutunNo - 2).Value <> "A" Then
                DataGridView5.Rows(Aksamsatiri).Cells(SutunNo + 1).Value = Acik_lise_programi_detayDataGridView.Rows(0).Cells(3).Value
            End If

            If IsNumeric(DataGridView5.Rows(Baslangic).Cells(SutunNo + 2).Value) = True And DataGridView1.Rows(1).Cells(SutunNo - 1).Value <> "S" And DataGridView1.Rows(1).Cells(SutunNo - 1).Value <> "R" And DataGridView1.Rows(1).Cells(SutunNo - 1).Value <> "A" Then
                DataGridView5.Rows(Aksamsatiri).Cells(SutunNo + 2).Value = Acik_lise_programi_detayDataGridView.Rows(0).Cells(4).Value
            End If

            If IsNumeric(DataGridView5.Rows(Baslangic).Cells(SutunNo + 3).Value) = True And DataGridView1.Rows(1).Cells(SutunNo).Value <> "S" And DataGridView1.Rows(1).Cells(SutunNo).Value <> "R" And DataGridView1.Rows(1).Cells(SutunNo).Value <> "A" Then
                DataGridView5.Rows(Aksamsatiri).Cells(SutunNo + 3).Value = Acik_lise_programi_detayDataGridView.Rows(0).Cells(5).Value
            End If

            If IsNumeric(DataGridView5.Rows(Baslangic).Cells(SutunNo + 4).Value) = True And DataGridView1.Rows(1).Cells(SutunNo + 1).Value <> "S" And DataGridView1.Rows(1).Cells(SutunNo + 1).Value <> "R" And DataGridView1.Rows(1).Cells(SutunNo + 1).Value <> "A" Then
                DataGridView5.Rows(Aksamsatiri).Cells(SutunNo + 4).Value = Acik_lise_programi_detayDataGridView.Rows(0).Cells(6).Value
            End If

            If IsNumeric(DataGridView5.Rows(Baslangic).Cells(SutunNo + 5).Value) = True And DataGridView1.Rows(1).Cells(SutunNo + 2).Value <> "S" And DataGridView1.Rows(1).Cells(SutunNo + 2).Value <> "R" And DataGridView1.Rows(1).Cells(SutunNo + 2).Value <> "A" Then
                DataGridView5.Rows(Aksamsatiri).Cells(SutunNo + 5).Value = Acik_lise_programi_detayDataGridView.Rows(0).Cells(7).Value
            End If

            If IsNumeric(DataGridView5.Rows(Baslangic).Cells(SutunNo + 6).Value) = True And DataGridView1.Rows(1).Cells(SutunNo + 3).Value <> "S" And DataGridView1.Rows(1).Cells(SutunNo + 3).Value <> "R" And DataGridView1.Rows(1).Cells(SutunNo + 3).Value <> "A" Then
                DataGridView5.Rows(Aksamsatiri).Cells(SutunNo + 6).Value = Acik_lise_programi_detayDataGridView.Rows(0).Cells(8).Value
            End If
        Else
            ' With no rows for the week, all seven evening cells become "0" regardless of leave or
            ' flags. The skip rules only apply when data exists.
            DataGridView5.Rows(Aksamsatiri).Cells(SutunNo).Value = "0"
            DataGridView5.Rows(Aksamsatiri).Cells(SutunNo + 1).Value = "0"
            DataGridView5.Rows(Aksamsatiri).Cells(SutunNo + 2).Value = "0"
            DataGridView5.Rows(Aksamsatiri).Cells(SutunNo + 3).Value = "0"
            DataGridView5.Rows(Aksamsatiri).Cells(SutunNo + 4).Value = "0"
            DataGridView5.Rows(Aksamsatiri).Cells(SutunNo + 5).Value = "0"
            DataGridView5.Rows(Aksamsatiri).Cells(SutunNo + 6).Value = "0"
        End If
        ' The result is always 1 and carries no information about what was written.
        Return 1
    End Function
    ''' <summary>
    ''' This method follows the same logic as Acik_Lise_Programi_Doldur, with the same window, the
    ''' same eligibility checks and the same three-column shift into DataGridView1. The differences
    ''' are that it reads the exercise program table and writes into the row given by
    ''' Egzersizsatiri.
    ''' </summary>
    Function Egzersiz_Programi_Doldur(ByVal Tarih As Date, ByVal Ogretmen_Kodu As String, ByVal Baslangic As Integer, ByVal SutunNo As Integer, ByVal Egzersizsatiri As Integer)
        Application.DoEvents()
        Dim Ilktarih As Date
        Dim Sontarih As Date
        Ilktarih = Tarih
        Sontarih = Tarih.AddDays(6)

        Me.Egzersiz_programi_detayTableAdapter.Tarihlerarasi_Ogretmen_Programi(Me.VerilerDataSet.egzersiz_programi_detay, Ilktarih, Sontarih, Ogretmen_Kodu)

        If Egzersiz_programi_detayDataGridView.Rows.Count > 0 Then
            ' Days where the base row holds a leave letter or an empty value fail the IsNumeric
            ' check, so no exercise value is written over them.
            If IsNumeric(DataGridView5.Rows(Baslangic).Cells(SutunNo).Value) = True And DataGridView1.Rows(1).Cells(SutunNo - 3).Value <> "S" And DataGridView1.Rows(1).Cells(SutunNo - 3).Value <> "R" And DataGridView1.Rows(1).Cells(SutunNo - 3).Value <> "A" Then
                DataGridView5.Rows(Egzersizsatiri).Cells(SutunNo).Value = Egzersiz_programi_detayDataGridView.Rows(0).Cells(2).Value
            End If

            If IsNumeric(DataGridView5.Rows(Baslangic).Cells(SutunNo + 1).Value) = True And DataGridView1.Rows(1).Cells(SutunNo - 2).Value <> "S" And DataGridView1.Rows(1).Cells(SutunNo - 2).Value <> "R" And DataGridView1.Rows(1).Cells(SutunNo - 2).Value <> "A" Then
                DataGridView5.Rows(Egzersizsatiri).Cells(SutunNo + 1).Value = Egzersiz_programi_detayDataGridView.Rows(0).Cells(3).Value
            End If

            If IsNumeric(DataGridView5.Rows(Baslangic).Cells(SutunNo + 2).Value) = True And DataGridView1.Rows(1).Cells(SutunNo - 1).Value <> "S" And DataGridView1.Rows(1).Cells(SutunNo - 1).Value <> "R" And DataGridView1.Rows(1).Cells(SutunNo - 1).Value <> "A" Then
                DataGridView5.Rows(Egzersizsatiri).Cells(SutunNo + 2).Value = Egzersiz_programi_detayDataGridView.Rows(0).Cells(4).Value
            End If

            If IsNumeric(DataGridView5.Rows(Baslangic).Cells(SutunNo + 3).Value) = True And DataGridView1.Rows(1).Cells(SutunNo).Value <> "S" And DataGridView1.Rows(1).Cells(SutunNo).Value <> "R" And DataGridView1.Rows(1).Cells(SutunNo).Value <> "A" Then
                DataGridView5.Rows(Egzersizsatiri).Cells(SutunNo + 3).Value = Egzersiz_programi_detayDataGridView.Rows(0).Cells(5).Value
            End If

            If IsNumeric(DataGridView5.Rows(Baslangic).Cells(SutunNo + 4).Value) = True And DataGridView1.Rows(1).Cells(SutunNo + 1).Value <> "S" And DataGridView1.Rows(1).Cells(SutunNo + 1).Value <> "R" And DataGridView1.Rows(1).Cells(SutunNo + 1).Value <> "A" Then
                DataGridView5.Rows(Egzersizsatiri).Cells(SutunNo + 4).Value = Egzersiz_programi_detayDataGridView.Rows(0).Cells(6).Value
            End If

            If IsNumeric(DataGridView5.Rows(Baslangic).Cells(SutunNo + 5).Value) = True And DataGridView1.Rows(1).Cells(SutunNo + 2).Value <> "S" And DataGridView1.Rows(1).Cells(SutunNo + 2).Value <> "R" And DataGridView1.Rows(1).Cells(SutunNo + 2).Value <> "A" Then
                DataGridView5.Rows(Egzersizsatiri).Cells(SutunNo + 5).Value = Egzersiz_programi_detayDataGridView.Rows(0).Cells(7).Value
            End If

            If IsNumeric(DataGridView5.Rows(Baslangic).Cells(SutunNo + 6).Value) = True And DataGridView1.Rows(1).Cells(SutunNo + 3).Value <> "S" And DataGridView1.Rows(1).Cells(SutunNo + 3).Value <> "R" And DataGridView1.Rows(1).Cells(SutunNo + 3).Value <> "A" Then
                DataGridView5.Rows(Egzersizsatiri).Cells(SutunNo + 6).Value = Egzersiz_programi_detayDataGridView.Rows(0).Cells(8).Value
            End If
        Else
            ' An empty result writes "0" into all seven exercise cells, even on days that the
            ' checks above would have skipped.
            DataGridView5.Rows(Egzersizsatiri).Cells(SutunNo).Value = "0"
            DataGridView5.Rows(Egzersizsatiri).Cells(SutunNo + 1).Value = "0"
            DataGridView5.Rows(Egzersizsatiri).Cells(SutunNo + 2).Value = "0"
            DataGridView5.Rows(Egzersizsatiri).Cells(SutunNo + 3).Value = "0"
            DataGridView5.Rows(Egzersizsatiri).Cells(SutunNo + 4).Value = "0"
            DataGridView5.Rows(Egzersizsatiri).Cells(SutunNo + 5).Value = "0"
            DataGridView5.Rows(Egzersizsatiri).Cells(SutunNo + 6).Value = "0"
        End If

        ' The result is always 1, regardless of whether any values were written.
        Return 1
    End Function
End Class
