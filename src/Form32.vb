''' <summary>
''' Loads the absence-detail and teacher tables on startup, and lists absence records for the
''' teacher whose code appears in a bound label. The records are sorted by their first column, and
''' that teacher's name and branch are copied into header labels. Adding a record opens Form33 once
''' a teacher is listed. Deleting a record, after a Yes/No confirmation, passes one record number to
''' both table adapters and then reloads the list.
''' </summary>
Public Class Form32
    Function Devamsizlik_Doldur()




        ' The query follows whichever teacher row Ogretmen_koduLabel1 currently shows, trimmed of
        ' spaces.
        Me.DevamsizlikTableAdapter.ogretmene_gore_bul(Me.VerilerDataSet.devamsizlik, Trim(Ogretmen_koduLabel1.Text))

        DevamsizlikDataGridView.Sort(DevamsizlikDataGridView.Columns.Item(0), System.ComponentModel.ListSortDirection.Ascending)

        'ogretmen bilgilerini listele

        'headerIni goster
        Label3.Text = AdiLabel1.Text
        Label4.Text = BransiLabel1.Text


        ' Always returns 1, and no caller uses the result.
        Return 1
    End Function

    Private Sub Form32_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Devamsizlik_detayTableAdapter.Fill(Me.VerilerDataSet.devamsizlik_detay)
        Me.OgretmenlerTableAdapter.Fill(Me.VerilerDataSet.ogretmenler)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OgretmenlerDataGridView.Rows.Count = 0 Then Exit Sub

        Devamsizlik_Doldur()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Label3 only changes inside Devamsizlik_Doldur, so it stays "----" until a teacher has
        ' been listed.
        If Trim(Label3.Text) = "----" Then
            MsgBox("Lutfen Once Ogretmenler Listesinden, Devamsizlik Kaydi Eklemek Istediginiz Ogretmeni Seciniz.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If
        Form33.ShowDialog()

    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If DevamsizlikDataGridView.Rows.Count = 0 Then Exit Sub

        Dim gonder As Integer
        gonder = MsgBox("          Sectiginiz Devamsizlik Kaydi Ogretmeninizden Silinecektir. Devam Edip, Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "ONAY")

        If gonder = vbNo Then
            Exit Sub
        End If

        ' Both deletes use the same trimmed Kayit_noLabel1 value, and the list is reloaded
        ' afterwards.
        DevamsizlikTableAdapter.Kayit_Noya_Gore_SIL(Trim(Kayit_noLabel1.Text))
        Devamsizlik_detayTableAdapter.Sil(Trim(Kayit_noLabel1.Text))

        MsgBox("Kaydiniz Basariyla Silinmistir.", MsgBoxStyle.OkOnly, "ISLEM BASARILI")
        Devamsizlik_Doldur()
    End Sub
End Class
