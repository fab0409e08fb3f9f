' Lists saved snapshots of type "D" and lets the user either restore the selected one into
' Form14's grids or delete it. Restoring reads the selected snapshot row for the two dates, a
' column count N, per-column values and notes. It then loads that snapshot's distribution rows,
' copies them into Form14's grids, and shades marked columns and pairs of rows. Deleting removes
' the snapshot from both tables by its trimmed name and reloads the list. Both handlers return at
' once on an empty list and show ExcelBekle while they work.
Partial Public Class Form16
    Inherits System.Windows.Forms.Form

    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents VerilerDataSet As Ekderspuantaj.verilerDataSet
    Friend WithEvents Yedek_dagilimDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yedek_bilgiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek_adiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Yedek_dagilimTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek_dagilimTableAdapter
    Friend WithEvents TableAdapterManager As Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Yedek_bilgiTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek_bilgiTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills yedek_bilgi with only the type "D" snapshots. The delete handler repeats this call
        ' to refresh the list.
        Yedek_bilgiTableAdapter.Ture_Gore_Bul(VerilerDataSet.yedek_bilgi, "D")
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Returning on an empty list keeps CurrentRow from being Nothing in the reads below.
        If Yedek_bilgiDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ' Refresh paints the label now, because the UI thread cannot repaint until this
        ' synchronous handler returns.
        ExcelBekle.Refresh()

        ' The trimmed name in cell 0 selects the distribution rows, which are then read back
        ' through Yedek_dagilimDataGridView.
        Yedek_dagilimTableAdapter.Yedek_Bul(VerilerDataSet.yedek_dagilim, Trim(Yedek_bilgiDataGridView.CurrentRow.Cells(0).Value))

        ' N sizes every grid. The snapshot row stores N values from cell 5, N values from cell 39
        ' and N notes from cell 73. With N = 31 these are cells 5–35, 39–69 and 73–103.
        Dim HesapSayisi As Integer = Yedek_bilgiDataGridView.CurrentRow.Cells(4).Value
        Dim Ilkyarim_bilgi, Ikincivyarim_bilgi As String

        Form14.Otomatik_Dolum = True
        Form14.DateTimePicker1.Value = Yedek_bilgiDataGridView.CurrentRow.Cells(2).Value
        Form14.DateTimePicker2.Value = Yedek_bilgiDataGridView.CurrentRow.Cells(3).Value

        Form14.DataGridView1.Rows.Clear()
        Form14.DataGridView1.ColumnCount = HesapSayisi
        ' Row 0 holds the per-column values and row 1 the notes.
        Form14.DataGridView1.Rows.Add(2)
        Form14.DataGridView2.Rows.Clear()
        Form14.DataGridView2.ColumnCount = HesapSayisi
        Form14.DataGridView2.Rows.Add(1)
        Form14.DataGridView3.Rows.Clear()
        Form14.DataGridView3.ColumnCount = HesapSayisi
        Form14.DataGridView3.Rows.Add(1)

        Form14.DataGridView4.Rows.Clear()
        ' 11 leading columns, N value columns (11 to N+10) and a final total column. N = 30 gives
        ' 42 columns with "TOP." in column 41.
        Form14.DataGridView4.ColumnCount = HesapSayisi + 12
        Form14.DataGridView4.Rows.Add(1)

        Form14.DataGridView4.Columns(0).Width = 110
        Form14.DataGridView4.Columns(1).Width = 100
        Form14.DataGridView4.Columns(Form14.DataGridView4.Columns.Count - 1).Width = 40

        Form14.DataGridView4.Rows(0).Cells(0).Value = "Adi Soyadi"
        Form14.DataGridView4.Rows(0).Cells(1).Value = "Bransi"
        Form14.DataGridView4.Rows(0).Cells(Form14.DataGridView4.Columns.Count - 1).Value = "TOP."

        Form14.DataGridView5.Rows.Clear()
        ' 16 leading columns, N value columns starting at 16 and a last column, N+17 in all. There
        ' is one row per loaded distribution row.
        Form14.DataGridView5.ColumnCount = HesapSayisi + 17
        Form14.DataGridView5.Rows.Add(Yedek_dagilimDataGridView.Rows.Count)

        Form14.DataGridView5.Columns(5).Width = 110
        Form14.DataGridView5.Columns(6).Width = 100
        Form14.DataGridView5.Columns(Form14.DataGridView5.Columns.Count - 1).Width = 40

        Form14.DataGridView6.Rows.Clear()
        Form14.DataGridView6.Rows.Add(Yedek_dagilimDataGridView.Rows.Count)

        Dim izine As String

        For i = 0 To HesapSayisi - 1
            Ilkyarim_bilgi = Yedek_bilgiDataGridView.CurrentRow.Cells(i + 39).Value
            Ikincivyarim_bilgi = Yedek_bilgiDataGridView.CurrentRow.Cells(i + 5).Value

            Form14.DataGridView1.Columns.Item(i).Width = 20
            Form14.DataGridView2.Columns.Item(i).Width = 20
            Form14.DataGridView3.Columns.Item(i).Width = 20
            Form14.DataGridView4.Columns.Item(i + 11).Width = 20
            Form14.DataGridView5.Columns.Item(i + 16).Width = 20

            Form14.DataGridView1.Rows(0).Cells(i).Value = Ilkyarim_bilgi
            Form14.DataGridView4.Rows(0).Cells(i + 11).Value = Ilkyarim_bilgi
            Form14.DataGridView2.Rows(0).Cells(i).Value = Ikincivyarim_bilgi
            Form14.DataGridView3.Rows(0).Cells(i).Value = Ikincivyarim_bilgi

            ' The DBNull check is needed because assigning DBNull to a String throws.
            If IsDBNull(Yedek_bilgiDataGridView.CurrentRow.Cells(i + 73).Value) Then
                izine = ""
            Else
                izine = Yedek_bilgiDataGridView.CurrentRow.Cells(i + 73).Value
            End If
            Form14.DataGridView1.Rows(1).Cells(i).Value = izine

            ' A column whose cell-5-block value is "Ct" or "Pz" gets Renk_HS in every grid.
            ' DataGridView5's rows already exist, so the inner loop reaches all of them.
            If Ikincivyarim_bilgi = "Ct" Or Ikincivyarim_bilgi = "Pz" Then
                Form14.DataGridView1.Rows(0).Cells(i).Style.BackColor = Renk_HS
                Form14.DataGridView1.Rows(1).Cells(i).Style.BackColor = Renk_HS
                Form14.DataGridView2.Rows(0).Cells(i).Style.BackColor = Renk_HS
                Form14.DataGridView3.Rows(0).Cells(i).Style.BackColor = Renk_HS
                Form14.DataGridView4.Rows(0).Cells(i + 11).Style.BackColor = Renk_HS
                For j = 0 To Form14.DataGridView5.Rows.Count - 1
                    Form14.DataGridView5.Rows(j).Cells(i + 16).Style.BackColor = Renk_HS
                Next
            End If
        Next

        ' Each value column is 20 pixels wide. 3 is added for the border, and DataGridView4 and
        ' DataGridView5 get 253 for their wider leading columns.
        Form14.DataGridView1.Width = HesapSayisi * 20 + 3
        Form14.DataGridView2.Width = HesapSayisi * 20 + 3
        Form14.DataGridView3.Width = HesapSayisi * 20 + 3
        Form14.DataGridView4.Width = HesapSayisi * 20 + 253
        Form14.DataGridView5.Width = HesapSayisi * 20 + 253
        Form14.Label8.Width = Form14.DataGridView5.Width

        Dim renk As Color = Renk_Gri
        ' Sorting by the first column fixes the row order before copying, which the pairwise
        ' colouring below depends on.
        Yedek_dagilimDataGridView.Sort(Yedek_dagilimDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

        Dim renk_sayaci As Integer = 0

        Dim Pazartesi_bilgi As String

        For i = 0 To Form14.DataGridView5.Rows.Count - 1
            ' Runs over N+17 cells, matching DataGridView5's column count, and skips the first two
            ' source columns. With N = 30, source cells 2–48 fill target cells 0–46.
            For j = 0 To 16 + HesapSayisi
                If IsDBNull(Yedek_dagilimDataGridView.Rows(i).Cells(j + 2).Value) Then
                    izine = ""
                Else
                    izine = Yedek_dagilimDataGridView.Rows(i).Cells(j + 2).Value
                End If
                Form14.DataGridView5.Rows(i).Cells(j).Value = izine
            Next
            Form14.DataGridView5.Rows(i).DefaultCellStyle.BackColor = renk

            ' Cell 53 of each distribution row goes to DataGridView6, which was given the same
            ' number of rows.
            If IsDBNull(Yedek_dagilimDataGridView.Rows(i).Cells(53).Value) Then
                Pazartesi_bilgi = ""
            Else
                Pazartesi_bilgi = Yedek_dagilimDataGridView.Rows(i).Cells(53).Value
            End If
            Form14.DataGridView6.Rows(i).Cells(0).Value = Pazartesi_bilgi


            ' The colour flips after every second row: rows 0–1 are Renk_Gri, rows 2–3 white, rows
            ' 4–5 grey again.
            renk_sayaci += 1
            If renk_sayaci = 2 Then
                renk_sayaci = 0
                If renk = Renk_Gri Then
                    renk = Color.White
                Else
                    renk = Renk_Gri
                End If

            End If
        Next

        ' Cell 107 of the snapshot row becomes Form14's label text. Label8 was already widened to
        ' match DataGridView5.
        Form14.Label8.Text = Yedek_bilgiDataGridView.CurrentRow.Cells(107).Value

        ExcelBekle.Visible = False
        MsgBox("Yedeginiz Basariyla Geri Getirildi.!", MsgBoxStyle.OkOnly, "Geri Yukleme Basarili")

        ' Closed through DialogResult: under Mono, Close is ignored while another modal form is the
        ' active one (Form14, once typed in), and the dialog disposed then leaves Form14 disabled.
        Me.DialogResult = DialogResult.OK
        Me.Dispose()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Same empty-list guard as the restore handler, so CurrentRow is set below.
        If Yedek_bilgiDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim Onay As MsgBoxResult

        Onay = MsgBox("Daha Once Almis Oldugunuz " + Yedek_adiTextBox.Text + " Adli Yedegi Silmek Uzeresiniz. Devam Edip Silme Islemini Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi")

        ' The YesNo box returns only Yes or No, so anything but No goes on to delete.
        If Onay = vbNo Then
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' The name comes from cell 0 of the current row and is trimmed for both deletes, the same
        ' way Yedek_Bul matches it when restoring.
        Dim Secilen_Yedek_adi As String = Yedek_bilgiDataGridView.CurrentRow.Cells(0).Value

        ' The header row and its distribution rows are removed by the same name, so a restore can
        ' no longer find either.
        Yedek_bilgiTableAdapter.Sil(Trim(Secilen_Yedek_adi))
        Yedek_dagilimTableAdapter.Sil(Trim(Secilen_Yedek_adi))
        ' Reloading drops the deleted snapshot from the list and moves the current row to one that
        ' still exists.
        Yedek_bilgiTableAdapter.Ture_Gore_Bul(VerilerDataSet.yedek_bilgi, "D")

        ExcelBekle.Visible = False
        MsgBox("Yedeginiz Sistemden Basariyla Silindi.!", MsgBoxStyle.OkOnly, "Silme Islemi Basarili")
    End Sub
End Class
