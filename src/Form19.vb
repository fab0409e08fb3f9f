''' <summary>
''' Lets the user pick an older database file, copy it into a Tampon folder under the current
''' directory, read its teacher rows and show each teacher's code with a duty day in DataGridView1.
''' The day is found by searching the stored text for a weekday name, or "yok" when none is found.
''' Button1 then writes each listed day back through OgretmenlerTableAdapter and adjusts the "119"
''' entries in Ek_ders_bilgileriTableAdapter. Button3 and Button9 must run before Button1, since
''' Button1 stops when the grid is empty. Button1 ends by reloading Form3's teacher list and keeping
''' its selected row.
''' </summary>
Public Class Form19

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OpenFD2.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        OpenFD2.Title = "Nobet Atama Veritabanini (Asistan.MDB) Dosyanizi Seciniz"
        OpenFD2.Filter = "Dosya Formati (*.mdb)|*.mdb"
        Dim OpenFD2Cevap As DialogResult = OpenFD2.ShowDialog
        If OpenFD2Cevap = Windows.Forms.DialogResult.OK And OpenFD2.CheckFileExists And OpenFD2.CheckPathExists Then
            VeriyoluTextBox.Text = OpenFD2.FileName
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim TodayIsSistem As String, EskiVerilerYolu, YeniVerilerYolu As String
        If Len(Trim(VeriyoluTextBox.Text)) = 0 Then : MsgBox("          Eski veritabaninizin Yolunu Secmemissiniz. lutfen Once (Gozat) Butonuna Tiklayarak Nobet Atama Programinizin Veritabanini (Asistan.mdb) Seciniz.", MsgBoxStyle.OkOnly, "UYARI") : Exit Sub : End If
        Dim EskiKod, YeniKod As String, Sayi As Integer
        ' Only the last 11 characters are compared, so "C:\x\Asistan.mdb" gives "Asistan.mdb". The
        ' check is case-sensitive, so only the two spellings below pass.
        Dim SecilenDosya As String = Strings.Right(VeriyoluTextBox.Text, 11)
        If SecilenDosya <> "Asistan.MDB" And SecilenDosya <> "Asistan.mdb" Then
            MsgBox("          Sectiginiz Veritabani, Kasif Nobet Atama Programinin Veritabani Degil. Lutfen Kasif Nobet Atama Programinizin Yer Aldigi Klasorede Bulunan (Tampon) Adli Dizinde Yer Alan (Asistan.mdb) Dosyasini Seciniz.", MsgBoxStyle.OkOnly, "HATALI VERITABANI SECIMI")
            Exit Sub
        End If
        ' Clearing first keeps rows from an earlier run from mixing with this one.
        DataGridView1.Rows.Clear()
        EskiVerilerYolu = Trim(VeriyoluTextBox.Text)
        ' The target depends on the process's current directory, not on the executable's location.
        YeniVerilerYolu = My.Computer.FileSystem.CurrentDirectory & "\Tampon\Nobet.MDB"
        Try
            ' Errors are ignored here, so a missing file at this path does not stop the run.
            My.Computer.FileSystem.DeleteFile(YeniVerilerYolu)
        Catch ex As Exception
        End Try
        Try
            ' The chosen file overwrites any earlier copy. A failed copy stops the run before
            ' the Fill below.
            My.Computer.FileSystem.CopyFile(EskiVerilerYolu, YeniVerilerYolu, True)
        Catch ex As Exception
            MsgBox("          Sectiginiz Veritabani Kopyalanamadi, Lutfen Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Kopyalama Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End Try
        Try
            Ogretmen_bilgiTableAdapter.Fill(NobetDataSet.ogretmen_bilgi)
        Catch ex As Exception
            MsgBox("          Sectiginiz Veritabani Hatali, Lutfen Nobet Atama Programiniza Ait Bir Veritabani Sectiginizden Emin Olun.", MsgBoxStyle.OkOnly, "Okuma Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End Try
        If Ogretmen_bilgiDataGridView.Rows.Count > 0 Then
            For Sayi = 0 To Ogretmen_bilgiDataGridView.Rows.Count - 1
                YeniKod = Trim(Ogretmen_bilgiDataGridView.Rows(Sayi).Cells(0).Value)
                ' Convert.ToString turns a null cell into an empty string, which then falls
                ' through to "yok".
                EskiKod = Trim(Convert.ToString(Ogretmen_bilgiDataGridView.Rows(Sayi).Cells(1).Value))
                ' The tests run in a fixed order, so text naming several days takes the first
                ' match, checked from Pazartesi to Cuma.
                If EskiKod.Contains("Pazartesi") Then : TodayIsSistem = "Pazartesi"
                ElseIf EskiKod.Contains("Sali") Then : TodayIsSistem = "Sali"
                ElseIf EskiKod.Contains("Carsamba") Then : TodayIsSistem = "Carsamba"
                ElseIf EskiKod.Contains("Persembe") Then : TodayIsSistem = "Persembe"
                ElseIf EskiKod.Replace("Cumartesi", "").Contains("Cuma") Then : TodayIsSistem = "Cuma"
                Else : TodayIsSistem = "yok" : End If
                ' Column 0 holds the teacher code and column 1 holds the day name or "yok".
                ' Button1 reads these two columns back.
                DataGridView1.Rows.Add(YeniKod, TodayIsSistem)
            Next
        Else
            MsgBox("          Nobet Atama Veritabaninizda Kayitli Hicbir Ogretmen Bulunamadi", MsgBoxStyle.OkOnly, "Veri Yok")
        End If
        ExcelBekle.Visible = False
    End Sub

    Private Sub Form19_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        DataGridView1.Rows.Clear()
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Nobet Atama Veritabaninizdan Alinmis Hicbir Ogretmen Yok.", MsgBoxStyle.OkOnly, "Veri Yok")
            Exit Sub
        End If
        If MsgBox("          Listede Gorulen ve Nobet Atama Veritabaninizdan Alinan Ogretmenlerin Nobet Gunleri, Programiniza Islenecektir." & Chr(13) & Chr(13) & "          Devam Edip Aktarma Islemini Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then Exit Sub
        ' Refresh paints the indicator before the loop below blocks the UI thread.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim Sayi As Integer : Dim Ogretmen_Kodu, Nobet_Gunu, Eski_Ogretmen_Kodu As String
        Dim SecYer As Integer
        For Sayi = 0 To DataGridView1.Rows.Count - 1
            Ogretmen_Kodu = Trim(DataGridView1.Rows(Sayi).Cells(0).Value)
            Nobet_Gunu = Trim(DataGridView1.Rows(Sayi).Cells(1).Value)
            ' Each full day name becomes a two-letter code, for example "Carsamba" becomes "Cr".
            ' "yok" matches none of these tests and is stored unchanged.
            If Nobet_Gunu = "Pazartesi" Then : Nobet_Gunu = "Pt"
            ElseIf Nobet_Gunu = "Sali" Then : Nobet_Gunu = "Sl"
            ElseIf Nobet_Gunu = "Carsamba" Then : Nobet_Gunu = "Cr"
            ElseIf Nobet_Gunu = "Persembe" Then : Nobet_Gunu = "Pr"
            ElseIf Nobet_Gunu = "Cuma" Then : Nobet_Gunu = "Cu" : End If
            OgretmenlerTableAdapter.Nobet_Gunu_Guncelle(Nobet_Gunu, Ogretmen_Kodu)
            ' Only the first matching row is used, as the code for the "119" entries.
            OgretmenlerTableAdapter.Ada_Gore_Bul(VerilerDataSet.ogretmenler, Ogretmen_Kodu)
            If OgretmenlerDataGridView.Rows.Count > 0 Then
                Eski_Ogretmen_Kodu = Trim(OgretmenlerDataGridView.Rows(0).Cells(0).Value)
                ' The "119" call always runs before the Insert below, which is skipped for "yok".
                ' A teacher with no day is therefore left without a new "Nobet Gorevi" entry.
                Ek_ders_bilgileriTableAdapter.Ek_Ders_Sil(Eski_Ogretmen_Kodu, "119")
                If Nobet_Gunu = "yok" Then
                Else : Ek_ders_bilgileriTableAdapter.Insert(Eski_Ogretmen_Kodu, "119", "Nobet Gorevi")
                End If
            End If
        Next
        ' The row index is saved before Fill rebinds the grid, then selected again afterward, so
        ' Form3 keeps its position by index.
        SecYer = Form3.OgretmenlerDataGridView.CurrentRow.Index
        Form3.OgretmenlerTableAdapter.Fill(Form3.VerilerDataSet.ogretmenler)
        Form3.OgretmenlerDataGridView.Rows(SecYer).Selected = True
        Form3.OgretmenlerDataGridView.CurrentCell = Form3.OgretmenlerDataGridView.Rows(SecYer).Cells(0)
        Form3.Temizle()
        ExcelBekle.Visible = False
        MsgBox("          Ogretmenlerinize Ait Nobet Gunleri Basariyla Alinip Guncellendi.", MsgBoxStyle.OkOnly, "Islem Basarili")
    End Sub

End Class
