' Deletes the selected backup after the user confirms. The key in the first cell of the grid's
' current row goes to a series of table adapter delete queries, and then the backup list is
' refilled. The wait label is visible while the deletes run and is hidden before the success
' message.
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Friend WithEvents VerilerDataSet As Ekderspuantaj.verilerDataSet
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Yedek_rehberlik_kulupTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek_rehberlik_kulupTableAdapter
    Friend WithEvents Yedek_Sabit_HucrelerTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.Yedek_Sabit_HucrelerTableAdapter
    Friend WithEvents Yedek2_bilgiTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_bilgiTableAdapter
    Friend WithEvents Yedek2_bilgiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Yedek_adiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Yedek2_ana_tabloTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_ana_tabloTableAdapter
    Friend WithEvents Yedek2_dgv6TableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv6TableAdapter
    Friend WithEvents Yedek2_dgv7TableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv7TableAdapter
    Friend WithEvents Yedek2_tatilTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_tatilTableAdapter

#Region "Yedek Silme Fonksiyonu"

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        ' An empty grid has no row to take the key from, so the handler stops before it asks the
        ' user.
        If Yedek2_bilgiDataGridView.Rows.Count = 0 Then Exit Sub
        If MsgBox("Daha Once Almis Oldugunuz " & Yedek_adiTextBox.Text & " Adli Yedegi Silmek Uzeresiniz. Devam Edip Silme Islemini Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ' Refresh paints the label at once, because the deletes below block the UI thread until
        ' the handler ends.
        ExcelBekle.Refresh()
        Dim A As String = CStr(Yedek2_bilgiDataGridView.CurrentRow.Cells.Item(0).Value)
        ' The deletes run one after another with no error handling here, so if one throws, the
        ' earlier deletes stay done and the later ones never run.
        Yedek2_bilgiTableAdapter.Sil(A)
        Yedek2_ana_tabloTableAdapter.Sil(A)
        Yedek2_dgv6TableAdapter.Sil(A)
        Yedek2_dgv7TableAdapter.Sil(A)
        Yedek2_tatilTableAdapter.Sil(A)
        ' These last three calls get the key with its surrounding spaces trimmed, while the first
        ' five get it unchanged.
        Yedek_Sabit_HucrelerTableAdapter.Yedege_Gore_Sil(Trim(A))
        Yedek_rehberlik_kulupTableAdapter.Sil(Trim(A))
        Yedek2_isleme_kapali_satirlarTableAdapter.Sil(Trim(A))
        ' Reloads the backups other than the automatic one, so the deleted row drops from the grid.
        Yedek2_bilgiTableAdapter.Sartli_Doldur(VerilerDataSet.yedek2_bilgi, "otomatik_yedek")
        ExcelBekle.Visible = False
        MsgBox("Yedeginiz Sistemden Basariyla Silindi.!", MsgBoxStyle.OkOnly, "Silme Islemi Basarili")
    End Sub

#End Region

End Class
