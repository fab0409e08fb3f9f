' Lets the user edit an institution's fixed settings and pick which pay-item types to plan, then
' saves both. Load fills the typed dataset, builds a fixed list of pay items and checks those
' already stored; CellClick toggles items by hand. Shown sets the radio buttons from the stored
' method text. Button4 checks the chosen database path, writes the settings and replaces the
' stored item list with the checked rows, so the grid's column 0 flag is the state shared by all
' the grid handlers.
Imports System.Data.OleDb
Public Class Form2

    ''' <summary>
    ''' Back colour for the check cell of a checked row; Load and CellClick both use it so checked
    ''' rows look the same whichever way they were checked.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170) 'Secilen hücrenin rengi
    ''' <summary>
    ''' Back colour for the name and code cells of a checked row.
    ''' </summary>
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236) 'Secilen hücrenin rengi

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Planlama_KalemleriTableAdapter.Fill(Me.VerilerDataSet.Planlama_Kalemleri)
        Me.KurumTableAdapter.Fill(Me.VerilerDataSet.kurum)
        ' Columns are fixed by position: 0 is the checked flag, 1 the display name, 2 the code
        ' that is stored.
        Dim Secili_ek_ders_kodu As String
        Dim I1, I2 As Int32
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

        ' Marks each listed item whose code equals, after Trim, cell 0 of any row of
        ' Planlama_KalemleriDataGridView, so "102 " still matches "102". A stored code not in the
        ' fixed list simply marks nothing.
        If (Planlama_KalemleriDataGridView.Rows.Count > 0) Then
            For I1 = 0 To Planlama_KalemleriDataGridView.Rows.Count - 1
                Secili_ek_ders_kodu = Planlama_KalemleriDataGridView.Rows(I1).Cells(0).Value
                For I2 = 0 To DataGridView7.Rows.Count - 1
                    If (Trim(DataGridView7.Rows(I2).Cells(2).Value) = Trim(Secili_ek_ders_kodu)) Then
                        DataGridView7.Rows(I2).Cells(0).Value = True
                        DataGridView7.Rows(I2).Cells(0).Style.BackColor = SecAnaRenk
                        DataGridView7.Rows(I2).Cells(1).Style.BackColor = SecAltRenk
                        DataGridView7.Rows(I2).Cells(2).Style.BackColor = SecAltRenk
                    End If
                Next
            Next
        End If



    End Sub

    Private Sub Form2_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Any value other than "a", including an empty one, selects RadioButton2, so Button4 will
        ' later save "b".
        If (Trim(Hesaplama_yontemiTextBox.Text) = "a") Then
            RadioButton1.Checked = True
        Else
            RadioButton2.Checked = True
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim DialogSonuc As DialogResult
        OpenFD2.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        OpenFD2.Title = "Kasif Veritabanini (peryod.mdb) Dosyanizi Seciniz"
        OpenFD2.Filter = "Dosya Formati (*.mdb)|*.mdb"
        DialogSonuc = OpenFD2.ShowDialog()
        ' Only an OK result copies the file name into the path box; Cancel leaves the old path
        ' unchanged.
        If DialogSonuc = Windows.Forms.DialogResult.OK AndAlso OpenFD2.CheckFileExists And OpenFD2.CheckPathExists Then
            VeriyoluTextBox.Text = OpenFD2.FileName
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' An empty or blank path skips the check entirely and saving goes ahead.
        If (Len(Trim(VeriyoluTextBox.Text)) > 0) Then
            Dim Ilk10Hane As String = Strings.Right(VeriyoluTextBox.Text, 10)

            ' Only the last 10 characters are compared, without regard to case.
            ' "C:\Data\peryod.mdb" ends in "peryod.mdb" and passes. "C:\Data\peryod.mdb.bak" ends
            ' in "od.mdb.bak" and is refused. "C:\x\myperyod.mdb" also passes.
            If (UCase(Ilk10Hane) <> "PERYOD.MDB") Then
                MsgBox("          Sectiginiz Veritabani, Kasif Programinin Veritabani Degil. Lutfen Kasif Programinizin Yer Aldigi Klasorede Bulunan (Data) Adli Dizinde Yer Alan (peryod.mdb) Dosyasini Seciniz.", MsgBoxStyle.OkOnly, "HATALI VERITABANI SECIMI")
                Exit Sub
            End If
        End If

        Dim Hesaplama_yontemi As String
        Dim IA As Int32
        If (RadioButton1.Checked = True) Then
            Hesaplama_yontemi = "a"
        Else
            Hesaplama_yontemi = "b"
        End If
        ' Settings are written first, so they are stored even if the item rewrite below fails.
        KurumTableAdapter.bilgi_guncelle(Trim(Kurum_adiTextBox.Text), Trim(Il_ilceTextBox.Text), Trim(Duzenleyen_adTextBox.Text), Trim(Duzenleyen_unvanTextBox.Text), Trim(Onaylayan_adTextBox.Text), Trim(Onaylayan_unvanTextBox.Text), Trim(VeriyoluTextBox.Text), 25, 20, Hesaplama_yontemi, Mudur_sabit_ptNumericUpDown.Value, Mudur_sabit_slNumericUpDown.Value, Mudur_sabit_crNumericUpDown.Value, Mudur_sabit_prNumericUpDown.Value, Mudur_sabit_cmNumericUpDown.Value, Mudury_sabit_ptNumericUpDown.Value, Mudury_sabit_slNumericUpDown.Value, Mudury_sabit_crNumericUpDown.Value, Mudury_sabit_prNumericUpDown.Value, Mudury_sabit_cmNumericUpDown.Value, Mudurby_sabit_ptNumericUpDown.Value, Mudurby_sabit_slNumericUpDown.Value, Mudurby_sabit_crNumericUpDown.Value, Mudurby_sabit_prNumericUpDown.Value, Mudurby_sabit_cmNumericUpDown.Value, Rehberlikci_sabit_ptNumericUpDown.Value, Rehberlikci_sabit_slNumericUpDown.Value, Rehberlikci_sabit_crNumericUpDown.Value, Rehberlikci_sabit_prNumericUpDown.Value, Rehberlikci_sabit_cmNumericUpDown.Value, Panmy_sabit_ptNumericUpDown.Value, Panmy_sabit_slNumericUpDown.Value, Panmy_sabit_crNumericUpDown.Value, Panmy_sabit_prNumericUpDown.Value, Panmy_sabit_cmNumericUpDown.Value)
        ' Deleting every stored item and then inserting only the checked rows makes the stored
        ' list match the grid exactly, unchecked items included, rather than adding to it.
        Planlama_KalemleriTableAdapter.TumunuSil()
        For IA = 0 To DataGridView7.Rows.Count - 1
            If (DataGridView7.Rows(IA).Cells(0).Value = True) Then
                ' Arguments are code (column 2) then name (column 1).
                Planlama_KalemleriTableAdapter.Insert(DataGridView7.Rows(IA).Cells(2).Value, DataGridView7.Rows(IA).Cells(1).Value)
            End If
        Next
        MsgBox("Sabit Bilgileriniz Basariyla Guncellendi.!", MsgBoxStyle.OkOnly, "Guncelleme Basarili")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The address is opened with the system's default handler; any failure to open it is
        ' silently ignored.
        Dim link As String = "http://www.videohelp.example/wp-content/uploads/2018/puantaj/02_sabit_bilgiler.mp4"
        Try
            System.Diagnostics.Process.Start(link)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DataGridView7_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView7.SelectionChanged
        ' Clearing every selection keeps the selection highlight from covering the colours that
        ' mark checked rows.
        DataGridView7.ClearSelection()
    End Sub

    Private Sub DataGridView7_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView7.CellClick
        ' Header clicks give a negative row index and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' The click flips the current row's flag and sets or clears its colours together, so
        ' colour and flag never disagree. Color.Empty falls back to the grid's default style.
        If DataGridView7.CurrentRow.Cells(0).Value = False Then
            DataGridView7.CurrentRow.Cells(0).Value = True
            DataGridView7.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView7.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            DataGridView7.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
        Else
            DataGridView7.CurrentRow.Cells(0).Value = False
            DataGridView7.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView7.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            DataGridView7.CurrentRow.Cells(2).Style.BackColor = Color.Empty
        End If
        DataGridView7.CurrentCell.Selected = False
    End Sub
End Class
