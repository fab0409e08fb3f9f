' Loads the kurum table into a grid and, on Button3, copies the first grid row's settings into
' shared fields on Form4. It then opens Form4 or Form14 as a modal dialog and closes itself. The
' dialog and the type code it receives depend on Kadromu_Ucretmi together with which radio button
' is checked.
Imports System
Imports System.Data.SqlClient
Public Class Form20
    ''' <summary>
    ''' Only "K" or "U" open a dialog; any other value makes Button3 just close the form.
    ''' </summary>
    Public Kadromu_Ucretmi As String
    Private Sub Form20_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.KurumTableAdapter.Fill(Me.VerilerDataSet.kurum)
        ' RadioButton1 starts selected, so Button3 always has one of the two choices.
        RadioButton1.Checked = True
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Reads only Rows(0), so the grid must have at least one row. Columns 10–34 form five
        ' groups of five, mapped in the order pt, sl, cr, pr, cm. Form4 gets these even when
        ' Form14 is opened.
        Form4.MD_pt = Me.KurumDataGridView.Rows(0).Cells(10).Value
        Form4.MD_sl = Me.KurumDataGridView.Rows(0).Cells(11).Value
        Form4.MD_cr = Me.KurumDataGridView.Rows(0).Cells(12).Value
        Form4.MD_pr = Me.KurumDataGridView.Rows(0).Cells(13).Value
        Form4.MD_cm = Me.KurumDataGridView.Rows(0).Cells(14).Value

        Form4.YR_pt = Me.KurumDataGridView.Rows(0).Cells(15).Value
        Form4.YR_sl = Me.KurumDataGridView.Rows(0).Cells(16).Value
        Form4.YR_cr = Me.KurumDataGridView.Rows(0).Cells(17).Value
        Form4.YR_pr = Me.KurumDataGridView.Rows(0).Cells(18).Value
        Form4.YR_cm = Me.KurumDataGridView.Rows(0).Cells(19).Value

        Form4.MB_pt = Me.KurumDataGridView.Rows(0).Cells(20).Value
        Form4.MB_sl = Me.KurumDataGridView.Rows(0).Cells(21).Value
        Form4.MB_cr = Me.KurumDataGridView.Rows(0).Cells(22).Value
        Form4.MB_pr = Me.KurumDataGridView.Rows(0).Cells(23).Value
        Form4.MB_cm = Me.KurumDataGridView.Rows(0).Cells(24).Value

        Form4.RH_pt = Me.KurumDataGridView.Rows(0).Cells(25).Value
        Form4.RH_sl = Me.KurumDataGridView.Rows(0).Cells(26).Value
        Form4.RH_cr = Me.KurumDataGridView.Rows(0).Cells(27).Value
        Form4.RH_pr = Me.KurumDataGridView.Rows(0).Cells(28).Value
        Form4.RH_cm = Me.KurumDataGridView.Rows(0).Cells(29).Value

        Form4.PM_pt = Me.KurumDataGridView.Rows(0).Cells(30).Value
        Form4.PM_sl = Me.KurumDataGridView.Rows(0).Cells(31).Value
        Form4.PM_cr = Me.KurumDataGridView.Rows(0).Cells(32).Value
        Form4.PM_pr = Me.KurumDataGridView.Rows(0).Cells(33).Value
        Form4.PM_cm = Me.KurumDataGridView.Rows(0).Cells(34).Value

        Form4.Hesaplama_Yontemi = Me.KurumDataGridView.Rows(0).Cells(9).Value

        ' The four checks are exclusive, so at most one dialog opens.
        If Kadromu_Ucretmi = "K" And RadioButton1.Checked = True Then
            Form4.Ogretmenin_Turu = "H"
            Form4.ShowDialog()
        End If
        If Kadromu_Ucretmi = "K" And RadioButton2.Checked = True Then
            Form4.Ogretmenin_Turu = "F"
            Form4.ShowDialog()
        End If
        If Kadromu_Ucretmi = "U" And RadioButton1.Checked = True Then
            Form14.Ogrtmn_Turu = "E"
            Form14.ShowDialog()
        End If
        If Kadromu_Ucretmi = "U" And RadioButton2.Checked = True Then
            Form14.Ogrtmn_Turu = "G"
            Form14.ShowDialog()
        End If
        ' Runs only after any modal dialog has been closed.
        Close()
        Dispose()

    End Sub
End Class
