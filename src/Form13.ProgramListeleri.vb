' Reloads three dataset tables through their table adapters and mirrors each into a separate grid
' for display. Each method fills its bound grid's table and sorts that grid by its second column.
' It then copies the trimmed first three cells of each row into an unbound grid and selects that
' grid's first row. The methods share no state and can run in any order, and each ends by
' returning 1.
Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    Function ProgramlariDoldur()
        ' ders programlarını listele
        Ders_programlariTableAdapter.Fill(VerilerDataSet.ders_programlari)
        ' Sorting before the copy loop makes the display grid receive rows in ascending
        ' second-column order.
        Ders_programlariDataGridView.Sort(Ders_programlariDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        ' Clearing first keeps repeated calls from appending duplicate rows.
        DataGridView2.Rows.Clear()
        If Ders_programlariDataGridView.Rows.Count > 0 Then
            For t As Integer = 0 To Ders_programlariDataGridView.Rows.Count - 1
                DataGridView2.Rows.Add(Trim(Ders_programlariDataGridView.Rows(t).Cells(0).Value), Trim(Ders_programlariDataGridView.Rows(t).Cells(1).Value), Trim(Ders_programlariDataGridView.Rows(t).Cells(2).Value))
            Next
            ' This sits inside the count check because Rows(0) would fail on an empty grid.
            DataGridView2.Rows(0).Selected = True
        End If

        Return 1
    End Function

    Function ProgramlariDoldurDYK()
        ' This follows the same reload, sort and copy steps as ProgramlariDoldur, for the dyk
        ' table.
        Dyk_programlariTableAdapter.Fill(VerilerDataSet.dyk_programlari)
        Dyk_programlariDataGridView.Sort(Dyk_programlariDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        DataGridView4.Rows.Clear()
        If Dyk_programlariDataGridView.Rows.Count > 0 Then
            For t As Integer = 0 To Dyk_programlariDataGridView.Rows.Count - 1
                DataGridView4.Rows.Add(Trim(Dyk_programlariDataGridView.Rows(t).Cells(0).Value), Trim(Dyk_programlariDataGridView.Rows(t).Cells(1).Value), Trim(Dyk_programlariDataGridView.Rows(t).Cells(2).Value))
            Next
            DataGridView4.Rows(0).Selected = True
        End If

        Return 1
    End Function

    Function ProgramlariDoldurAcikLise()
        ' This follows the same steps again for the acik lise table, into DataGridView6.
        Acik_lise_programiTableAdapter.Fill(VerilerDataSet.acik_lise_programi)
        Acik_lise_programiDataGridView.Sort(Acik_lise_programiDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        DataGridView6.Rows.Clear()
        If Acik_lise_programiDataGridView.Rows.Count > 0 Then
            For t As Integer = 0 To Acik_lise_programiDataGridView.Rows.Count - 1
                DataGridView6.Rows.Add(Trim(Acik_lise_programiDataGridView.Rows(t).Cells(0).Value), Trim(Acik_lise_programiDataGridView.Rows(t).Cells(1).Value), Trim(Acik_lise_programiDataGridView.Rows(t).Cells(2).Value))
            Next
            DataGridView6.Rows(0).Selected = True
        End If

        Return 1
    End Function

End Class
