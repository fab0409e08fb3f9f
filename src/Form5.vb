Public Class Form5
    Dim Renk_HS As Color = Color.FromArgb(239, 82, 82)
    Dim Renk1 As Color = Color.FromArgb(222, 222, 222)
    Dim Renk2 As Color = Color.FromArgb(255, 255, 255)

    ''' <summary>
    ''' The letters of column Numarasi (1 is A, 27 is AA).
    ''' </summary>
    Function Sutun_Adi_Bul(ByVal Numarasi As Integer) As String
        If Numarasi > 26 Then Return Chr(64 + (Numarasi - 1) \ 26) & Chr(65 + (Numarasi - 1) Mod 26)
        Return Chr(64 + Numarasi)
    End Function

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KurumTableAdapter.Fill(Me.VerilerDataSet.kurum)
        Me.ExcelBekle.Visible = False
        Me.CheckBox1.Checked = True
        Me.CheckBox4.Checked = True
    End Sub

    ''' <summary>
    ''' Writes Form4's timesheet in the layout Form10 reads: per teacher (a DataGridView7 block) the
    ''' rows after its programme row, the first one "Maaş Karşılığı" with the teacher's TC number in
    ''' column 2, then its code, planning and guidance rows, with the days of the chosen dates and a
    ''' total; sheet "Bilgi" gets the first and last day columns (C1, D1), the teacher count (E1) and
    ''' each teacher's first and last row (A, B).
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sutun_say, gun_say, satir, ilk_satir, sira, bas, k, baslangic_sutun As Integer
        Dim Tahakkuk_Cetveli, Sayfa1, Sayfa2 As Object
        Dim Yazisi As String
        Dim baslangic_tarihi As Date = Form4.DateTimePicker1.Value.Date
        ' Form4 pads the chosen dates to whole weeks; only the chosen days are written.
        Dim Gun_Sayisi As Integer = Form4.Gun_Sayisi - Form4.CikarilanGunSayisi - Form4.EklenenGunSayisi
        Me.ExcelBekle.Text = "Excel Dosyaniz Olusturuluyor." & Chr(13) & "Lutfen Bekleyiniz..."
        Me.ExcelBekle.Visible = True
        Me.ExcelBekle.Refresh()
        Try
            My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory + "\Tampon\taslak.xlsm", My.Computer.FileSystem.CurrentDirectory + "\taslak.xlsm", True)
        Catch ex As Exception
            MsgBox("          Bilgisayarinizda Su Anda Tahakkuk Taslagi Icin Acilmis Olan Herhangi Bir Excel Dosyaniz Varsa Ise Tum Bu Excel Dosyalarinizi Kapatip Tekrar Deneyin. Program Ile Birlikte Gelen (taslak) Adli Excel Dosyasinin Zarar Gormemis Oldugundan Emin Olun.", , "Excel Acma Hatasi")
            Me.ExcelBekle.Visible = False
            Exit Sub
        End Try

        ' Columns 1-7 are fixed, the days run from column 8, the total sits in sutun_say.
        sutun_say = Gun_Sayisi + 8
        Tahakkuk_Cetveli = CreateObject("Excel.Application")
        Tahakkuk_Cetveli.Visible = False
        Sayfa1 = Tahakkuk_Cetveli.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory + "\taslak.xlsm")
        Sayfa2 = Sayfa1.Worksheets(2)
        Tahakkuk_Cetveli.Columns(sutun_say).columnwidth = 9
        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(1, 1), Tahakkuk_Cetveli.Cells(1, sutun_say)).Merge()
        Tahakkuk_Cetveli.Cells(1, 1).Value = "ÖĞRETMEN EK DERS PUANTAJ CETVELİ"
        Tahakkuk_Cetveli.Cells(2, 1).Value = "KURUMU : " & UCase(VerilerDataSet.kurum.Rows(0)("kurum_adi"))
        Tahakkuk_Cetveli.Cells(3, 1).Value = "AIT OLDUGU AY : " & baslangic_tarihi.Day & "." & baslangic_tarihi.Month & " - " & Form4.DateTimePicker2.Value.Day & "." & Form4.DateTimePicker2.Value.Month & "." & Form4.DateTimePicker2.Value.Year

        Tahakkuk_Cetveli.Cells(4, 1).Value = "S.N."
        Tahakkuk_Cetveli.Cells(4, 2).Value = "T.C. KIMLIK NO"
        Tahakkuk_Cetveli.Cells(4, 3).Value = "SAYMANLIK NO"
        Tahakkuk_Cetveli.Cells(4, 4).Value = "ADI SOYADI"
        Tahakkuk_Cetveli.Cells(4, 5).Value = "UNVANI"
        Tahakkuk_Cetveli.Cells(4, 6).Value = "BRANSI"
        Tahakkuk_Cetveli.Cells(4, 7).Value = "GÜNLÜK OKUTULAN DERS SAATLERİ"
        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(4, 7), Tahakkuk_Cetveli.Cells(4, sutun_say - 1)).Merge()
        Tahakkuk_Cetveli.Cells(6, 7).Value = "GÜNLER"
        Tahakkuk_Cetveli.Cells(7, 7).Value = "DERS GÖR. NİTELİĞİ"
        For gun_say = 8 To sutun_say - 1
            Tahakkuk_Cetveli.Cells(8, gun_say).Value = baslangic_tarihi.AddDays(gun_say - 8).ToLongDateString
            Tahakkuk_Cetveli.Cells(8, gun_say).Orientation = 90
        Next
        Tahakkuk_Cetveli.Cells(8, sutun_say).Value = "Aylık Okutulan Ders Saatleri Toplamı"

        ' The next free sheet row, under the header.
        satir = 9
        For sira = 0 To Form4.DataGridView7.Rows.Count - 1
            ' Cells 0 and 1 of DataGridView7 are the teacher's first (programme) and last
            ' DataGridView5 rows; DataGridView6 describes the first one.
            ilk_satir = satir
            bas = Form4.DataGridView7.Rows(sira).Cells(0).Value
            Tahakkuk_Cetveli.Cells(satir, 1).Value = sira + 1
            Tahakkuk_Cetveli.Cells(satir, 2).Value = Form4.DataGridView6.Rows(bas).Cells(3).Value
            Tahakkuk_Cetveli.Cells(satir, 3).Value = Form4.DataGridView6.Rows(bas).Cells(4).Value
            Tahakkuk_Cetveli.Cells(satir, 4).Value = Form4.DataGridView5.Rows(bas).Cells(0).Value
            Tahakkuk_Cetveli.Cells(satir, 5).Value = Form4.DataGridView6.Rows(bas).Cells(2).Value
            Tahakkuk_Cetveli.Cells(satir, 6).Value = Form4.DataGridView5.Rows(bas).Cells(1).Value
            For k = bas + 1 To Form4.DataGridView7.Rows(sira).Cells(1).Value
                Yazisi = Form4.DataGridView5.Rows(k).Cells(2).Value
                If Yazisi = "Maas Karsiligi" Then Yazisi = "Maaş Karşılığı"
                Tahakkuk_Cetveli.Cells(satir, 7).Value = Yazisi
                ' Day gun_say of the sheet is Form4's column after its padding days.
                For gun_say = 8 To sutun_say - 1
                    Tahakkuk_Cetveli.Cells(satir, gun_say).Value = Form4.DataGridView5.Rows(k).Cells(gun_say - 5 + Form4.CikarilanGunSayisi).Value
                Next
                Tahakkuk_Cetveli.Cells(satir, sutun_say).Formula = "=SUM(" & Sutun_Adi_Bul(8) & satir & ":" & Sutun_Adi_Bul(sutun_say - 1) & satir & ")"
                satir = satir + 1
            Next
            Sayfa2.Cells(sira + 1, 1).Value = ilk_satir
            Sayfa2.Cells(sira + 1, 2).Value = satir - 1
            Tahakkuk_Cetveli.Range("A" & ilk_satir & ":" & Sutun_Adi_Bul(sutun_say - 1) & satir - 1).Interior.Color = If(sira Mod 2 = 0, Renk1, Renk2)
            ExcelBekle.Text = "Veriler Aktarılıyor..." & Chr(13) & "% " & Int(((sira + 1) * 100) / Form4.DataGridView7.Rows.Count)
            ExcelBekle.Refresh()
        Next

        ' Weekend days are painted yellow for all data rows.
        For gun_say = 8 To sutun_say - 1
            If Form4.DataGridView2.Rows(0).Cells(gun_say - 8 + Form4.CikarilanGunSayisi).Style.BackColor = Renk_HS Then
                Tahakkuk_Cetveli.Range(Sutun_Adi_Bul(gun_say) & "9:" & Sutun_Adi_Bul(gun_say) & satir - 1).Interior.Color = Color.Yellow
            End If
        Next
        Tahakkuk_Cetveli.Range("A4:" & Sutun_Adi_Bul(sutun_say) & satir - 1).Borders.Color = 0L

        Tahakkuk_Cetveli.Cells(satir, sutun_say).Formula = "=SUM(" & Sutun_Adi_Bul(sutun_say) & "9:" & Sutun_Adi_Bul(sutun_say) & satir - 1 & ")"
        Tahakkuk_Cetveli.Cells(satir, sutun_say).Font.Bold = True
        Tahakkuk_Cetveli.Cells(satir + 1, 1).Value = baslangic_tarihi & " - " & Form4.DateTimePicker2.Value.Date & " tarihleri arasında"
        Tahakkuk_Cetveli.Cells(satir + 2, 1).Formula = "= ParaCevir(" & Sutun_Adi_Bul(sutun_say) & satir & ")"

        ' Right to left, so a deletion does not move a column still to be deleted.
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

        Tahakkuk_Cetveli.Cells(satir + 3, 8).Value = VerilerDataSet.kurum.Rows(0)("duzenleyen_ad")
        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(satir + 3, 8), Tahakkuk_Cetveli.Cells(satir + 3, 14)).Merge()
        Tahakkuk_Cetveli.Cells(satir + 3, 18).Value = VerilerDataSet.kurum.Rows(0)("onaylayan_ad")
        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(satir + 3, 18), Tahakkuk_Cetveli.Cells(satir + 3, 24)).Merge()
        Tahakkuk_Cetveli.Cells(satir + 4, 8).Value = VerilerDataSet.kurum.Rows(0)("duzenleyen_unvan")
        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(satir + 4, 8), Tahakkuk_Cetveli.Cells(satir + 4, 14)).Merge()
        Tahakkuk_Cetveli.Cells(satir + 4, 18).Value = VerilerDataSet.kurum.Rows(0)("onaylayan_unvan")
        Tahakkuk_Cetveli.Range(Tahakkuk_Cetveli.Cells(satir + 4, 18), Tahakkuk_Cetveli.Cells(satir + 4, 24)).Merge()

        ' As in Form17: the label column is the one before C1, CheckBox1 (TC) always stays.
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
        Sayfa2.Cells(1, 3).Value = baslangic_sutun + 4
        Sayfa2.Cells(1, 4).Value = baslangic_sutun + 3 + Gun_Sayisi
        Sayfa2.Cells(1, 5).Value = Form4.DataGridView7.Rows.Count
        Sayfa2.Cells(1, 7).Value = "Bu Sayfadaki Bilgiler, KBS ye Aktarim Yaparken Program Tarafindan Kullanilacaktir. Lutfen Silmeyiniz veya Degistirmeyiniz."

        ExcelBekle.Visible = False
        Tahakkuk_Cetveli.Visible = True

        ' The Excel instance is left open and visible for the user.
        GC.Collect()
    End Sub
End Class
