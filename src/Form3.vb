''' <summary>
''' Keeps a local list of teachers in step with an external teacher database and lets the user edit,
''' save and delete each teacher's details and extra-lesson types. Button1 copies the source
''' database file into the Tampon folder, reads its teachers, and inserts or updates each one
''' locally. Button2 loads the selected teacher into the text boxes, radio buttons, check boxes,
''' ComboBox5 and the DataGridView7 code list, and Button3 validates and writes them back using the
''' same value mappings. TextBox1 holds the teacher key that Button3 and Button4 act on, so Button2
''' must run first. Temizle, the grid click handler and the CheckBox2 and RadioButton7 handlers all
''' keep each DataGridView7 row's check value and its colors changed together, and they tie code 110
''' to CheckBox2 and code 119 to the duty-day choice.
''' </summary>
Public Class Form3

    ''' <summary>
    ''' Resets the editing area: empties the six text boxes, unchecks and uncolors every
    ''' extra-lesson row, and unchecks the four check boxes. Radio buttons and ComboBox5 are not
    ''' reset here. The return value of 1 is not used by any caller in this form.
    ''' </summary>
    Public Function Temizle()

        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""

        ' On an empty grid the range 0 To -1 runs no passes, so nothing fails before the load
        ' handler has added the rows.
        For i = 0 To DataGridView7.Rows.Count - 1

            DataGridView7.Rows(i).Cells(0).Value = False

            DataGridView7.Rows(i).Cells(0).Style.BackColor = Color.Empty
            DataGridView7.Rows(i).Cells(1).Style.BackColor = Color.Empty
            DataGridView7.Rows(i).Cells(2).Style.BackColor = Color.Empty

        Next


        ' Changing Checked from True to False raises CheckedChanged, so unchecking CheckBox2 also
        ' runs its handler, which clears the code 110 row again after the loop above.
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False

        Return 1

    End Function

    ''' <summary>
    ''' SecAnaRenk colors the check cell of a chosen row and SecAltRenk colors its name and code
    ''' cells. Every handler here sets these colors in the same step as the check value, so color
    ''' always shows the stored choice.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)

    ''' <summary>
    ''' Both tables are filled before anything reads them: Button1 takes the source database path
    ''' from row 0, column 6 of the kurum grid, and most buttons test the ogretmenler grid's row
    ''' count.
    ''' </summary>
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.KurumTableAdapter.Fill(Me.VerilerDataSet.kurum)
        Me.OgretmenlerTableAdapter.Fill(Me.VerilerDataSet.ogretmenler)

        ExcelBekle.Visible = False

        ' Checking RadioButton7 runs its handler, which unchecks any code 119 row, so the form
        ' starts with no duty day selected.
        RadioButton7.Checked = True


        ' Each row holds a check value, a display name and a code kept as a string. Every other
        ' handler finds rows by comparing column 2 with strings such as "110" or "119", so codes
        ' must stay in this text form.
        DataGridView7.Rows.Clear()
        DataGridView7.Rows.Add(False, "Gece", "102")
        DataGridView7.Rows.Add(False, "%25 Fazla Gunduz", "103")
        DataGridView7.Rows.Add(False, "%25 Fazla Gece", "104")
        DataGridView7.Rows.Add(False, "Belletmenlik", "106")
        DataGridView7.Rows.Add(False, "Sinav Gorevi", "107")
        DataGridView7.Rows.Add(False, "Egzersiz", "108")
        DataGridView7.Rows.Add(False, "Hizmet Ici", "109")
        DataGridView7.Rows.Add(False, "Ekders Yer. Gec. Gorev - Gunduz", "110")
        DataGridView7.Rows.Add(False, "Ekders Yer. Gec. Gorev - Gece", "111")
        DataGridView7.Rows.Add(False, "Ekders Yer. Gec. Gorev - %25 Gunduz", "112")
        DataGridView7.Rows.Add(False, "Ekders Yer. Gec. Gorev - %25 Gece", "113")
        DataGridView7.Rows.Add(False, "Atis Egitimi", "114")
        DataGridView7.Rows.Add(False, "Cezaevleri Egitim Merkezi - 160 Saat", "115")
        DataGridView7.Rows.Add(False, "Takviye Kursu - Gunduz", "116")
        DataGridView7.Rows.Add(False, "Takviye Kursu - Haftasonu/Gece", "117")
        DataGridView7.Rows.Add(False, "Belleticilik - %25 Fazla", "118")
        DataGridView7.Rows.Add(False, "Nobet Gorevi", "119")

        ' Temizle runs after the grid is built so the text boxes and check boxes start empty and
        ' every code row starts unchecked.
        Temizle()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        '*********** Kasif Veritabanındaki Öğretmenleri Tanıt Butonu *********************************************

        If MsgBox("          Kasif Veritabaniniz Incelenecek ve Programiniza Kayitli Olmayan Ogretmen veya Ogretmenler" _
                  & " Bulunursa Otomatik Olarak Programiniza Kaydedilecektir. Devam Edip Bu Islemi Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Kayit Onayi") = MsgBoxResult.No Then

            Exit Sub

        End If


        ' Rows(0) throws when the kurum table has no row, and the Catch then shows the "path not
        ' entered" message and ends the import.
        Dim VeriYolu As String
        Try
            VeriYolu = Trim(KurumDataGridView.Rows(0).Cells(6).Value)
        Catch ex As Exception
            MsgBox("          Kasif Veritabaninin Bulundugu (Peryod.mdb) Yolu Sisteme Girmemissiniz." _
                   & " Lutfen Ana Sayfadaki (Sabit Bilgiler) Bolumune Gidip Veritabaninizin Yolunu Kaydedin", , "Veri Yolu Bulunamadi")
            Exit Sub
        End Try


        Dim DosyaYolu As String
        ' The current directory is used here, which is the working directory of the process rather
        ' than a fixed install folder.
        DosyaYolu = My.Computer.FileSystem.CurrentDirectory & "\"


        '******************************************************************************************************************
        Try
            ' Any earlier copy is removed first. A failure, such as the file not existing on first
            ' use, is ignored because the copy below overwrites anyway.
            My.Computer.FileSystem.DeleteFile(DosyaYolu & "Tampon\peryod.mdb")
        Catch ex As Exception
        End Try

        Try
            ' The overwrite flag is True. If the copy fails (for example a wrong path or a folder
            ' that cannot be read), the import stops before any local data is changed.
            My.Computer.FileSystem.CopyFile(Trim(VeriYolu), DosyaYolu & "Tampon\peryod.mdb", True)
        Catch ex As Exception

            MsgBox("          Sectiginiz Kasif Veritabani Dosyasi Ile Baglanti Kurulamadi. Yanlis Bir Veritabani Dosyasi Secmis Olabilirsiniz veya Veritabaniniz Okumaya veya Yazmaya Kapali Bir Klasor Icinde Bulunuyor Olabilir", , "Okuma Hatasi")

            Exit Sub

        End Try


        ' Refresh repaints the wait label right away, because the fill and insert loop below block
        ' the UI thread and would otherwise hide it.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        '******************************************************************************************************************
        'Kasif Veritabanından Öğretmen Bilgileri Getir

        Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)


        '******************************************************************************************************************
        'Kasif Veritabanında Hiç Öğretmen Bulunamadıysa

        If TABLO_OGRETMENDataGridView.Rows.Count = 0 Then

            ' The empty check uses the grid bound to the freshly filled source table, so zero rows
            ' means the source holds no teachers.
            MsgBox("Kasif Veritabaninizda Hicbir Ogretmen Bulunamadi.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Ogretmen Bulunamadi")
            ExcelBekle.Visible = False
            Exit Sub

        End If

        '******************************************************************************************************************
        'Kasif Veritabanından Yeni Öğretmenler Bulundu, Şimdi Yeni Öğretmenleri Programa Kaydederek Süreci Tamamlayalım


        Dim AllIsimler As String = ""
        ' YeniOgretmenAdet counts only inserts, not updates. AllIsimler gathers the inserted names
        ' for the final message; for new teachers A and B it becomes "-(A)--(B)-".
        Dim YeniOgretmenAdet As Integer = 0

        Dim i As Integer
        Dim KasifIndex, KasifAdi, KasifBrans As String

        For i = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1


            ' Columns 0, 1 and 3 of each source row give the key, the name and the branch, trimmed
            ' before they are compared or stored.
            KasifIndex = Trim(TABLO_OGRETMENDataGridView.Rows(i).Cells(0).Value)
            KasifAdi = Trim(TABLO_OGRETMENDataGridView.Rows(i).Cells(1).Value)
            KasifBrans = Trim(TABLO_OGRETMENDataGridView.Rows(i).Cells(3).Value)

            ' Ogretmen_Bul refills the local ogretmenler table with only the rows matching this
            ' key. The row count of the grid bound to it then tells whether the teacher already
            ' exists locally.
            OgretmenlerTableAdapter.Ogretmen_Bul(Me.VerilerDataSet.ogretmenler, KasifIndex)

            If Me.OgretmenlerDataGridView.Rows.Count = 0 Then

                ' A new teacher gets fixed default values. If the argument order matches the
                ' columns Button2 reads, the teacher loads with no duty day ("yok"), CheckBox1 and
                ' CheckBox3 off ("H"), CheckBox2 off ("H") and CheckBox4 on ("E").
                OgretmenlerTableAdapter.Insert(KasifIndex, KasifAdi, KasifBrans, 15, "", "", "", "", 0, "yok", "H", "yok", "H", "E")
                YeniOgretmenAdet = YeniOgretmenAdet + 1
                AllIsimler = AllIsimler & "-(" & KasifAdi & ")-"

            Else
                ' An existing teacher has only the name and branch refreshed from the source. The
                ' other saved details are not passed, so this call does not replace them.
                OgretmenlerTableAdapter.Ad_Brans_Guncelle(KasifAdi, KasifBrans, KasifIndex)
            End If

        Next


        ' The last Ogretmen_Bul left the table filtered to a single teacher, so a full Fill is
        ' needed to show the whole list again.
        OgretmenlerTableAdapter.Fill(Me.VerilerDataSet.ogretmenler)


        If YeniOgretmenAdet > 0 Then

            MsgBox("          Kasif Veritabaninizdan Asagida Isimleri Belirtilen " & YeniOgretmenAdet & " Adet Ogretmen Basariyla Alinip Programa Kaydedildi." _
        & vbCr & vbCr & AllIsimler & vbCr & vbCr & "        Bu Ogretmenleriniz Icin Detayli Bilgileri Girmeyi UNUTMAYIN!. Bu Bilgileri Bir Sefere Mahsus Girilip Kaydedilir. Bilgisini Gireceginiz Ogretmeni Listeden Secip, Bilgilerini Girin ve (KAYDET) Butonuna Basin", _
               Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Islem Basarili")

        Else

            MsgBox("Kasif Veritabaninizda, Programiniza Kayitli Olan Ogretmenlerin Disinda Yeni Bir Ogretmen Bulunamadi.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Yeni Ogretmen Yok")

        End If

        ExcelBekle.Visible = False

    End Sub

    ''' <summary>
    ''' Allows Enter (13), Backspace (8) and characters IsNumeric accepts, and swallows any other
    ''' key with a warning. Text that arrives without a key press is not filtered here, so Button3
    ''' checks the whole value again.
    ''' </summary>
    Private Sub TextBox6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox6.KeyPress
        '*********** Maas Karsiligi No Textbox Kod Girilirken Her Tuşa Basınca Tetiklenir *****************************
        'Maas karsiligi sadece sayısal değer alır. Diğer tuş vuruşlarında hata verir ve kullanıcıya uyarı yapar.

        If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) Then

            MessageBox.Show("Sadece Sayisal Deger Girebilirsiniz")
            e.Handled = True

        End If

    End Sub

    ''' <summary>
    ''' Loads the teacher in the current grid row into every edit control, then marks that teacher's
    ''' saved extra-lesson codes in DataGridView7.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        '*********** Selected Öğretmen Bilgilerini Ekrana Getir - Ögretmen Arama Butonu ******************************
        '******************************************************************************************************************


        If OgretmenlerDataGridView.Rows.Count = 0 Then

            MsgBox("          Listede Hicbir Ogretmen Bulunamadi. Lutfen Kasif Veritabaninizdan Ogretmenlerinizi Aliniz.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Ogretmen Bulunamadi")
            Exit Sub

        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim SelectedRow As Integer

        Try
            SelectedRow = OgretmenlerDataGridView.CurrentCell.RowIndex
        Catch ex As Exception
            ExcelBekle.Visible = False
        End Try

        ' Seçilen öğretmen bilgisini form objelerine aktar

        Temizle()

        ' Temizle has just unchecked everything. TextBox1 receives the key from column 0, and
        ' Button3 and Button4 later use it to find this teacher.
        TextBox1.Text = OgretmenlerDataGridView.Rows(SelectedRow).Cells(0).Value
        TextBox2.Text = OgretmenlerDataGridView.Rows(SelectedRow).Cells(1).Value
        TextBox3.Text = OgretmenlerDataGridView.Rows(SelectedRow).Cells(2).Value
        TextBox4.Text = OgretmenlerDataGridView.Rows(SelectedRow).Cells(5).Value
        TextBox5.Text = OgretmenlerDataGridView.Rows(SelectedRow).Cells(6).Value
        TextBox6.Text = OgretmenlerDataGridView.Rows(SelectedRow).Cells(7).Value

        'Nobet Gunu Bilgisini Güncellemek icin(İlk Defa Programi Kullanan Kullanici Zaten Bu Alani Bos Yazmis Olacak)

        Dim RSOD As String
        ' Column 9 holds the duty-day code, mapped yok, Pt, Sl, Cr, Pr, Cu to RadioButton7 through
        ' RadioButton12. Button3 writes it with the reverse mapping. Any other value leaves the
        ' radio buttons as they were. If RadioButton7 loses its check as a result, its handler
        ' marks the code 119 row.
        RSOD = OgretmenlerDataGridView.Rows(SelectedRow).Cells(9).Value
        If RSOD = "yok" Then
            RadioButton7.Checked = True
        End If

        If RSOD = "Pt" Then
            RadioButton8.Checked = True
        End If

        If RSOD = "Sl" Then
            RadioButton9.Checked = True
        End If

        If RSOD = "Cr" Then
            RadioButton10.Checked = True
        End If

        If RSOD = "Pr" Then
            RadioButton11.Checked = True
        End If

        If RSOD = "Cu" Then
            RadioButton12.Checked = True
        End If


        'Form Objelerini Veritabanındaki Kayıtlı Bilgilerle Doldur

        If Trim(OgretmenlerDataGridView.Rows(SelectedRow).Cells(10).Value) = "E" Then
            ' Column 10 packs two check boxes into one letter: E means only CheckBox1, H neither,
            ' G both, F only CheckBox3. Button3 builds the same letter from the same four cases.
            CheckBox1.Checked = True
            CheckBox3.Checked = False
        End If

        If Trim(OgretmenlerDataGridView.Rows(SelectedRow).Cells(10).Value) = "H" Then
            CheckBox1.Checked = False
            CheckBox3.Checked = False
        End If

        If Trim(OgretmenlerDataGridView.Rows(SelectedRow).Cells(10).Value) = "G" Then
            CheckBox1.Checked = True
            CheckBox3.Checked = True
        End If

        If Trim(OgretmenlerDataGridView.Rows(SelectedRow).Cells(10).Value) = "F" Then
            CheckBox1.Checked = False
            CheckBox3.Checked = True
        End If

        ' Columns 12 and 13 are E/H flags. Checking CheckBox2 runs its handler, which marks the
        ' code 110 row even when no saved record lists that code.
        If Trim(OgretmenlerDataGridView.Rows(SelectedRow).Cells(12).Value) = "E" Then CheckBox2.Checked = True Else CheckBox2.Checked = False

        If Trim(OgretmenlerDataGridView.Rows(SelectedRow).Cells(13).Value) = "E" Then CheckBox4.Checked = True Else CheckBox4.Checked = False


        'Aranan Ögretmenin Unvanını Bul

        Dim i, Sayac As Integer
        Dim Satirdaki_Unvan As String
        ' Each ComboBox5 item is expected to begin with a two-character title ID. Column 3 is
        ' compared with that prefix, and the Substring call throws for an item shorter than two
        ' characters.
        Sayac = ComboBox5.Items.Count
        Dim OgretmeniKasifUnvanID As String

        OgretmeniKasifUnvanID = OgretmenlerDataGridView.Rows(SelectedRow).Cells(3).Value

        ' Index 0 is the fallback when no item matches. The loop does not stop at a match, so the
        ' last matching item wins.
        ComboBox5.SelectedIndex = 0

        For i = 0 To Sayac - 1

            Satirdaki_Unvan = ComboBox5.Items(i).Substring(0, 2)


            If Satirdaki_Unvan = OgretmeniKasifUnvanID Then

                ComboBox5.SelectedIndex = i
            End If

        Next

        '******************************************************************************************************************
        'Ögretmenin Ek Ders Bilgilerini Yükleyelim

        Ek_ders_bilgileriTableAdapter.Ogretmen_Bul(Me.VerilerDataSet.ek_ders_bilgileri, Trim(TextBox1.Text))


        ' The preceding Ogretmen_Bul call loaded this teacher's extra-lesson records, with the
        ' code in column 0. Each record is matched against every grid row by trimmed code; for
        ' saved codes 102 and 110, the "Gece" row and the "Ekders Yer. Gec. Gorev - Gunduz" row
        ' become checked and colored.
        Dim kod As String

        Dim j As Integer


        If Ek_ders_bilgileriDataGridView.Rows.Count > 0 Then

            For i = 0 To Ek_ders_bilgileriDataGridView.Rows.Count - 1

                kod = Me.Ek_ders_bilgileriDataGridView.Rows(i).Cells(0).Value


                For j = 0 To DataGridView7.Rows.Count - 1


                    If Trim(DataGridView7.Rows(j).Cells(2).Value) = Trim(kod) Then

                        DataGridView7.Rows(j).Cells(0).Value = True


                        DataGridView7.Rows(j).Cells(0).Style.BackColor = SecAnaRenk
                        DataGridView7.Rows(j).Cells(1).Style.BackColor = SecAltRenk
                        DataGridView7.Rows(j).Cells(2).Style.BackColor = SecAltRenk

                    End If

                Next

            Next

        End If


        ' The label is hidden only at the end, after the grid has been marked.
        ExcelBekle.Visible = False


    End Sub

    ''' <summary>
    ''' Clearing the selection every time it changes keeps the grid's own highlight from covering
    ''' the SecAnaRenk/SecAltRenk colors that show which rows are checked.
    ''' </summary>
    Private Sub DataGridView7_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView7.SelectionChanged

        DataGridView7.ClearSelection()

    End Sub


    ''' <summary>
    ''' A click on any cell of a row toggles that row's check value and colors together, with extra
    ''' rules for codes 110 and 119.
    ''' </summary>
    Private Sub DataGridView7_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView7.CellClick
        '*****************  Temel Ek Ders Türlerine Tıklama Olayı ************************************
        '*********************************************************************************************

        '********* Grid Boş İse **********************************************************************
        If DataGridView7.Rows.Count = 0 Then Exit Sub
        ' A header click reports row index -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub


        'Checkbox 'un boş olduğu satıra bir tıklama yapılmışsa, bu kez hücreyi boyayalım

        If DataGridView7.CurrentRow.Cells(0).Value = False Then

            ' Checking code 119 also picks RadioButton8 so that some duty day is set, and the
            ' message asks the user to choose the right one.
            DataGridView7.CurrentRow.Cells(0).Value = True

            ' Pastel Mavi tonu
            DataGridView7.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView7.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            DataGridView7.CurrentRow.Cells(2).Style.BackColor = SecAltRenk

            If DataGridView7.CurrentRow.Cells(2).Value = "119" Then

                RadioButton8.Checked = True

                MsgBox("          Lutfen Sagdaki Listeden Ogretmenin Nobet Gununu Seciniz.", , "Nobet Gununu Seciniz")

            End If


        Else
            '*****************************************************************************************
            'Yuksek Lisans Mezunu Olan Hocalarda 110 Ek Ders Turu Kaldırılamaz
            If DataGridView7.CurrentRow.Cells(2).Value = "110" And CheckBox2.Checked Then

                ' Code 110 cannot be unchecked while CheckBox2 is checked, matching the CheckBox2
                ' handler that checks it. The handler exits here, leaving the row as it was.
                MsgBox("          Ogretmeniniz (Yuksek Lisans Mezunu) Olarak Isaretli. Yuksek Lisans Mezunu Ogretmenlerin Maas Karsiligini Gecen Fiili Ek Dersleri 110 Koduyla Acilan Satira Islenir. Bu Sebeple Yuksek Lisans Mezunu Ogretmenlerinizin 110 Ek Ders Veri Turu Secili Olmalidir, Secimi Kaldirilamaz.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "UYARI")

                Exit Sub

            End If
            '*****************************************************************************************

            'Checkbox 0 dolu ise ve tıklama yapılmışsa , boşalt

            DataGridView7.CurrentRow.Cells(0).Value = False

            DataGridView7.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView7.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            DataGridView7.CurrentRow.Cells(2).Style.BackColor = Color.Empty


            ' Unchecking code 119 resets the duty day to RadioButton7, keeping the duty-day choice
            ' and code 119 in step from both sides.
            If DataGridView7.CurrentRow.Cells(2).Value = "119" Then RadioButton7.Checked = True


        End If

        DataGridView7.CurrentCell.Selected = False

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        '*********** Button4 - Secili Ögretmeni Sil ***************************
        '**********************************************************************

        Dim VeriyeGidenSec As String
        ' TextBox1 is filled only by Button2, so an empty key means no teacher has been loaded.
        VeriyeGidenSec = Trim(TextBox1.Text)


        If Len(VeriyeGidenSec) = 0 Then

            MsgBox("          Listeden Hicbir Ogretmen Secmemissiniz. Once Listedeki Bir Ogretmeni Secip, Ardindan (Secili Ogretmenin Bilgilerini Getir) Butonuna Basiniz", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Ogretmen Secilmemis")

            Exit Sub

        End If


        If MsgBox("          Ogretmeniniz ve Ogretmeninize Ait Bilgiler Programdan Silinecektir. Devam Edip Bu Islemi Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then

            Exit Sub

        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()


        ' The teacher row and all of that teacher's extra-lesson records are removed by the same
        ' key. The list is then refilled, and Temizle empties TextBox1 so a second click cannot
        ' delete the same key again.
        OgretmenlerTableAdapter.Ogretmen_Sil(VeriyeGidenSec)
        Ek_ders_bilgileriTableAdapter.Ogretmen_Sil(VeriyeGidenSec)

        OgretmenlerTableAdapter.Fill(Me.VerilerDataSet.ogretmenler)

        Temizle()

        MsgBox("          Ogretmeniniz Programdan Basariyla Silindi", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Silme Basarili")

        ExcelBekle.Visible = False

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        '*********** Kaydet Butonu *************************************************************
        '*****************************************************************************************

        Dim VeriyeGidenSec As String
        ' The current row index is kept so the same position can be selected again after the list
        ' is refilled. It stays 0 when there is no current row.
        VeriyeGidenSec = Trim(TextBox1.Text)
        Dim SelectedRow As Integer
        If OgretmenlerDataGridView.CurrentRow IsNot Nothing Then SelectedRow = OgretmenlerDataGridView.CurrentRow.Index


        If Len(VeriyeGidenSec) = 0 Then

            MsgBox("Listeden Hicbir Ogretmen Secmemissiniz. Once Listedeki Bir Ogretmeni Secip, Ardindan (Secili Ogretmenin Bilgilerini Getir) Butonuna Basiniz", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Ogretmen Secilmemis")

            Exit Sub

        End If
        '*****************************************************************************************
        'Öğretmen Unvani Seçilmiş Mi

        If ComboBox5.Text = "-- SECINIZ --" Then

            MsgBox("          Ogretmeniniz Icin Hicbir Unvan Secmemissiniz. Lutfen Ogretmeninizin Unvanini Seciniz.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Ogretmen Unvani Secilmemis")

            Exit Sub

        End If

        '*****************************************************************************************
        'Öğretmen Adı Soyadı Bilgisi Boş Bırakılamaz

        If Len(Trim(TextBox2.Text)) = 0 Then

            MsgBox("          Ogretmeninizin Adi Soyadi Bilgisi Bos Birakilamaz. Lutfen Ogretmeninizin Adini ve Soyadini Yaziniz.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Ad Soyad Bilgisi Eksik")

            Exit Sub

        End If

        '*****************************************************************************************
        'Maas Karsiligi Bos Birakilamaz

        If Len(Trim(TextBox6.Text)) = 0 Then

            ' Empty text is rejected here, before the numeric and nonzero check below.
            MsgBox("          Ogretmeninizin Maas Karsiligi Girecegi Ders Sayisi Bilgisi Bos Birakilamaz.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Maas Karsiligi Bilgisi Eksik")

            Exit Sub

        End If

        ' The text must be numeric as a whole, and "0" and "00" are rejected.
        If Not IsNumeric(Trim(TextBox6.Text)) OrElse Val(TextBox6.Text) = 0 Then

            MsgBox("          Ogretmeninizin Maas Karsiligi Girecegi Ders Sayisi Bilgisi Sifirdan Farkli Bir Deger Olmalidir.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Maas Karsiligi Bilgisi Hatali")

            Exit Sub

        End If


        '*****************************************************************************************
        'Resmen Kaydet

        If MsgBox("          " & Trim(TextBox2.Text) & " Adli Ogretmeninize Ait Guncellediginiz Bilgiler Programa Kaydedilecektir. Devam Edip Bu Islemi Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Guncelleme Onayi") = MsgBoxResult.No Then

            Exit Sub

        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()


        '*****************************************************************************************
        'Veri Toplama

        Dim Kasif_Unvan_ID As String
        ' The combo text is split by position: the first two characters give the title ID and
        ' everything from index 5 gives the title name. An item of the form "AB - Name" yields
        ' "AB" and "Name", and text shorter than five characters would make Substring throw.
        Kasif_Unvan_ID = ComboBox5.Text.Substring(0, 2)

        Dim unvan_adi As String = ComboBox5.Text.Substring(5, (Len(ComboBox5.Text) - 5))

        ' This is the reverse of Button2's duty-day mapping. If no radio button is checked, RSOD
        ' stays "".
        Dim RSOD As String
        RSOD = ""
        If RadioButton7.Checked Then RSOD = "yok"
        If RadioButton8.Checked Then RSOD = "Pt"
        If RadioButton9.Checked Then RSOD = "Sl"
        If RadioButton10.Checked Then RSOD = "Cr"
        If RadioButton11.Checked Then RSOD = "Pr"
        If RadioButton12.Checked Then RSOD = "Cu"

        Dim RadioButton_Degeri As String

        RadioButton_Degeri = ""
        ' The four conditions cover every combination of the two check boxes, so exactly one
        ' letter is assigned: E, H, G or F, as Button2 reads it.
        If CheckBox1.Checked And CheckBox3.Checked = False Then RadioButton_Degeri = "E"
        If CheckBox1.Checked = False And CheckBox3.Checked = False Then RadioButton_Degeri = "H"
        If CheckBox1.Checked And CheckBox3.Checked Then RadioButton_Degeri = "G"
        If CheckBox1.Checked = False And CheckBox3.Checked Then RadioButton_Degeri = "F"

        Dim Yuksek_Lisans_E_veya_H As String
        If CheckBox2.Checked Then Yuksek_Lisans_E_veya_H = "E" Else Yuksek_Lisans_E_veya_H = "H"

        Dim Rehberlik_Kulup_Flag As String
        If CheckBox4.Checked Then Rehberlik_Kulup_Flag = "E" Else Rehberlik_Kulup_Flag = "H"

        ' The key goes last, as the row selector. The constants 0 and "yok" are written on every
        ' save, whatever the form shows. CInt runs only after the check above has rejected
        ' non-numeric and zero values.
        OgretmenlerTableAdapter.guncelle2(Trim(TextBox2.Text), Trim(TextBox3.Text), Trim(Kasif_Unvan_ID), Trim(unvan_adi), Trim(TextBox4.Text), Trim(TextBox5.Text), CInt(Trim(TextBox6.Text)), 0, RSOD, RadioButton_Degeri, "yok", Yuksek_Lisans_E_veya_H, Rehberlik_Kulup_Flag, VeriyeGidenSec)

        '***************************************************************************************************************
        'Ek Ders Bilgilerini Kaydet - İlk önce o ögretmenin eski ek ders bilgilerini sil, sıfırla. Sonra yenilerini ekle

        Ek_ders_bilgileriTableAdapter.Ogretmen_Sil(VeriyeGidenSec)


        ' Deleting the old records and then inserting one record for each checked row replaces the
        ' whole set. With no row checked, the teacher ends with no extra-lesson records. Reversing
        ' the order would delete the new rows too.
        For i = 0 To DataGridView7.Rows.Count - 1

            If DataGridView7.Rows(i).Cells(0).Value = True Then

                Ek_ders_bilgileriTableAdapter.Insert(VeriyeGidenSec, Trim(DataGridView7.Rows(i).Cells(2).Value), Trim(DataGridView7.Rows(i).Cells(1).Value))

            End If

        Next


        ' After the refill, the remembered index is selected again and made current, so the list
        ' stays near the teacher just saved.
        OgretmenlerTableAdapter.Fill(Me.VerilerDataSet.ogretmenler)
        OgretmenlerDataGridView.Rows(SelectedRow).Selected = True
        OgretmenlerDataGridView.CurrentCell = OgretmenlerDataGridView.Rows(SelectedRow).Cells(0)


        ' Clearing the form empties TextBox1, so editing again requires loading a teacher with
        ' Button2.
        Temizle()

        MsgBox("          Ogretmen Bilgileriniz Basariyla Guncellendi", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Silme Basarili")

        ExcelBekle.Visible = False

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        '*********** Button5 - Tüm Öğretmenleri Sil ***************************
        '**********************************************************************

        If MsgBox("          Veritabaninizda Yer Alan Butun Ogretmenleriniz ve Kayitli Bilgileri Silinecektir. (Kasif Programinizdaki Ogretmenlerinize Bir Zarar Gelmeyecek, Sadece Bu Programa Aktardiginiz Ogretmenler Silinecektir.) Devam Edip Bu Islemi Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then

            Exit Sub

        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' Both local tables are emptied completely. Only these two adapters are called, so nothing
        ' here touches the source database file.
        OgretmenlerTableAdapter.TumunuSil()
        Ek_ders_bilgileriTableAdapter.TumunuSil()

        OgretmenlerTableAdapter.Fill(Me.VerilerDataSet.ogretmenler)

        Temizle()

        MsgBox("          Tum Ogretmenleriniz Programdan Basariyla Silindi.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Silme Basarili")

        ExcelBekle.Visible = False

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        '*********** Videolu Yardım İpucu Linki *************************************************************
        '*****************************************************************************************

        Dim Youtube_Link As String
        ' The help address is opened with the system's default handler. Any failure, such as no
        ' registered handler, is ignored.
        Youtube_Link = "http://www.video-help.example/puantaj/03_kasiften_ogretmen_kaydi.mp4"

        Try
            System.Diagnostics.Process.Start(Youtube_Link)
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Runs on both check and uncheck. When RadioButton7 becomes checked (no duty day), the code
    ''' 119 row is unchecked. When it loses its check because another day was chosen, the code 119
    ''' row is checked. For example, picking RadioButton10 (Cr) marks code 119.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged

        '*********** Nobet Gunu Yok Secilmis Ise, Veri Turunde Nobet Gorevi Var ise Kür Kaldır *********************
        '******************************************************************************************************************

        If RadioButton7.Checked Then

            For i = 0 To DataGridView7.Rows.Count - 1

                If Trim(DataGridView7.Rows(i).Cells(2).Value) = "119" Then

                    DataGridView7.Rows(i).Cells(0).Value = False

                    DataGridView7.Rows(i).Cells(0).Style.BackColor = Color.Empty
                    DataGridView7.Rows(i).Cells(1).Style.BackColor = Color.Empty
                    DataGridView7.Rows(i).Cells(2).Style.BackColor = Color.Empty

                End If

            Next

        Else

            For i = 0 To DataGridView7.Rows.Count - 1

                If Trim(DataGridView7.Rows(i).Cells(2).Value) = "119" Then

                    DataGridView7.Rows(i).Cells(0).Value = True

                    DataGridView7.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                    DataGridView7.Rows(i).Cells(1).Style.BackColor = SecAltRenk
                    DataGridView7.Rows(i).Cells(2).Style.BackColor = SecAltRenk

                End If

            Next

        End If

    End Sub

    ''' <summary>
    ''' Shows an explanation of what checking CheckBox2 (master's or doctorate) does to code 110.
    ''' </summary>
    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        '*********** Yüksek Lisans Mezunu Açıklaması *************************************************************
        '*****************************************************************************************

        MsgBox("          Yüksek Lisans Mezunu veya Doktora Ogretmenleriniz Icin Bu Secenegi Isaretleyin. Bu Secenegin Isaretli Oldugu Ogretmenlerin Tahakkuk Cetvelinde Otomatik Olarak (110-Ek Ders Yerine Gecen Gorev Gunduz) Satiri Acilir ve Maas Karsiligini Gecen Fiili Ek Dersleri 110 Satirina Islenir. (110 Kalemiyle KBS ye Aktarım Yapıldığında, Yüksek Lisans veya Doktorası Olan Öğretmenler KBS Sisteminde Kayıtlı Bilgiye Göre Yüksek Lisans veya Doktora Üzerinden Fazla Ücretlendirilir.)", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "BILGI")

    End Sub

    ''' <summary>
    ''' Keeps code 110 tied to CheckBox2: checking the box checks and colors the 110 row, and
    ''' unchecking it clears that row. The grid click handler prevents unchecking 110 while the box
    ''' is checked.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        '*********** Yüksek Lisans Mezunu - Öğretmen Görev Veritür Zorunlu Olsun *************************************************************
        '*****************************************************************************************

        If CheckBox2.Checked Then

            For i = 0 To DataGridView7.Rows.Count - 1

                If Trim(DataGridView7.Rows(i).Cells(2).Value) = "110" Then

                    DataGridView7.Rows(i).Cells(0).Value = True

                    ' Pastel Mavi tonu
                    DataGridView7.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                    DataGridView7.Rows(i).Cells(1).Style.BackColor = SecAltRenk
                    DataGridView7.Rows(i).Cells(2).Style.BackColor = SecAltRenk

                End If

            Next

        Else

            For i = 0 To DataGridView7.Rows.Count - 1

                If Trim(DataGridView7.Rows(i).Cells(2).Value) = "110" Then

                    DataGridView7.Rows(i).Cells(0).Value = False

                    DataGridView7.Rows(i).Cells(0).Style.BackColor = Color.Empty
                    DataGridView7.Rows(i).Cells(1).Style.BackColor = Color.Empty
                    DataGridView7.Rows(i).Cells(2).Style.BackColor = Color.Empty

                End If

            Next


        End If


    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        '*********** Kasifdeki Nöbet Gunlerini Öğretmenlere Nobet Gorevini Basan Form *************************************************************
        '*****************************************************************************************

        If OgretmenlerDataGridView.Rows.Count = 0 Then

            MsgBox("          Programiniza Hicbir Ogretmen Kaydetmemissiniz. Lutfen Once Yukaridaki (Kasiften Ogretmen Listesini Getir) Butonuna Basarak Kasif Programi Veritabaninizda Kayitli Olan Ogretmenleri Programiniza Kaydedin.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "UYARI")

            Exit Sub

        End If

        ' The dialog opens only when at least one teacher is registered locally, and it is modal,
        ' so this form waits until it closes.
        Form19.ShowDialog()

    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click

        '*********** SN-Sinif Ogretmeni Rehberlik/Kulüp HESAPLANMAYACAK *************************************************************
        '*****************************************************************************************

        MsgBox("          Unvani (SN-Sinif Ogretmeni) Olan Ogretmenlerin Puantaj Tablosu Olusturulurken (Rehberlik ve Kulup) Hesaplamalari YAPILMAZ.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "BILGI")


    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

        ' Information message only. It explains CheckBox4, whose E/H value is stored in column 13.
        MsgBox("          Bu Seçenek İşaretli İse, Puantaj Tablosu Hazırlanırken Öğretmene Haftalık 2 Saat Rehberlik ve Kulüp Eklenir", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "BİLGİ")

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        '*********** Tüm Ögretmenlere Rehberlik Ekle Butonu *************************************************************
        '*****************************************************************************************

        If OgretmenlerDataGridView.Rows.Count = 0 Then Exit Sub

        ' Does nothing when the list is empty, and asks for confirmation before changing every
        ' teacher.
        If MsgBox("          Bu İşlem Tüm Öğretmenlerinize Otomatik Olarak Rehberlik ve Kulüp Görevi Ekler. Böylece Puantaj Tablonuz Hazırlanırken Tüm Öğretmenleriniz 2 Saat Rehberlik ve Kulüp Alır." & vbCr & vbCr & "          Devam Edip İşleminizi Tamamlamak İstediğinizden Emin Misiniz?", MsgBoxStyle.YesNo, "ONAY ALMA") = MsgBoxResult.No Then

            Exit Sub

        End If

        ' rk_guncelle receives the same "E" letter that CheckBox4 saves as checked. After the
        ' refill, Temizle clears any loaded teacher so stale check box values cannot be saved over
        ' the change.
        OgretmenlerTableAdapter.rk_guncelle("E")
        OgretmenlerTableAdapter.Fill(Me.VerilerDataSet.ogretmenler)

        Temizle()

        MsgBox("          Ogretmen Bilgileriniz Basariyla Guncellendi", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "İşlem Basarili")

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        '*********** Tüm Ögretmenlerden Rehberlik Kaldır Butonu *************************************************************
        '*****************************************************************************************

        If OgretmenlerDataGridView.Rows.Count = 0 Then Exit Sub

        If MsgBox("          Bu İşlem Tüm Öğretmenlerinizin (Varsa) Rehberlik ve Kulüp Görevlerini Kaldırır. Böylece Puantaj Tablonuz Hazırlanırken Hiçbir Öğretmenlerinize 2 Saat Rehberlik ve Kulüp Verilmez." & vbCr & vbCr & "          Devam Edip İşleminizi Tamamlamak İstediğinizden Emin Misiniz?", MsgBoxStyle.YesNo, "ONAY ALMA") = MsgBoxResult.No Then

            Exit Sub

        End If

        ' Same as Button8 but with "H", the letter CheckBox4 saves when unchecked.
        OgretmenlerTableAdapter.rk_guncelle("H")
        OgretmenlerTableAdapter.Fill(Me.VerilerDataSet.ogretmenler)

        Temizle()


        MsgBox("          Ogretmen Bilgileriniz Basariyla Guncellendi", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "İşlem Basarili")

    End Sub
End Class
