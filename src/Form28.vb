Public Class Form28

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        'KASIFTEN DERS PROGRAMI ALMA
        Form12.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        'DERS PROGRAMI / D.Y.K. PROGRAMI YUKLEME
        Form29.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        'DERS PROGRAMI GUNCELLEME
        Form13.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        'ACIK LISE PROGRAMI
        Form36.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        'EGZERSIZ DERS PROGRAMI
        Form40.ShowDialog()
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        'EGZERSIZ PROGRAMI GUNCELLEME
        Form41.ShowDialog()
    End Sub
End Class
