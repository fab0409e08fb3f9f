''' <summary>
''' Maintains teacher records in a form. The teacher list is loaded from a dataset. A teacher's
''' fields are shown in text boxes, radio buttons and check boxes. A grid of extra-lesson types uses
''' its first column as a checked flag, with a colour highlight. Button2 copies the current teacher
''' into these controls and sets TextBox1 to the teacher's code, which Button3 (update) and Button4
''' (delete) require. Button1 inserts a new teacher under a timestamp code. Every write stores the
''' teacher row, replaces or adds extra-lesson rows keyed by that code, refills the list and calls
''' Temizle. CheckBox2 keeps grid code 110 in step, and the RadioButton7 handler keeps code 119 in
''' step.
''' </summary>
Public Class Form25

    ''' <summary>
    ''' SecAnaRenk colours the flag cell of a checked grid row and SecAltRenk colours its label and
    ''' code cells. Every path that checks a row uses this pair, and every path that unchecks a row
    ''' sets Color.Empty to restore the default look.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)


#Region "Tamamdır"
    ''' <summary>
    ''' Resets all inputs to a blank new-teacher state and returns 1, which no caller here reads.
    ''' Unchecking CheckBox2 and checking RadioButton7 fire their handlers when the value changes.
    ''' Those handlers only clear rows 110 and 119, which this method has already cleared, so the
    ''' order is harmless.
    ''' </summary>
    Function Temizle()
        TextBox1.Text = "" : TextBox2.Text = "" : TextBox3.Text = "" : TextBox4.Text = "" : TextBox5.Text = "" : TextBox6.Text = ""
        ' Each grid row is unchecked and its three cells lose their highlight, so no extra-lesson
        ' type from the previous teacher stays selected.
        For r = 0 To DataGridView7.Rows.Count - 1
            DataGridView7.Rows(r).Cells(0).Value = False
            DataGridView7.Rows(r).Cells(0).Style.BackColor = Color.Empty
            DataGridView7.Rows(r).Cells(1).Style.BackColor = Color.Empty
            DataGridView7.Rows(r).Cells(2).Style.BackColor = Color.Empty
        Next
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        ' RadioButton7 is the default option, saved as "yok" by Button1 and Button3.
        RadioButton7.Checked = True
        Return 1
    End Function

    '=======================================================================================================================
    Private Sub Form25_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loads the teacher table that OgretmenlerDataGridView shows. Button2 reads that grid by
        ' column position.
        Me.OgretmenlerTableAdapter.Fill(Me.VerilerDataSet.ogretmenler)
        ExcelBekle.Visible = False
        ' Clearing first keeps the rows from being duplicated. Each row is (checked flag, label,
        ' code), and every lookup elsewhere matches the code in column 2 as a trimmed string.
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

        ' Runs after the rows exist, so the reset reaches them too.
        Temizle()
        ' Selects the first title item as the default.
        ComboBox5.SelectedIndex = 0

    End Sub
    '=======================================================================================================================

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Temizle()
    End Sub
    '=======================================================================================================================

    Private Sub TextBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        ' Only Enter (13), Backspace (8) and characters that IsNumeric accepts get through. For
        ' example, "7" is kept, while "a" is blocked and shows the message. Button1 and Button3
        ' check the whole value again before saving.
        If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Sadece Sayisal Deger Girebilirsiniz")
            e.Handled = True
        End If
    End Sub
    '=======================================================================================================================
    '=======================================================================================================================

    Private Sub DataGridView7_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView7.SelectionChanged
        ' Clearing every selection means the only visible mark on a row is its check colour, not
        ' the grid's selection colour.
        DataGridView7.ClearSelection()
    End Sub
    '=======================================================================================================================
    '=======================================================================================================================

    Private Sub DataGridView7_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView7.CellClick
        ' A click on the header has RowIndex -1 and is ignored, as is a click on an empty grid.
        If DataGridView7.Rows.Count = 0 OrElse e.RowIndex < 0 Then Exit Sub
        ' A click anywhere on a row toggles its flag, because clicking makes that row the
        ' CurrentRow.
        If DataGridView7.CurrentRow.Cells(0).Value = False Then
            DataGridView7.CurrentRow.Cells(0).Value = True
            DataGridView7.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView7.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            DataGridView7.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            ' Checking code 119 moves the radio choice to RadioButton8. The RadioButton7 handler
            ' then keeps row 119 checked.
            If DataGridView7.CurrentRow.Cells(2).Value = "119" Then
                RadioButton8.Checked = True
                MsgBox("          Lutfen Sagdaki Listeden Ogretmenin Nobet Gununu Seciniz.", , "Nobet Gununu Seciniz")
            End If
        Else
            ' Code 110 cannot be unchecked while CheckBox2 is ticked. This matches the CheckBox2
            ' handler, which forces row 110 on, so the grid never disagrees with the box.
            If DataGridView7.CurrentRow.Cells(2).Value = "110" And CheckBox2.Checked = True Then
                MsgBox("          Ogretmeniniz (Yuksek Lisans Mezunu) Olarak Isaretli. Yuksek Lisans Mezunu Ogretmenlerin Maas Karsiligini Gecen Fiili Ek Dersleri 110 Koduyla Acilan Satira Islenir. Bu Sebeple Yuksek Lisans Mezunu Ogretmenlerinizin 110 Ek Ders Veri Turu Secili Olmalidir, Secimi Kaldirilamaz.", , "UYARI")
                Exit Sub
            End If
            DataGridView7.CurrentRow.Cells(0).Value = False
            DataGridView7.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView7.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            DataGridView7.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            ' Unchecking 119 moves the radio choice back to RadioButton7. Its handler clears row
            ' 119 again, which changes nothing.
            If DataGridView7.CurrentRow.Cells(2).Value = "119" Then RadioButton7.Checked = True
        End If
        ' Drops the selection the click made, so only the check colours stay visible.
        DataGridView7.CurrentCell.Selected = False
    End Sub
    '=======================================================================================================================
    '=======================================================================================================================

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim myFile As String = "http://www.yardim-videolari.example/wp-content/uploads/2018/puantaj/04_manuel_ogretmen_kaydi.mp4"
        Try
            ' Hands the address to the system's default handler. Any exception is swallowed, so a
            ' failure leaves the form as it was.
            System.Diagnostics.Process.Start(myFile)
        Catch ex As Exception
        End Try
    End Sub
    '=======================================================================================================================
    '=======================================================================================================================

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        ' This runs both when RadioButton7 becomes checked and when it becomes unchecked. Checked
        ' means row 119 is cleared. Any other option means row 119 is checked, so choosing any
        ' other option always selects code 119.
        If RadioButton7.Checked = True Then
            For r = 0 To DataGridView7.Rows.Count - 1
                If Trim(CType(DataGridView7.Rows(r).Cells(2).Value, String)) = "119" Then
                    DataGridView7.Rows(r).Cells(0).Value = False
                    DataGridView7.Rows(r).Cells(0).Style.BackColor = Color.Empty
                    DataGridView7.Rows(r).Cells(1).Style.BackColor = Color.Empty
                    DataGridView7.Rows(r).Cells(2).Style.BackColor = Color.Empty
                End If
            Next
        Else
            For r = 0 To DataGridView7.Rows.Count - 1
                If Trim(CType(DataGridView7.Rows(r).Cells(2).Value, String)) = "119" Then
                    DataGridView7.Rows(r).Cells(0).Value = True
                    DataGridView7.Rows(r).Cells(0).Style.BackColor = SecAnaRenk
                    DataGridView7.Rows(r).Cells(1).Style.BackColor = SecAltRenk
                    DataGridView7.Rows(r).Cells(2).Style.BackColor = SecAltRenk
                End If
            Next
        End If

    End Sub
    '=======================================================================================================================
    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        MsgBox("          Yüksek Lisans Mezunu veya Doktora Ogretmenleriniz Icin Bu Secenegi Isaretleyin. Bu Secenegin Isaretli Oldugu Ogretmenlerin Tahakkuk Cetvelinde Otomatik Olarak (110-Ek Ders Yerine Gecen Gorev Gunduz) Satiri Acilir ve Maas Karsiligini Gecen Fiili Ek Dersleri 110 Satirina Islenir. (110 Kalemiyle KBS ye Aktarım Yapıldığında, Yüksek Lisans veya Doktorası Olan Öğretmenler KBS Sisteminde Kayıtlı Bilgiye Göre Yüksek Lisans veya Doktora Üzerinden Fazla Ücretlendirilir.)", , "BILGI")
    End Sub
    '=======================================================================================================================

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        ' Ties row 110 to CheckBox2: ticking it checks row 110 and unticking it clears row 110.
        ' Button2 fires this handler when it loads the flag from column 12.
        If CheckBox2.Checked = True Then
            For r = 0 To DataGridView7.Rows.Count - 1
                If Trim(CType(DataGridView7.Rows(r).Cells(2).Value, String)) = "110" Then
                    DataGridView7.Rows(r).Cells(0).Value = True
                    DataGridView7.Rows(r).Cells(0).Style.BackColor = SecAnaRenk
                    DataGridView7.Rows(r).Cells(1).Style.BackColor = SecAltRenk
                    DataGridView7.Rows(r).Cells(2).Style.BackColor = SecAltRenk
                End If
            Next
        Else
            For r = 0 To DataGridView7.Rows.Count - 1
                If Trim(CType(DataGridView7.Rows(r).Cells(2).Value, String)) = "110" Then
                    DataGridView7.Rows(r).Cells(0).Value = False
                    DataGridView7.Rows(r).Cells(0).Style.BackColor = Color.Empty
                    DataGridView7.Rows(r).Cells(1).Style.BackColor = Color.Empty
                    DataGridView7.Rows(r).Cells(2).Style.BackColor = Color.Empty
                End If
            Next

        End If

    End Sub
    '=======================================================================================================================

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Loads the current teacher into the edit controls. An empty list stops here with a
        ' message.
        If OgretmenlerDataGridView.Rows.Count = 0 Then
            MsgBox("          Listede Hicbir Ogretmen Bulunamadi.", , "Ogretmen Bulunamadi")
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim tutucu As String

        Dim tutucu4 As Integer
        Dim deger As String

        Dim Satir As Integer

        Try
            Satir = OgretmenlerDataGridView.CurrentCell.RowIndex
        Catch ex As Exception
            ExcelBekle.Visible = False
        End Try
        ' Resets the controls first, so the checks and options of the previous teacher do not mix
        ' with this one.
        Temizle()
        ' Grid columns 0, 1, 2, 5, 6 and 7 fill TextBox1 to TextBox6. Column 0 is the teacher code
        ' that Button3 and Button4 later use as the key.
        TextBox1.Text = OgretmenlerDataGridView.Rows(Satir).Cells(0).Value
        TextBox2.Text = OgretmenlerDataGridView.Rows(Satir).Cells(1).Value
        TextBox3.Text = OgretmenlerDataGridView.Rows(Satir).Cells(2).Value
        TextBox4.Text = OgretmenlerDataGridView.Rows(Satir).Cells(5).Value
        TextBox5.Text = OgretmenlerDataGridView.Rows(Satir).Cells(6).Value
        TextBox6.Text = OgretmenlerDataGridView.Rows(Satir).Cells(7).Value

        '*************************************
        tutucu = OgretmenlerDataGridView.Rows(Satir).Cells(9).Value
        ' Column 9 holds one of six codes, each mapped to one radio button. Any other value leaves
        ' RadioButton7 as set by Temizle. Choosing RadioButton8 to RadioButton12 makes the
        ' RadioButton7 handler check row 119.
        If tutucu = "yok" Then RadioButton7.Checked = True
        If tutucu = "Pt" Then RadioButton8.Checked = True
        If tutucu = "Sl" Then RadioButton9.Checked = True
        If tutucu = "Cr" Then RadioButton10.Checked = True
        If tutucu = "Pr" Then RadioButton11.Checked = True
        If tutucu = "Cu" Then RadioButton12.Checked = True
        '*************************************

        If Trim(CType(OgretmenlerDataGridView.Rows(Satir).Cells(10).Value, String)) = "E" Then
            CheckBox1.Checked = True
            CheckBox3.Checked = False
        End If
        If Trim(CType(OgretmenlerDataGridView.Rows(Satir).Cells(10).Value, String)) = "H" Then
            CheckBox1.Checked = False
            CheckBox3.Checked = False
        End If
        If Trim(CType(OgretmenlerDataGridView.Rows(Satir).Cells(10).Value, String)) = "G" Then
            CheckBox1.Checked = True
            CheckBox3.Checked = True
        End If
        If Trim(CType(OgretmenlerDataGridView.Rows(Satir).Cells(10).Value, String)) = "F" Then
            CheckBox1.Checked = False
            CheckBox3.Checked = True
        End If
        ' Column 12 set to "E" ticks CheckBox2, and its handler also checks row 110. Any other
        ' value clears it.
        If Trim(CType(OgretmenlerDataGridView.Rows(Satir).Cells(12).Value, String)) = "E" Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If

        ' Column 13 set to "E" ticks CheckBox4. This is the flag that Button8 and Button9 set in
        ' bulk.
        If Trim(CType(OgretmenlerDataGridView.Rows(Satir).Cells(13).Value, String)) = "E" Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        '*************************************
        tutucu4 = ComboBox5.Items.Count
        ' Column 3 holds a two-character title code that is matched against the first two
        ' characters of each combo item. The last match wins, and no match keeps index 0. For
        ' example, a code "AB" selects the item whose text starts with "AB".
        tutucu = OgretmenlerDataGridView.Rows(Satir).Cells(3).Value
        ComboBox5.SelectedIndex = 0
        For r = 0 To tutucu4 - 1
            deger = ComboBox5.Items(r).Substring(0, 2)


            If deger = tutucu Then ComboBox5.SelectedIndex = r
        Next

        '*************************************

        Ek_ders_bilgileriTableAdapter.Ogretmen_Bul(VerilerDataSet.ek_ders_bilgileri, Trim(TextBox1.Text))
        ' After Ogretmen_Bul is called with the teacher code, the first cell of each row in
        ' Ek_ders_bilgileriDataGridView is read as an extra-lesson code. The grid row with the
        ' same code is checked. Codes that are not in the grid are ignored, and these checks add
        ' to any that the radio and CheckBox2 handlers already set.
        If Ek_ders_bilgileriDataGridView.Rows.Count > 0 Then
            For r = 0 To Ek_ders_bilgileriDataGridView.Rows.Count - 1
                tutucu = Ek_ders_bilgileriDataGridView.Rows(r).Cells(0).Value
                For r2 = 0 To DataGridView7.Rows.Count - 1
                    If Trim(CType(DataGridView7.Rows(r2).Cells(2).Value, String)) = Trim(tutucu) Then
                        DataGridView7.Rows(r2).Cells(0).Value = True
                        DataGridView7.Rows(r2).Cells(0).Style.BackColor = SecAnaRenk
                        DataGridView7.Rows(r2).Cells(1).Style.BackColor = SecAltRenk
                        DataGridView7.Rows(r2).Cells(2).Style.BackColor = SecAltRenk
                    End If
                Next

            Next
        End If

        ExcelBekle.Visible = False
    End Sub
    '=======================================================================================================================

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' An empty TextBox1 means Button2 has not loaded a teacher since the last Temizle.
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("Listeden Hicbir Ogretmen Secmemissiniz. Once Listedeki Bir Ogretmeni Secip, Ardindan (Secili Ogretmenin Bilgilerini Getir) Butonuna Basiniz", , "Ogretmen Secilmemis")
            Exit Sub
        End If
        Dim deger, combo1, combo2, ders_ucretli, yuksek_lisans, rehkulgorev As String

        Dim kodu As String = Trim(TextBox1.Text)
        ' Remembers the selected list row so it can be selected again after the refill.
        Dim KR As Integer = OgretmenlerDataGridView.CurrentRow.Index

        If ComboBox5.Text = "-- SECINIZ --" Then
            MsgBox("          Ogretmeniniz Icin Hicbir Unvan Secmemissiniz. Lutfen Ogretmeninizin Unvanini Seciniz.", , "Ogretmen Unvani Secilmemis")
            Exit Sub
        End If
        If Len(Trim(TextBox2.Text)) = 0 Then
            MsgBox("          Ogretmeninizin Adi Soyadi Bilgisi Bos Birakilamaz. Lutfen Ogretmeninizin Adini ve Soyadini Yaziniz.", , "Ad Soyad Bilgisi Eksik")
            Exit Sub
        End If
        If Len(Trim(TextBox6.Text)) = 0 Then
            MsgBox("          Ogretmeninizin Maas Karsiligi Girecegi Ders Sayisi Bilgisi Bos Birakilamaz.", , "Maas Karsiligi Bilgisi Eksik")
            Exit Sub
        End If
        ' IsNumeric rejects text that is not a number, and Val rejects a zero. For example, "0"
        ' and "00" both fail, and "18" passes.
        If Not IsNumeric(Trim(TextBox6.Text)) OrElse Val(TextBox6.Text) = 0 Then
            MsgBox("          Ogretmeninizin Maas Karsiligi Girecegi Ders Sayisi Bilgisi Sifirdan Farkli Bir Deger Olmalidir.", , "Maas Karsiligi Bilgisi Hatali")
            Exit Sub
        End If

        ' Answering No exits before any write.
        If MsgBox("          " + Trim(TextBox2.Text) + " Adli Ogretmeninize Ait Guncellediginiz Bilgiler Programa Kaydedilecektir. Devam Edip Bu Islemi Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Guncelleme Onayi") = MsgBoxResult.No Then Exit Sub

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' The title text is split by position. For an item "AB - Title", combo1 is "AB" and combo2
        ' is "Title", because the characters at indexes 2 to 4 are skipped. Items therefore need a
        ' five-character prefix.
        combo1 = ComboBox5.Text.Substring(0, 2)
        combo2 = ComboBox5.Text.Substring(5, Len(ComboBox5.Text) - 5)
        deger = ""
        ' This is the reverse of the mapping in Button2. If no option is checked the value stays
        ' "", and if more than one were checked the later test would win.
        If RadioButton7.Checked = True Then deger = "yok"
        If RadioButton8.Checked = True Then deger = "Pt"
        If RadioButton9.Checked = True Then deger = "Sl"
        If RadioButton10.Checked = True Then deger = "Cr"
        If RadioButton11.Checked = True Then deger = "Pr"
        If RadioButton12.Checked = True Then deger = "Cu"

        ders_ucretli = ""
        ' The same four-letter code that Button2 decodes from column 10.
        If CheckBox1.Checked = True And CheckBox3.Checked = False Then ders_ucretli = "E"
        If CheckBox1.Checked = False And CheckBox3.Checked = False Then ders_ucretli = "H"
        If CheckBox1.Checked = True And CheckBox3.Checked = True Then ders_ucretli = "G"
        If CheckBox1.Checked = False And CheckBox3.Checked = True Then ders_ucretli = "F"

        If CheckBox2.Checked = True Then yuksek_lisans = "E" Else yuksek_lisans = "H"

        If CheckBox4.Checked = True Then rehkulgorev = "E" Else rehkulgorev = "H"

        ' The teacher code is passed last as the key. The 0 and "yok" arguments are fixed values.
        ' Insert in Button1 takes its arguments in a different order, so keep each call's order
        ' when changing either one.
        OgretmenlerTableAdapter.guncelle2(Trim(TextBox2.Text), Trim(TextBox3.Text), Trim(combo1), Trim(combo2), Trim(TextBox4.Text), Trim(TextBox5.Text), Trim(TextBox6.Text), 0, deger, ders_ucretli, "yok", yuksek_lisans, rehkulgorev, Trim(kodu))

        ' Deletes every extra-lesson row for this code and then inserts one (code, type code,
        ' label) row for each checked grid row. The stored set then matches the grid exactly, and
        ' unchecked types are removed.
        Ek_ders_bilgileriTableAdapter.Ogretmen_Sil(Trim(kodu))
        For s = 0 To DataGridView7.Rows.Count - 1
            If DataGridView7.Rows(s).Cells(0).Value = True Then Ek_ders_bilgileriTableAdapter.Insert(kodu, Trim(CType(DataGridView7.Rows(s).Cells(2).Value, String)), Trim(CType(DataGridView7.Rows(s).Cells(1).Value, String)))
        Next
        ' The refill resets the list. The row at the index saved before the save is then selected
        ' again.
        OgretmenlerTableAdapter.Fill(VerilerDataSet.ogretmenler)
        OgretmenlerDataGridView.Rows(KR).Selected = True
        OgretmenlerDataGridView.CurrentCell = OgretmenlerDataGridView.Rows(KR).Cells(0)

        ' Temizle clears TextBox1, so another update or delete needs Button2 to load a teacher
        ' first.
        Temizle()
        MsgBox("          Ogretmen Bilgileriniz Basariyla Guncellendi", , "Silme Basarili")
        ExcelBekle.Visible = False
    End Sub
    '=======================================================================================================================

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Deletes the teacher whose code Button2 put in TextBox1.
        Dim kod As String = Trim(TextBox1.Text)

        If Len(kod) = 0 Then
            MsgBox("          Listeden Hicbir Ogretmen Secmemissiniz. Once Listedeki Bir Ogretmeni Secip, Ardindan (Secili Ogretmenin Bilgilerini Getir) Butonuna Basiniz", , "Ogretmen Secilmemis")
            Exit Sub
        End If

        If MsgBox("          Ogretmeniniz ve Ogretmeninize Ait Bilgiler Programdan Silinecektir. Devam Edip Bu Islemi Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then Exit Sub
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' The teacher row and its extra-lesson rows are both removed by the same code, so none of
        ' the teacher's extra-lesson rows remain.
        OgretmenlerTableAdapter.Ogretmen_Sil(kod)
        Ek_ders_bilgileriTableAdapter.Ogretmen_Sil(Trim(kod))
        OgretmenlerTableAdapter.Fill(VerilerDataSet.ogretmenler)
        Temizle()
        MsgBox("          Ogretmeniniz Programdan Basariyla Silindi", , "Silme Basarili")
        ExcelBekle.Visible = False
    End Sub
    '=======================================================================================================================

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' After one confirmation, TumunuSil runs on both the teacher table and the extra-lesson
        ' table.
        If MsgBox("          Veritabaninizda Yer Alan Butun Ogretmenleriniz ve Kayitli Bilgileri Silinecektir. Devam Edip Bu Islemi Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then Exit Sub
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        OgretmenlerTableAdapter.TumunuSil()
        Ek_ders_bilgileriTableAdapter.TumunuSil()
        OgretmenlerTableAdapter.Fill(VerilerDataSet.ogretmenler)
        Temizle()
        MsgBox("          Tum Ogretmenleriniz Programdan Basariyla Silindi.", , "Silme Basarili")
        ExcelBekle.Visible = False
    End Sub
    '=======================================================================================================================

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim K As String

        ' Seven clock parts are padded to fixed widths. Month, day, hour, minute and second use
        ' two digits, milliseconds use three, and the year is used as it is, so a four-digit year
        ' gives a 17-character code.
        Dim y(6) As String
        y(0) = Now.Year
        y(1) = Now.Month.ToString("00")
        y(2) = Now.Day.ToString("00")
        y(3) = Now.Hour.ToString("00")
        y(4) = Now.Minute.ToString("00")
        y(5) = Now.Second.ToString("00")
        y(6) = Now.Millisecond.ToString("000")

        ' Each part is a String, so + joins them as text instead of adding them. For example, hour
        ' 9, minute 5, second 30 and millisecond 7 append "090530007". The result K is the new
        ' teacher's code and also the key for their extra-lesson rows below.
        K = y(0) + y(1) + y(2) + y(3) + y(4) + y(5) + y(6)

        Dim deger, combo1, combo2, ders_ucretli, yuksek_lisans, rehkulgorev As String
        ' The same checks as Button3, except that no loaded teacher is needed, because the code
        ' comes from the clock.
        If ComboBox5.Text = "-- SECINIZ --" Then
            MsgBox("          Ogretmeniniz Icin Hicbir Unvan Secmemissiniz. Lutfen Ogretmeninizin Unvanini Seciniz.", , "Ogretmen Unvani Secilmemis")
            Exit Sub
        End If
        If Len(Trim(TextBox2.Text)) = 0 Then
            MsgBox("          Ogretmeninizin Adi Soyadi Bilgisi Bos Birakilamaz. Lutfen Ogretmeninizin Adini ve Soyadini Yaziniz.", , "Ad Soyad Bilgisi Eksik")
            Exit Sub
        End If
        If Len(Trim(TextBox6.Text)) = 0 Then
            MsgBox("          Ogretmeninizin Maas Karsiligi Girecegi Ders Sayisi Bilgisi Bos Birakilamaz.", , "Maas Karsiligi Bilgisi Eksik")
            Exit Sub
        End If
        If Not IsNumeric(Trim(TextBox6.Text)) OrElse Val(TextBox6.Text) = 0 Then
            MsgBox("          Ogretmeninizin Maas Karsiligi Girecegi Ders Sayisi Bilgisi Sifirdan Farkli Bir Deger Olmalidir.", , "Maas Karsiligi Bilgisi Hatali")
            Exit Sub
        End If

        If MsgBox("          " + Trim(TextBox2.Text) + " Adiyla Sisteminize Yeni Bir Ogretmen Kaydi Yapilacaktir. Devam Edip Bu Islemi Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Yeni Kayit Onayi") = MsgBoxResult.No Then Exit Sub

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        combo1 = ComboBox5.Text.Substring(0, 2)
        combo2 = ComboBox5.Text.Substring(5, Len(ComboBox5.Text) - 5)
        deger = ""
        If RadioButton7.Checked = True Then deger = "yok"
        If RadioButton8.Checked = True Then deger = "Pt"
        If RadioButton9.Checked = True Then deger = "Sl"
        If RadioButton10.Checked = True Then deger = "Cr"
        If RadioButton11.Checked = True Then deger = "Pr"
        If RadioButton12.Checked = True Then deger = "Cu"

        ders_ucretli = ""
        If CheckBox1.Checked = True And CheckBox3.Checked = False Then ders_ucretli = "E"
        If CheckBox1.Checked = False And CheckBox3.Checked = False Then ders_ucretli = "H"
        If CheckBox1.Checked = True And CheckBox3.Checked = True Then ders_ucretli = "G"
        If CheckBox1.Checked = False And CheckBox3.Checked = True Then ders_ucretli = "F"

        If CheckBox2.Checked = True Then yuksek_lisans = "E" Else yuksek_lisans = "H"

        If CheckBox4.Checked = True Then rehkulgorev = "E" Else rehkulgorev = "H"

        ' Inserts the new teacher under K. Here TextBox6 comes before TextBox5 and TextBox4, and
        ' combo2 comes before combo1, unlike the order in guncelle2.
        OgretmenlerTableAdapter.Insert(K, Trim(TextBox2.Text), Trim(TextBox3.Text), Trim(TextBox6.Text), Trim(TextBox5.Text), Trim(TextBox4.Text), combo2, combo1, 0, deger, ders_ucretli, "yok", yuksek_lisans, rehkulgorev)

        ' Each checked grid row becomes one extra-lesson row under K, as in Button3.
        For s = 0 To DataGridView7.Rows.Count - 1
            If DataGridView7.Rows(s).Cells(0).Value = True Then Ek_ders_bilgileriTableAdapter.Insert(K, Trim(CType(DataGridView7.Rows(s).Cells(2).Value, String)), Trim(CType(DataGridView7.Rows(s).Cells(1).Value, String)))

        Next

        ' Refills the list so it shows the new teacher, then resets the inputs.
        OgretmenlerTableAdapter.Fill(VerilerDataSet.ogretmenler)
        Temizle()
        MsgBox("          Ogretmeniniz Programa Basariyla Eklendi", , "Kayit Basarili")
        ExcelBekle.Visible = False
    End Sub
    '=======================================================================================================================

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        ' Label clicks only show information text and change no data.
        MsgBox("          Unvani (SN-Sinif Ogretmeni) Olan Ogretmenlerin Puantaj Tablosu Olusturulurken (Rehberlik ve Kulup) Hesaplamalari YAPILMAZ.", , "BILGI")
    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click
        MsgBox("          Bu Seçenek İşaretli İse, Puantaj Tablosu Hazırlanırken Öğretmene Haftalık 2 Saat Rehberlik ve Kulüp Eklenir", , "BİLGİ")
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' An empty list exits silently, without asking for confirmation.
        If OgretmenlerDataGridView.Rows.Count = 0 Then Exit Sub
        If MsgBox("          Bu İşlem Tüm Öğretmenlerinize Otomatik Olarak Rehberlik ve Kulüp Görevi Ekler. Böylece Puantaj Tablonuz Hazırlanırken Tüm Öğretmenleriniz 2 Saat Rehberlik ve Kulüp Alır." & vbCr & vbCr & "          Devam Edip İşleminizi Tamamlamak İstediğinizden Emin Misiniz?", MsgBoxStyle.YesNo, "ONAY ALMA") = MsgBoxResult.No Then Exit Sub
        ' Passes "E", the same flag value that CheckBox4 saves. The confirmation text says it
        ' applies to every teacher.
        OgretmenlerTableAdapter.rk_guncelle("E")
        OgretmenlerTableAdapter.Fill(VerilerDataSet.ogretmenler)
        Temizle()
        MsgBox("          Ogretmen Bilgileriniz Basariyla Guncellendi", , "İşlem Basarili")

    End Sub

    ''' <summary>
    ''' The opposite of Button8: it passes "H", then refills and resets in the same way.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If OgretmenlerDataGridView.Rows.Count = 0 Then Exit Sub
        If MsgBox("          Bu İşlem Tüm Öğretmenlerinizin (Varsa) Rehberlik ve Kulüp Görevlerini Kaldırır. Böylece Puantaj Tablonuz Hazırlanırken Hiçbir Öğretmenlerinize 2 Saat Rehberlik ve Kulüp Verilmez." & vbCr & vbCr & "          Devam Edip İşleminizi Tamamlamak İstediğinizden Emin Misiniz?", MsgBoxStyle.YesNo, "ONAY ALMA") = MsgBoxResult.No Then Exit Sub
        OgretmenlerTableAdapter.rk_guncelle("H")
        OgretmenlerTableAdapter.Fill(VerilerDataSet.ogretmenler)
        Temizle()
        MsgBox("          Ogretmen Bilgileriniz Basariyla Guncellendi", , "İşlem Basarili")
    End Sub

    '=======================================================================================================================
#End Region

End Class
