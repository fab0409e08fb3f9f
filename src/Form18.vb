' Imports data from an older version's database: the user picks a veriler.mdb file, and the import
' button copies it to Tampon\EskiVT.MDB under the current directory. It then fills the
' EskiVTDataSet tables one after another through their table adapters and lists each teacher row's
' chosen cells in DataGridView1. The import button needs the path that the browse button writes
' into VeriyoluTextBox. ExcelBekle acts as a wait indicator: it is shown for the length of the
' import and hidden on every exit path after it appears.
Partial Public Class Form18
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of the nine adapters declared from here through Acik_lise_programi_detayTableAdapter
    ''' fills its same-named table of EskiVTDataSet inside the import Try block.
    ''' </summary>
    Friend WithEvents Yedek2_bilgiTableAdapter As Ekderspuantaj.EskiVTDataSetTableAdapters.yedek2_bilgiTableAdapter
    Friend WithEvents Yedek2_dgv6TableAdapter As Ekderspuantaj.EskiVTDataSetTableAdapters.yedek2_dgv6TableAdapter
    Friend WithEvents Yedek2_dgv7TableAdapter As Ekderspuantaj.EskiVTDataSetTableAdapters.yedek2_dgv7TableAdapter
    Friend WithEvents Yedek2_isleme_kapali_satirlarTableAdapter As Ekderspuantaj.EskiVTDataSetTableAdapters.yedek2_isleme_kapali_satirlarTableAdapter
    Friend WithEvents Yedek2_tatilTableAdapter As Ekderspuantaj.EskiVTDataSetTableAdapters.yedek2_tatilTableAdapter
    Friend WithEvents DevamsizlikTableAdapter As Ekderspuantaj.EskiVTDataSetTableAdapters.devamsizlikTableAdapter
    Friend WithEvents Devamsizlik_detayTableAdapter As Ekderspuantaj.EskiVTDataSetTableAdapters.devamsizlik_detayTableAdapter
    Friend WithEvents Acik_lise_programiTableAdapter As Ekderspuantaj.EskiVTDataSetTableAdapters.acik_lise_programiTableAdapter
    Friend WithEvents Acik_lise_programi_detayTableAdapter As Ekderspuantaj.EskiVTDataSetTableAdapters.acik_lise_programi_detayTableAdapter
    Friend WithEvents Acik_lise_programiBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Acik_lise_programiTableAdapter1 As Ekderspuantaj.verilerDataSetTableAdapters.acik_lise_programiTableAdapter
    Friend WithEvents Acik_lise_programi_detayBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Acik_lise_programi_detayTableAdapter1 As Ekderspuantaj.verilerDataSetTableAdapters.acik_lise_programi_detayTableAdapter

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Personal is the user's Documents folder, so the dialog opens there.
        OpenFD2.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        OpenFD2.Title = "Eski Versiyon Veritabani (veriler.mdb) Dosyanizi Seciniz"
        OpenFD2.Filter = "Dosya Formati (*.mdb)|*.mdb"
        Dim dialogSonucu As DialogResult = OpenFD2.ShowDialog
        ' These two properties are the dialog's own validation settings, not results, so the path
        ' is accepted only when the user presses OK.
        If dialogSonucu = Windows.Forms.DialogResult.OK _
        AndAlso (OpenFD2.CheckFileExists _
        And OpenFD2.CheckPathExists) Then
            VeriyoluTextBox.Text = OpenFD2.FileName
        End If

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        Dim hedef, yeni_yer As String
        Dim sayac As Integer

        ' Trim makes a whitespace-only path count as empty, so no import starts without a chosen
        ' file.
        If Len(Trim(VeriyoluTextBox.Text)) = 0 Then
            MsgBox("          Eski veritabaninizin Yolunu Secmemissiniz. lutfen Once (Gozat) Butonuna Tiklayarak Eski Versiyonunuza Ait Veritabanini Seciniz.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        Dim uzanti As String
        ' The last 11 characters are compared because "veriler.mdb" is 11 long. Only the suffix is
        ' checked, so "C:\a\oldveriler.mdb" passes. Casing must match exactly, so "Veriler.mdb" is
        ' rejected.
        uzanti = Strings.Right(VeriyoluTextBox.Text, 11)
        If Not (uzanti = "veriler.MDB") And Not (uzanti = "veriler.mdb") Then
            MsgBox("          Sectiginiz Veritabani, Ek Ders Puantaj Programina Ait Bir Veritabani Degil. Lutfen Ek Ders Puantaj Programinizin Eski Versiyonuna Ait (veriler.mdb) Dosyasini Seciniz.", _
                   MsgBoxStyle.OkOnly, "HATALI VERITABANI SECIMI")
            Exit Sub
        End If

        ' Refresh paints the indicator now, since the copy and fills below block the UI thread.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' Clearing here stops a repeated import from appending a second copy of the teacher list.
        DataGridView1.Rows.Clear()

        hedef = Trim(VeriyoluTextBox.Text)
        ' The working path depends on the process's current directory, so it can change if that
        ' directory changes.
        yeni_yer = My.Computer.FileSystem.CurrentDirectory & "\Tampon\EskiVT.MDB"

        ' A failed delete, such as when no earlier copy exists, is ignored on purpose.
        Try
            My.Computer.FileSystem.DeleteFile(yeni_yer)
        Catch dsb As Exception
        End Try

        ' Overwrite is True. A failed copy is not reported, and execution still goes on to the
        ' fills.
        Try
            My.Computer.FileSystem.CopyFile(hedef, yeni_yer, True)
        Catch copy As Exception
        End Try

        ' The first Fill that throws skips every later Fill. Tables filled before it keep their
        ' rows.
        Try
            Me.OgretmenlerTableAdapter1.Fill(Me.EskiVTDataSet.ogretmenler)
            Me.KurumTableAdapter1.Fill(Me.EskiVTDataSet.kurum)
            Me.Ek_ders_bilgileriTableAdapter1.Fill(Me.EskiVTDataSet.ek_ders_bilgileri)
            Me.Planlama_KalemleriTableAdapter.Fill(Me.EskiVTDataSet.Planlama_Kalemleri)
            Me.Dyk_programlari_detayTableAdapter.Fill(Me.EskiVTDataSet.dyk_programlari_detay)
            Me.Dyk_programlariTableAdapter.Fill(Me.EskiVTDataSet.dyk_programlari)
            Me.Ders_programlari_detayTableAdapter.Fill(Me.EskiVTDataSet.ders_programlari_detay)
            Me.Ders_programlariTableAdapter.Fill(Me.EskiVTDataSet.ders_programlari)
            Me.Yedek2_tatilTableAdapter.Fill(Me.EskiVTDataSet.yedek2_tatil)
            Me.Yedek2_isleme_kapali_satirlarTableAdapter.Fill(Me.EskiVTDataSet.yedek2_isleme_kapali_satirlar)
            Me.Yedek2_dgv7TableAdapter.Fill(Me.EskiVTDataSet.yedek2_dgv7)
            Me.Yedek2_dgv6TableAdapter.Fill(Me.EskiVTDataSet.yedek2_dgv6)
            Me.Yedek2_bilgiTableAdapter.Fill(Me.EskiVTDataSet.yedek2_bilgi)
            Me.Yedek2_ana_tabloTableAdapter.Fill(Me.EskiVTDataSet.yedek2_ana_tablo)
            Me.Devamsizlik_detayTableAdapter.Fill(Me.EskiVTDataSet.devamsizlik_detay)
            Me.DevamsizlikTableAdapter.Fill(Me.EskiVTDataSet.devamsizlik)

            Me.Acik_lise_programi_detayTableAdapter.Fill(Me.EskiVTDataSet.acik_lise_programi_detay)
            Me.Acik_lise_programiTableAdapter.Fill(Me.EskiVTDataSet.acik_lise_programi)

        Catch ex As Exception
            MsgBox("          Sectiginiz Veritabani Hatali, Lutfen Eski Versiyonunuza Ait Bir Veritabani Sectiginizden Emin Olun.", MsgBoxStyle.OkOnly, "Okuma Hatasi")
            ' The indicator is hidden here because Exit Sub skips the hide at the end of the
            ' method.
            ExcelBekle.Visible = False
            Exit Sub
        End Try

        ' Cells 1, 2, 5, 9 and 12 of each row become the five columns of DataGridView1, in that
        ' order. Convert.ToString turns Nothing or DBNull into an empty string, so blank cells add
        ' empty text rather than throwing.
        If OgretmenlerDataGridView.Rows.Count > 0 Then
            For sayac = 0 To OgretmenlerDataGridView.Rows.Count - 1
                DataGridView1.Rows.Add(Trim(Convert.ToString(OgretmenlerDataGridView.Rows(sayac).Cells(1).Value)), _
                                       Trim(Convert.ToString(OgretmenlerDataGridView.Rows(sayac).Cells(2).Value)), _
                                       Trim(Convert.ToString(OgretmenlerDataGridView.Rows(sayac).Cells(5).Value)), _
                                       Trim(Convert.ToString(OgretmenlerDataGridView.Rows(sayac).Cells(9).Value)), _
                                       Trim(Convert.ToString(OgretmenlerDataGridView.Rows(sayac).Cells(12).Value)))
            Next
        Else
            ' An empty teacher grid adds no rows and shows only this notice.
            MsgBox("          Eski Veritabaninizda Kayitli Hicbir Ogretmen Bulunamadi", MsgBoxStyle.OkOnly, "Veri Yok")
        End If

        ExcelBekle.Visible = False

    End Sub

    ''' <summary>
    ''' On load the form starts with the indicator hidden and no teacher rows.
    ''' </summary>
    Private Sub Form18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ExcelBekle.Visible = False
        DataGridView1.Rows.Clear()

    End Sub

End Class
