''' <summary>
''' Records a teacher's absence over a chosen date range, taking the teacher code from a label on
''' Form32. Clicking Button2 lists every day of the range in DataGridView1 and looks each day up in
''' the detail table. Only if no day already has a record does it insert one detail row per day and
''' then one summary row, all under the same key. It then calls Form32.Devamsizlik_Doldur and closes
''' itself.
''' </summary>
Public Class Form33

    Private Sub Form33_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Preselects the first absence type so the combo box holds a value before any insert.
        ComboBox1.SelectedIndex = 0
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim tarih1, devniz As Date
        Dim kayit_no As String
        Dim i As Integer
        Dim kayit_var As Boolean
        Dim ozur_durumu As String

        If DateTimePicker1.Value.Date > DateTimePicker2.Value.Date Then
            MsgBox("          Bitis Tarihini, Baslangic Tarihinden Daha Ileri veya Esit Bir Tarih Secmeniz Gerekmektedir.", MsgBoxStyle.OkOnly, "Tarih Hatasi")
        Else
            ExcelBekle.Visible = True
            ' Forces the wait label to paint before the loops below hold the UI thread.
            ExcelBekle.Refresh()
            ' One key shared by the summary row and every day row of this absence, built from the
            ' clock down to milliseconds, each part zero padded.
            kayit_no = Now.ToString("yyyyMMddHHmmssfff", System.Globalization.CultureInfo.InvariantCulture)
            DataGridView1.Rows.Clear()
            tarih1 = DateTimePicker1.Value.Date
            ' Starting one day early lets the first AddDays land on the start date; for a range of
            ' 3 to 5 March the grid gets exactly 3, 4 and 5.
            tarih1 = tarih1.AddDays(-1)
            Do
                tarih1 = tarih1.AddDays(1)
                DataGridView1.Rows.Add(tarih1)
            Loop Until tarih1 = DateTimePicker2.Text ' bitis tarihine kadar

            kayit_var = False
            For i = 0 To DataGridView1.Rows.Count - 1
                devniz = DataGridView1.Rows(i).Cells(0).Value
                ' Fills the detail table with records for this day and teacher; the check below
                ' reads Devamsizlik_detayDataGridView's row count after each fill.
                Me.Devamsizlik_detayTableAdapter.Tarihe_Gore_Bul(Me.VerilerDataSet.devamsizlik_detay, devniz, Form32.Ogretmen_koduLabel1.Text)

                If Devamsizlik_detayDataGridView.Rows.Count > 0 Then
                    ' A single clashing day is enough to reject the whole range, because the flag
                    ' is never cleared inside the loop.
                    kayit_var = True
                End If
            Next

            If kayit_var = True Then
                MsgBox("          Secmis Oldugunuz Tarih Araliginda Bulunan Tarihlerden Bir Veya Birkaci Icin Daha Onceden Baska Bir Devamsizlik Kaydetmissiniz. Tarih Cakismasi Yasanmamasi ve Ayni Tarihe 1 den Fazla Devamsizlik Kaydedilmemesi Icin Lutfen Tarih Araliginizi Duzeltin.", MsgBoxStyle.OkOnly, "Tarih Hatasi")
                ExcelBekle.Visible = False
            Else
                ' devamsizlik detaya kayitlari yap
                For i = 0 To DataGridView1.Rows.Count - 1

                    devniz = DataGridView1.Rows(i).Cells(0).Value
                    Me.Devamsizlik_detayTableAdapter.Insert(kayit_no, Form32.Ogretmen_koduLabel1.Text, devniz, Trim(ComboBox1.Text), "")

                Next

                ' devamsizliga kayit yap
                Me.DevamsizlikTableAdapter.Insert(kayit_no, Trim(Form32.Ogretmen_koduLabel1.Text), DateTimePicker1.Text, DateTimePicker2.Text, Trim(ComboBox1.Text), Trim(TextBox1.Text), ozur_durumu)
                ' Runs only after both inserts, so it comes after the new records are written.
                Form32.Devamsizlik_Doldur()
                ExcelBekle.Visible = False
                Me.Close()
                Me.Dispose()

            End If

        End If
    End Sub
End Class
