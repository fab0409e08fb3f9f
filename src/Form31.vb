Public Class Form31
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Form8 opens only once Form4's DataGridView5 holds at least one row; with zero rows the
        ' user gets a warning and nothing opens.
        If Form4.DataGridView5.Rows.Count = 0 Then
            MsgBox("Henuz Tablo Olusturulmamis.", MsgBoxStyle.OkOnly, "Tablo Hazir Degil")
            Exit Sub
        End If
        Form8.ShowDialog()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Unlike Button1, Form9 opens modally with no check on Form4's grid.
        Form9.ShowDialog()
    End Sub
End Class
