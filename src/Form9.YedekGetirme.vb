' Restores a saved backup into Form4's grids. Button1 reads the number of the backup selected in
' Yedek2_bilgiDataGridView and passes it to each backup table adapter. Each adapter fills a grid
' on this form, which is sorted and then copied into Form4 by row and column index. Form4 is
' rebuilt in a fixed order: clear it, refill the holiday and helper grids, size the columns from
' Form4.Gun_Sayisi, add rows, band the row groups, copy the cell values, then reapply the red
' marks, fixed-cell colours and read-only rows. The byte arrays captured on load supply the button
' images, and this form closes itself and Form31 once done.
Imports System.String
Imports System.IO.Compression
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing
Imports System.Drawing


Partial Public Class Form9
    Inherits System.Windows.Forms.Form


    Friend WithEvents DataGridViewTextBoxColumn166 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn167 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn168 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cinsi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yedek2_isleme_kapali_satirlarBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The adapter, binding source and grid back the final lookup in Button1_Click, where cell 1 of
    ''' each row is read as a row index into Form4.DataGridView5.
    ''' </summary>
    Friend WithEvents Yedek2_isleme_kapali_satirlarTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_isleme_kapali_satirlarTableAdapter
    Friend WithEvents Yedek2_isleme_kapali_satirlarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Loads the saved backups other than the automatic one ("otomatik_yedek"), then copies two of Form4's images
    ''' into byte arrays. Those arrays later fill the button column of DataGridView5. If saving an
    ''' image fails, only a message is shown and Buton_Beyaz and Gorunmez keep their previous
    ''' values.
    ''' </summary>
    Private Sub Form9_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        '// Yenileme Butonlarini Olusturuyoruz.
        Yedek2_bilgiTableAdapter.Sartli_Doldur(VerilerDataSet.yedek2_bilgi, "otomatik_yedek")

        ' The wait indicator stays hidden until a restore starts, and Button1_Click hides it again
        ' when the restore ends.
        ExcelBekle.Visible = False


        Try
            ' Btn_Beyaz and Grnmz are streams here. The images keep their own RawFormat, so
            ' ToArray returns the encoded image bytes that an image cell can display.
            Form4.PictureBox1.Image.Save(Btn_Beyaz, Form4.PictureBox1.Image.RawFormat)
            Form4.PictureBox3.Image.Save(Grnmz, Form4.PictureBox3.Image.RawFormat)

            Buton_Beyaz = Btn_Beyaz.ToArray
            Gorunmez = Grnmz.ToArray
        Catch ex As Exception
            ' Only the message is shown, and the load carries on, so the list of backups is still
            ' usable.
            MsgBox("Yenileme Butonlari Yuklenirken Hata Olustu")
        End Try

    End Sub
    ''' <summary>
    ''' Restores the selected backup. Every backup table is queried with Yedek_No, and the hidden
    ''' grids on this form act as staging areas before their values are copied into Form4.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The image column becomes the last column of DataGridView5 and holds the group buttons
        ' set in the banding loop below.
        Dim Buton_Kolonu As New DataGridViewImageColumn
        ' Automatic calculation stays off while cells are rewritten one by one, and is switched
        ' back on only after all grids are filled.
        Form4.Otomatik_Hesaplama = False


        Dim Hucre1_Buyuk As Integer
        Dim Hucre2_Buyuk As Integer
        Dim Hucre_Gizlilik_Derecesi As Integer

        Dim Hucre1_Kucuk As Integer
        Dim Hucre2_Kucuk As Integer

        Dim Hucre1_Devamsizlik As Integer

        ' With no backups listed, CurrentRow has nothing to read, so the method stops before
        ' touching Form4.
        If Yedek2_bilgiDataGridView.Rows.Count = 0 Then Exit Sub
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        '// Temizle Tum Sablonu
        Form4.DataGridView3.Rows.Clear()
        Form4.DataGridView4.Rows.Clear()
        Form4.DataGridView5.Rows.Clear()
        ' The columns are cleared as well as the rows, because the column count depends on the day
        ' count of the restored period and is rebuilt below.
        Form4.DataGridView5.Columns.Clear()
        Form4.DataGridView6.Rows.Clear()
        Form4.DataGridView7.Rows.Clear()

        '// UST BILGINI BURAYA YAZALIM
        Dim i As Integer
        Dim k As Integer
        Dim z As Integer
        ' Cell 0 of the selected backup row is the key that every later adapter query uses.
        Dim Yedek_No As String = Yedek2_bilgiDataGridView.CurrentRow.Cells(0).Value

        Form4.DateTimePicker1.Value = Yedek2_bilgiDataGridView.CurrentRow.Cells(2).Value
        Form4.DateTimePicker2.Value = Yedek2_bilgiDataGridView.CurrentRow.Cells(3).Value


        Yedek2_tatilTableAdapter.Yedek_Bul(VerilerDataSet.yedek2_tatil, Yedek_No)

        Dim Tatil As String
        ' Only the first holiday row is used. Its cell j+1 goes to column j of Form4.DataGridView1
        ' row 1, so cell 0 of the backup row is skipped, and a DBNull becomes an empty string.
        If Yedek2_tatilDataGridView.Rows.Count > 0 Then
            For j As Integer = 0 To Form4.DataGridView1.Columns.Count - 1
                Application.DoEvents()


                If IsDBNull(Yedek2_tatilDataGridView.Rows(0).Cells(j + 1).Value) Then
                    Tatil = ""
                Else
                    Tatil = Yedek2_tatilDataGridView.Rows(0).Cells(j + 1).Value
                End If

                Form4.DataGridView1.Rows(1).Cells(j).Value = Tatil
            Next
        End If

        Form4.Ogretmen_Sayisi = Yedek2_bilgiDataGridView.CurrentRow.Cells(4).Value
        Form4.Ogretmenin_Turu = Yedek2_bilgiDataGridView.CurrentRow.Cells(5).Value

        '// DATAGRIDVIEW 6 ==========================
        Yedek2_dgv6TableAdapter.Yedek_bul(VerilerDataSet.yedek2_dgv6, Yedek_No)
        ' Sorting on column 15 restores the saved row order. Cells 1 to 14 are then copied, so
        ' cell 0 and the sort column are left out.
        Yedek2_dgv6DataGridView.Sort(Yedek2_dgv6DataGridView.Columns(15), System.ComponentModel.ListSortDirection.Ascending)
        '// Yedekten gelen datagridview (6) nin degerlerini kaydedelim.
        For i = 0 To Yedek2_dgv6DataGridView.Rows.Count - 1
            Form4.DataGridView6.Rows.Add({Yedek2_dgv6DataGridView.Rows(i).Cells(1).Value, _
                                         Yedek2_dgv6DataGridView.Rows(i).Cells(2).Value, _
                                         Yedek2_dgv6DataGridView.Rows(i).Cells(3).Value, _
                                         Yedek2_dgv6DataGridView.Rows(i).Cells(4).Value, _
                                         Yedek2_dgv6DataGridView.Rows(i).Cells(5).Value, _
                                         Yedek2_dgv6DataGridView.Rows(i).Cells(6).Value, _
                                         Yedek2_dgv6DataGridView.Rows(i).Cells(7).Value, _
                                         Yedek2_dgv6DataGridView.Rows(i).Cells(8).Value, _
                                         Yedek2_dgv6DataGridView.Rows(i).Cells(9).Value, _
                                         Yedek2_dgv6DataGridView.Rows(i).Cells(10).Value, _
                                         Yedek2_dgv6DataGridView.Rows(i).Cells(11).Value, _
                                         Yedek2_dgv6DataGridView.Rows(i).Cells(12).Value, _
                                         Yedek2_dgv6DataGridView.Rows(i).Cells(13).Value, _
                                         Yedek2_dgv6DataGridView.Rows(i).Cells(14).Value})
        Next
        '// DATAGRID VIEW 7 ==========================
        Yedek2_dgv7TableAdapter.Yedek_Bul(VerilerDataSet.yedek2_dgv7, Yedek_No)
        ' After sorting on column 3, each row's cells 1 and 2 become one DataGridView7 row. The
        ' banding loop below reads that row as an inclusive range of DataGridView5 row indices.
        Yedek2_dgv7DataGridView.Sort(Yedek2_dgv7DataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
        '// Datagridview 7 (Tum Uygun Hucre Numarasi Degerlerini Ver)
        For i = 0 To Yedek2_dgv7DataGridView.Rows.Count - 1
            Application.DoEvents()
            Form4.DataGridView7.Rows.Add({Yedek2_dgv7DataGridView.Rows(i).Cells(1).Value, Yedek2_dgv7DataGridView.Rows(i).Cells(2).Value})
        Next

        '// Tablolari gizle.
        Form4.DataGridView5.Visible = False
        ' The grids stay hidden while they are rebuilt and are shown again near the end.
        Form4.DataGridView4.Visible = False
        Form4.DataGridView3.Visible = False

        Form4.DataGridView2.Visible = False
        Form4.DataGridView1.Visible = False

        '// Gun Sayisinin Aynisi kadar yap.
        Form4.DataGridView3.ColumnCount = Form4.Gun_Sayisi
        Form4.DataGridView3.Rows.Add(1)

        ' DataGridView4 gets three label columns, one column per day, then TOP and Islem. For 30
        ' days that makes 35 columns: 0 to 2 are labels, 3 to 32 are days, 33 is TOP and 34 is
        ' Islem.
        Form4.DataGridView4.ColumnCount = Form4.Gun_Sayisi + 5
        Form4.DataGridView4.Rows.Add(1)
        Form4.DataGridView4.Columns(0).Width = 100
        Form4.DataGridView4.Columns(1).Width = 75
        Form4.DataGridView4.Columns(2).Width = 155
        Form4.DataGridView4.Columns(Form4.DataGridView4.Columns.Count - 2).Width = 40
        Form4.DataGridView4.Columns(Form4.DataGridView4.Columns.Count - 1).Width = 65

        Form4.DataGridView4.Rows(0).Cells(0).Value = "Adi Soyadi"
        Form4.DataGridView4.Rows(0).Cells(1).Value = "Bransi"
        Form4.DataGridView4.Rows(0).Cells(2).Value = "Kalemler"
        Form4.DataGridView4.Rows(0).Cells(Form4.DataGridView4.Columns.Count - 2).Value = "TOP."
        Form4.DataGridView4.Rows(0).Cells(Form4.DataGridView4.Columns.Count - 1).Value = "Islem"


        ' DataGridView5 gets Gun_Sayisi + 4 text columns plus the image column added below, so it
        ' matches DataGridView4's layout column for column.
        Form4.DataGridView5.ColumnCount = Form4.Gun_Sayisi + 4
        Form4.DataGridView5.Columns(0).Width = 100
        Form4.DataGridView5.Columns(1).Width = 75
        Form4.DataGridView5.Columns(2).Width = 155
        ' The width of 40 is set on the TOP column before the image column is added, and the next
        ' width of 65 applies to the image column.
        Form4.DataGridView5.Columns(Form4.DataGridView5.Columns.Count - 1).Width = 40
        Form4.DataGridView5.Columns.Add(Buton_Kolonu)
        Form4.DataGridView5.Columns(Form4.DataGridView5.Columns.Count - 1).Width = 65


        Form4.DataGridView5.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        Form4.DataGridView5.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        Form4.DataGridView5.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

        ' Each day column is 22 pixels wide, matching the widths set in the day loop below.
        Form4.DataGridView3.Width = Form4.Gun_Sayisi * 22 + 3
        Form4.DataGridView4.Width = Form4.Gun_Sayisi * 22 + 456
        Form4.DataGridView5.Width = Form4.Gun_Sayisi * 22 + 456


        ' This runs once the grid shapes exist. The day loop below then reads row 0 of
        ' DataGridView1 and DataGridView2.
        Form4.Gecerli_Tarih_Gorseli()

        Form4.DataGridView5.Columns(0).ReadOnly = True
        Form4.DataGridView5.Columns(1).ReadOnly = True
        Form4.DataGridView5.Columns(2).ReadOnly = True
        Form4.DataGridView5.Columns(Form4.DataGridView5.Columns.Count - 1).ReadOnly = True
        ' Count - 2 is the TOP column and Count - 1 is the image column, so only the day columns
        ' stay editable.
        Form4.DataGridView5.Columns(Form4.DataGridView5.Columns.Count - 2).ReadOnly = True

        Yedek2_ana_tabloTableAdapter.Yedek_Bul(VerilerDataSet.yedek2_ana_tablo, Yedek_No)
        ' Sorting on column 50 puts the backup rows in saved order, so row i of this grid fills
        ' row i of DataGridView5 in the value loop.
        Yedek2_ana_tabloDataGridView.Sort(Yedek2_ana_tabloDataGridView.Columns(50), System.ComponentModel.ListSortDirection.Ascending)



        '// Tum Satirlari hazirla.
        Form4.DataGridView5.Rows.Add(Yedek2_ana_tabloDataGridView.Rows.Count)


        Dim Renk As Color = Renk_Gri
        Dim Sutun As Integer = Form4.DataGridView5.Columns.Count - 1

        ' Gray is made the default row colour, so the banding loop only needs to set rows
        ' explicitly when the group colour is white.
        Form4.DataGridView5.RowsDefaultCellStyle.BackColor = Renk_Gri


        ' Each range is one group. Its first row gets Buton_Beyaz and the other rows get Gorunmez,
        ' and the colour alternates per range. For ranges (0,3) and (4,7), rows 0 to 3 stay gray
        ' with a button on row 0, and rows 4 to 7 turn white with a button on row 4.
        For i = 0 To Form4.DataGridView7.Rows.Count - 1
            Hucre1_Buyuk = Form4.DataGridView7.Rows(i).Cells(0).Value
            Hucre2_Buyuk = Form4.DataGridView7.Rows(i).Cells(1).Value

            For k = Hucre1_Buyuk To Hucre2_Buyuk
                Application.DoEvents()
                If Renk <> Renk_Gri Then Form4.DataGridView5.Rows(k).DefaultCellStyle.BackColor = Renk

                If k = Hucre1_Buyuk Then
                    Form4.DataGridView5.Rows(k).Cells(Sutun).Value = Buton_Beyaz
                Else
                    Form4.DataGridView5.Rows(k).Cells(Sutun).Value = Gorunmez
                End If
            Next

            ' The colour toggles after each range, so adjacent groups always differ.
            If Renk = Renk_Gri Then Renk = Color.White Else Renk = Renk_Gri
        Next


        '// Burasi Kac gun ise 5 in hucreleri baslik cubuklari ve renkleri..
        For k = 0 To Form4.Gun_Sayisi - 1
            Application.DoEvents()
            Form4.DataGridView3.Columns(k).Width = 22
            ' Day k sits at column k + 3 in DataGridView4 and DataGridView5 because of the three
            ' label columns.
            Form4.DataGridView4.Columns(k + 3).Width = 22
            Form4.DataGridView5.Columns(k + 3).Width = 22


            '// Baslik Cubuklari..
            Form4.DataGridView3.Rows(0).Cells(k).Value = Form4.DataGridView2.Rows(0).Cells(k).Value
            Form4.DataGridView4.Rows(0).Cells(k + 3).Value = Form4.DataGridView1.Rows(0).Cells(k).Value

            '// Renkler..
            If Form4.DataGridView2.Rows(0).Cells(k).Style.BackColor = Renk_HS Then
                Form4.DataGridView3.Rows(0).Cells(k).Style.BackColor = Renk_HS
                Form4.DataGridView4.Rows(0).Cells(k + 3).Style.BackColor = Renk_HS
                For z = 0 To Form4.DataGridView5.Rows.Count - 1
                    Form4.DataGridView5.Rows(z).Cells(k + 3).Style.BackColor = Renk_HS
                Next
            End If
        Next


        '// BURADA BELIRLENEN HUCRELER DEGERLERI..
        For i = 0 To Form4.DataGridView5.Rows.Count - 1
            ' The loop stops at Count - 2 so the image column keeps its button images. Backup cell
            ' w + 1 fills column w, so for 30 days columns 0 to 33 come from backup cells 1 to 34.
            For w = 0 To Form4.DataGridView5.Columns.Count - 2
                Application.DoEvents()
                Form4.DataGridView5.Rows(i).Cells(w).Value = Yedek2_ana_tabloDataGridView.Rows(i).Cells(w + 1).Value
            Next
        Next

        '// Yedek Rehberlik Kulup Tablosunda olanlarin isaretini kullan.
        Yedek_rehberlik_kulupTableAdapter.Ture_Gore_Bul(VerilerDataSet.yedek_rehberlik_kulup, Yedek_No)
        If Yedek_rehberlik_kulupDataGridView.Rows.Count > 0 Then
            For i = 0 To Yedek_rehberlik_kulupDataGridView.Rows.Count - 1
                Application.DoEvents()
                Hucre1_Kucuk = Yedek_rehberlik_kulupDataGridView.Rows(i).Cells(1).Value
                Hucre2_Kucuk = Yedek_rehberlik_kulupDataGridView.Rows(i).Cells(2).Value
                ' Cells 1 and 2 of each row are a row index and a column index into DataGridView5,
                ' and that cell's text turns red.
                Form4.DataGridView5.Rows(Hucre1_Kucuk).Cells(Hucre2_Kucuk).Style.ForeColor = Color.Red
            Next
        End If


        '// Sabitlenen Hucreleri de yeniden ver.
        Yedek_Sabit_HucrelerTableAdapter.Yedege_Gore_Bul(VerilerDataSet.Yedek_Sabit_Hucreler, Yedek_No)

        If Yedek_Sabit_HucrelerDataGridView.Rows.Count > 0 Then
            For i = 0 To Yedek_Sabit_HucrelerDataGridView.Rows.Count - 1
                Application.DoEvents()
                Hucre1_Kucuk = Yedek_Sabit_HucrelerDataGridView.Rows(i).Cells(1).Value
                Hucre2_Kucuk = Yedek_Sabit_HucrelerDataGridView.Rows(i).Cells(2).Value
                ' Cell 3 selects the style. Code 0 sets only a back colour with no tooltip, and
                ' any value outside 0 to 5 leaves the cell unchanged.
                Hucre_Gizlilik_Derecesi = Yedek_Sabit_HucrelerDataGridView.Rows(i).Cells(3).Value
                '//                         0 Sabit Hucre
                '//                         1 Ayliksiz Izin
                '//                         2 Saglik Izni
                '//                         3 Mazeret Izni
                '//                         4 Yillik Izin
                '//                         5 Ozursuz Izin


                If Hucre_Gizlilik_Derecesi = 0 Then Form4.DataGridView5.Rows(Hucre1_Kucuk).Cells(Hucre2_Kucuk).Style.BackColor = Renk_Sabit


                If Hucre_Gizlilik_Derecesi = 1 Then
                    Form4.DataGridView5.Rows(Hucre1_Kucuk).Cells(Hucre2_Kucuk).Style.BackColor = Renk_Devamsiz_Ayliksiz
                    Form4.DataGridView5.Rows(Hucre1_Kucuk).Cells(Hucre2_Kucuk).ToolTipText = "AYLIKSIZ IZIN"
                End If

                If Hucre_Gizlilik_Derecesi = 2 Then
                    Form4.DataGridView5.Rows(Hucre1_Kucuk).Cells(Hucre2_Kucuk).Style.BackColor = Renk_Devamsiz_Saglik
                    Form4.DataGridView5.Rows(Hucre1_Kucuk).Cells(Hucre2_Kucuk).ToolTipText = "SAGLIK IZNI"
                End If

                If Hucre_Gizlilik_Derecesi = 3 Then
                    Form4.DataGridView5.Rows(Hucre1_Kucuk).Cells(Hucre2_Kucuk).Style.BackColor = Renk_Devamsiz_Mazeret
                    Form4.DataGridView5.Rows(Hucre1_Kucuk).Cells(Hucre2_Kucuk).ToolTipText = "MAZERET IZNI"
                End If

                If Hucre_Gizlilik_Derecesi = 4 Then
                    Form4.DataGridView5.Rows(Hucre1_Kucuk).Cells(Hucre2_Kucuk).Style.BackColor = Renk_Devamsiz_Yillik
                    Form4.DataGridView5.Rows(Hucre1_Kucuk).Cells(Hucre2_Kucuk).ToolTipText = "YILLIK IZIN"
                End If

                If Hucre_Gizlilik_Derecesi = 5 Then
                    Form4.DataGridView5.Rows(Hucre1_Kucuk).Cells(Hucre2_Kucuk).Style.BackColor = Renk_Devamsiz_Ozursuz
                    Form4.DataGridView5.Rows(Hucre1_Kucuk).Cells(Hucre2_Kucuk).ToolTipText = "OZURSUZ IZIN"
                End If

            Next
        End If

        '// Boyle Bir Kullaniciya Kapali Birsatir varsa ona gore yap.

        Yedek2_isleme_kapali_satirlarTableAdapter.Bul(VerilerDataSet.yedek2_isleme_kapali_satirlar, Yedek_No)

        If Yedek2_isleme_kapali_satirlarDataGridView.Rows.Count > 0 Then
            For i = 0 To Yedek2_isleme_kapali_satirlarDataGridView.Rows.Count - 1
                Application.DoEvents()
                Hucre1_Devamsizlik = Yedek2_isleme_kapali_satirlarDataGridView.Rows(i).Cells(1).Value
                ' The whole row becomes read-only, not just single cells.
                Form4.DataGridView5.Rows(Hucre1_Devamsizlik).ReadOnly = True
            Next
        End If


        '// Tablolari yeniden goster.

        Form4.DataGridView5.Visible = True
        Form4.DataGridView4.Visible = True
        Form4.DataGridView3.Visible = True

        Form4.DataGridView2.Visible = True
        Form4.DataGridView1.Visible = True


        ExcelBekle.Visible = False
        ' Automatic calculation is switched back on only after all grids are filled and visible.
        Form4.Otomatik_Hesaplama = True


        ' Column Gun_Sayisi + 4 is the image column. Hiding it and DataGridView4's Islem column
        ' removes 65 pixels, so the width offset drops from 456 to 391. For 30 days that gives 660
        ' + 391 = 1051.
        Form4.DataGridView5.Columns(Form4.Gun_Sayisi + 4).Visible = False
        Form4.DataGridView4.Columns(Form4.DataGridView4.Columns.Count - 1).Visible = False
        Form4.DataGridView5.Width = Form4.Gun_Sayisi * 22 + 391
        Form4.DataGridView4.Width = Form4.Gun_Sayisi * 22 + 391
        ' The success message is shown before the forms close, so it blocks until the user
        ' confirms.
        MsgBox("Yedeginiz Basariyla Geri Getirildi.!", MsgBoxStyle.OkOnly, "Geri Yukleme Basarili")

        ' Form31 is closed along with this form once the restore is done. Under Mono a modal form
        ' must be closed before it is disposed (or the forms under it stay disabled), this one
        ' first; disposing Form31 from in here would leave its dialog loop running.
        Close()
        Form31.Close()
        Dispose()

    End Sub

End Class
