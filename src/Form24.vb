Public Class Form24

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        'KASIFTEN OGRETMEN CEKME / GUNCELLEME
        Form3.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        'MANUEL OGRETMEN KAYDI / GUNCELLEME
        Form25.ShowDialog()
    End Sub
End Class
