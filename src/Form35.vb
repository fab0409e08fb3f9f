Public Class Form35
    Private Sub Form35_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.OgretmenlerTableAdapter.Fill(Me.VerilerDataSet.ogretmenler)
    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim i As Integer
        Dim ogretmen_kodu, ogretmen_adi As String

        Try
            ogretmen_kodu = OgretmenlerDataGridView.CurrentRow.Cells(0).Value
            ogretmen_adi = OgretmenlerDataGridView.CurrentRow.Cells(1).Value
        Catch ex As Exception
            Exit Sub
        End Try
        If OgretmenlerDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If
        If Label1.Text = "1" Then
            Dim var As Boolean = False
            If Form13.DataGridView1.Rows.Count > 0 Then
                For i = 0 To Form13.DataGridView1.Rows.Count - 1
                    If Form13.DataGridView1.Rows(i).Cells(0).Value = ogretmen_kodu Then
                        var = True
                        Exit For
                    End If
                Next
            End If
            If var = True Then
                MsgBox("          Sectiginiz " + ogretmen_adi + " Isimli Ogretmen Zaten Listenizde Kayitlidir.")
                Exit Sub
            Else
                Form13.DataGridView1.Rows.Add(ogretmen_kodu, ogretmen_adi, 0, 0, 0, 0, 0, 0, 0, Form13.cmb.Items(0))
            End If
        End If
        If Label1.Text = "2" Then
            Dim var As Boolean = False
            If Form13.DataGridView3.Rows.Count > 0 Then
                For i = 0 To Form13.DataGridView3.Rows.Count - 1
                    If Form13.DataGridView3.Rows(i).Cells(0).Value = ogretmen_kodu Then
                        var = True
                        Exit For
                    End If
                Next
            End If
            If var = True Then
                MsgBox("          Sectiginiz " + ogretmen_adi + " Isimli Ogretmen Zaten Listenizde Kayitlidir.")
                Exit Sub
            Else
                Form13.DataGridView3.Rows.Add(ogretmen_kodu, ogretmen_adi, 0, 0, 0, 0, 0, 0, 0)
            End If
        End If
        If Label1.Text = "3" Then
            Dim var As Boolean = False
            If Form13.DataGridView5.Rows.Count > 0 Then
                For i = 0 To Form13.DataGridView5.Rows.Count - 1
                    If Form13.DataGridView5.Rows(i).Cells(0).Value = ogretmen_kodu Then
                        var = True
                        Exit For
                    End If
                Next
            End If
            If var = True Then
                MsgBox("          Sectiginiz " + ogretmen_adi + " Isimli Ogretmen Zaten Listenizde Kayitlidir.")
                Exit Sub
            Else
                Form13.DataGridView5.Rows.Add(ogretmen_kodu, ogretmen_adi, 0, 0, 0, 0, 0, 0, 0)
            End If
        End If
        If Label1.Text = "4" Then
            Dim var As Boolean = False
            If Form41.DataGridView5.Rows.Count > 0 Then
                For i = 0 To Form41.DataGridView5.Rows.Count - 1
                    If Form41.DataGridView5.Rows(i).Cells(0).Value = ogretmen_kodu Then
                        var = True
                        Exit For
                    End If
                Next
            End If
            If var = True Then
                MsgBox("          Sectiginiz " + ogretmen_adi + " Isimli Ogretmen Zaten Listenizde Kayitlidir.")
                Exit Sub
            Else
                Form41.DataGridView5.Rows.Add(ogretmen_kodu, ogretmen_adi, 0, 0, 0, 0, 0, 0, 0)
            End If
        End If



        Me.Close()
        Me.Dispose()
    End Sub

  
End Class
