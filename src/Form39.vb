' Rebuilds the working grids of Form4 from the backup saved under the key "otomatik_yedek".
' Form39_Load, run on the Shown event, calls geriyukle. geriyukle fills each backup table of
' VerilerDataSet through its TableAdapter and reads the rows back through the matching grid on
' this form. It then sizes and fills DataGridView3 to 7 on Form4 and applies the saved colors,
' tooltips and read-only rows. Form4.Otomatik_Hesaplama stays False from its start until one of
' its three return paths, and each of those paths also sets DialogResult to end the dialog.
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form39
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ' Set to "geriyukle" by Form4 before the dialog opens; the restore runs on Load either way.
    Public islem As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    ''' <summary>
    ''' Each backup table is filled by its adapter with the key "otomatik_yedek" and then read back
    ''' through a grid of this form, so the grid's row order after Sort and its row count decide
    ''' what is copied to Form4.
    ''' </summary>
    Friend WithEvents VerilerDataSet As Ekderspuantaj.verilerDataSet
    Friend WithEvents Yedek_rehberlik_kulupTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek_rehberlik_kulupTableAdapter
    Friend WithEvents Yedek_Sabit_HucrelerTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.Yedek_Sabit_HucrelerTableAdapter
    Friend WithEvents Yedek2_dgv6TableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv6TableAdapter
    Friend WithEvents Yedek2_isleme_kapali_satirlarTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_isleme_kapali_satirlarTableAdapter
    Friend WithEvents Yedek2_dgv7TableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv7TableAdapter
    Friend WithEvents Yedek2_ana_tabloTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_ana_tabloTableAdapter
    Friend WithEvents Yedek2_bilgiTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_bilgiTableAdapter
    Friend WithEvents Yedek2_tatilTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_tatilTableAdapter
    Friend WithEvents Yedek2_bilgiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Yedek2_isleme_kapali_satirlarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Yedek2_tatilDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Renk_HS is compared with Form4 cell colors using Color equality, and a named Color such as
    ''' Color.Red never equals a FromArgb color even with the same ARGB values; the other colors
    ''' here paint restored cells.
    ''' </summary>
    Dim Renk_Sabit As Color = Color.FromArgb(255, 201, 14)
    Dim Renk_Devamsiz_Ozursuz As Color = Color.FromArgb(237, 28, 36)
    Dim Renk_Devamsiz_Yillik As Color = Color.FromArgb(0, 162, 232)
    Dim Renk_Devamsiz_Mazeret As Color = Color.FromArgb(181, 230, 29)
    Dim Renk_Devamsiz_Saglik As Color = Color.FromArgb(163, 73, 164)
    Dim Renk_Devamsiz_Ayliksiz As Color = Color.FromArgb(185, 122, 87)
    Dim Renk_Gri As Color = Color.FromArgb(224, 224, 224)
    Dim Renk_HS As Color = Color.FromArgb(239, 82, 82)

    ''' <summary>
    ''' Each restore saves the two Form4 button pictures into these streams and keeps their bytes in
    ''' Buton_Beyaz and Gorunmez, which become the values of the image column cells.
    ''' </summary>
    Dim Btn_Beyaz As New MemoryStream
    Dim Grnmz As New MemoryStream

    Dim Buton_Beyaz As Byte()
    Dim Gorunmez As Byte()

    ''' <summary>
    ''' Returns 1 on its early exits and at the end. The backup tables must describe a grid of the
    ''' shape rebuilt here, since the group ranges, header copies and saved styles all index rows
    ''' and columns of the new DataGridView5 directly.
    ''' </summary>
    Function geriyukle()

        Dim kontrol_imageColumn As New DataGridViewImageColumn()

        ' Held False for the whole rebuild; each of the three return paths sets it back to True.
        Form4.Otomatik_Hesaplama = False

        ' If either picture cannot be saved, for example when PictureBox1 or PictureBox3 has no
        ' image, the restore stops before touching any Form4 grid.
        Try
            Form4.PictureBox1.Image.Save(Btn_Beyaz, Form4.PictureBox1.Image.RawFormat)
            Form4.PictureBox3.Image.Save(Grnmz, Form4.PictureBox3.Image.RawFormat)
            Buton_Beyaz = Btn_Beyaz.ToArray()
            Gorunmez = Grnmz.ToArray()
        Catch ex As Exception
            MsgBox("Yenileme Butonlari Yuklenirken Hata Olustu")
            Form4.Otomatik_Hesaplama = True
            ExcelBekle.Visible = False
            Form4.ExcelBekle.Visible = False
            Me.DialogResult = DialogResult.OK
            Return 1
        End Try


        ' An empty bilgi result means no saved work exists, and the exit below leaves the Form4
        ' grids as they are, because clearing happens only after this check.
        Yedek2_bilgiTableAdapter.Otomatik_Bul(VerilerDataSet.yedek2_bilgi, "otomatik_yedek")


        If Me.Yedek2_bilgiDataGridView.Rows.Count = 0 Then
            MsgBox("         Daha Once Yaptiginiz Bir Calisma Bulunamadi. Yeni Bir Calismaya Baslayabilirsiniz.!", , "SONUC")
            Form4.Otomatik_Hesaplama = True
            ExcelBekle.Visible = False
            Form4.ExcelBekle.Visible = False
            Me.DialogResult = DialogResult.OK
            Return 1
        End If

        ' Refresh paints the wait label at once; the loops below let the UI catch up only through
        ' Application.DoEvents.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' DataGridView5 loses its columns too, because its column set is rebuilt below from
        ' Form4.Gun_Sayisi plus the image column.
        Form4.DataGridView3.Rows.Clear()
        Form4.DataGridView4.Rows.Clear()
        Form4.DataGridView5.Rows.Clear()
        Form4.DataGridView5.Columns.Clear()
        Form4.DataGridView6.Rows.Clear()
        Form4.DataGridView7.Rows.Clear()

        Dim veri_1 As String
        Dim veri As String
        Dim kontrol_1 As Integer
        Dim kolon_1 As Integer

        veri = "otomatik_yedek"

        ' The saved date range comes from cells 2 and 3 of the current row of the bilgi grid.
        Form4.DateTimePicker1.Value = Me.Yedek2_bilgiDataGridView.CurrentRow.Cells(2).Value
        Form4.DateTimePicker2.Value = Me.Yedek2_bilgiDataGridView.CurrentRow.Cells(3).Value

        Yedek2_tatilTableAdapter.Yedek_Bul(VerilerDataSet.yedek2_tatil, veri)

        ' Only the first saved holiday row is used: its cell k+1 goes to row 1, column k of
        ' DataGridView1, so cell 0 is skipped, a DBNull becomes an empty string, and DataGridView1
        ' must already have a second row; with 31 columns, cells 1 to 31 are copied.
        If Me.Yedek2_tatilDataGridView.Rows.Count > 0 Then
            For kolon_1 = 0 To Form4.DataGridView1.Columns.Count - 1
                Application.DoEvents()

                If IsDBNull(Me.Yedek2_tatilDataGridView.Rows(0).Cells(kolon_1 + 1).Value) = True Then
                    veri_1 = ""
                Else
                    veri_1 = Me.Yedek2_tatilDataGridView.Rows(0).Cells(kolon_1 + 1).Value
                End If

                Form4.DataGridView1.Rows(1).Cells(kolon_1).Value = veri_1
            Next
        End If


        ' Cells 4 and 5 of the same bilgi row restore the teacher count and type.
        Form4.Ogretmen_Sayisi = Me.Yedek2_bilgiDataGridView.CurrentRow.Cells(4).Value
        Form4.Ogretmenin_Turu = Me.Yedek2_bilgiDataGridView.CurrentRow.Cells(5).Value

        Yedek2_dgv6TableAdapter.Yedek_bul(VerilerDataSet.yedek2_dgv6, veri)

        ' Rows are ordered by column 15 before copying, and cells 1 to 14 of each become the 14
        ' values of a new DataGridView6 row; cell 0 is not copied.
        Yedek2_dgv6DataGridView.Sort(Yedek2_dgv6DataGridView.Columns(15), System.ComponentModel.ListSortDirection.Ascending)

        For kontrol_1 = 0 To Yedek2_dgv6DataGridView.Rows.Count - 1
            Form4.DataGridView6.Rows.Add(Yedek2_dgv6DataGridView.Rows(kontrol_1).Cells(1).Value, Yedek2_dgv6DataGridView.Rows(kontrol_1).Cells(2).Value, Yedek2_dgv6DataGridView.Rows(kontrol_1).Cells(3).Value, Yedek2_dgv6DataGridView.Rows(kontrol_1).Cells(4).Value, Yedek2_dgv6DataGridView.Rows(kontrol_1).Cells(5).Value, Yedek2_dgv6DataGridView.Rows(kontrol_1).Cells(6).Value, Yedek2_dgv6DataGridView.Rows(kontrol_1).Cells(7).Value, Yedek2_dgv6DataGridView.Rows(kontrol_1).Cells(8).Value, Yedek2_dgv6DataGridView.Rows(kontrol_1).Cells(9).Value, Yedek2_dgv6DataGridView.Rows(kontrol_1).Cells(10).Value, Yedek2_dgv6DataGridView.Rows(kontrol_1).Cells(11).Value, Yedek2_dgv6DataGridView.Rows(kontrol_1).Cells(12).Value, Yedek2_dgv6DataGridView.Rows(kontrol_1).Cells(13).Value, Yedek2_dgv6DataGridView.Rows(kontrol_1).Cells(14).Value)
        Next

        Yedek2_dgv7TableAdapter.Yedek_Bul(VerilerDataSet.yedek2_dgv7, veri)

        ' Sorted by column 3, each row gives a start and end row index (cells 1 and 2) that later
        ' mark one group of DataGridView5 rows.
        Yedek2_dgv7DataGridView.Sort(Yedek2_dgv7DataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)

        For kontrol_1 = 0 To Yedek2_dgv7DataGridView.Rows.Count - 1
            Application.DoEvents()
            Form4.DataGridView7.Rows.Add(Yedek2_dgv7DataGridView.Rows(kontrol_1).Cells(1).Value, Yedek2_dgv7DataGridView.Rows(kontrol_1).Cells(2).Value)
        Next

        ' The grids stay hidden while they are rebuilt and restyled, and are shown again only near
        ' the end.
        Form4.DataGridView5.Visible = False
        Form4.DataGridView4.Visible = False
        Form4.DataGridView3.Visible = False

        Form4.DataGridView2.Visible = False
        Form4.DataGridView1.Visible = False

        ' Layout for Gun_Sayisi = 30: DataGridView3 has 30 day columns; DataGridView4 has 35, with
        ' name, branch and items at 0 to 2, days at 3 to 32, TOP. at 33 and Islem at 34;
        ' DataGridView5 gets 34 text columns plus the image column added below, so the same 35
        ' positions.
        Form4.DataGridView3.ColumnCount = Form4.Gun_Sayisi
        Form4.DataGridView3.Rows.Add(1)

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

        Form4.DataGridView5.ColumnCount = Form4.Gun_Sayisi + 4
        Form4.DataGridView5.Columns(0).Width = 100
        Form4.DataGridView5.Columns(1).Width = 75
        Form4.DataGridView5.Columns(2).Width = 155
        Form4.DataGridView5.Columns(Form4.DataGridView5.Columns.Count - 1).Width = 40

        Form4.DataGridView5.Columns.Add(kontrol_imageColumn)
        Form4.DataGridView5.Columns(Form4.DataGridView5.Columns.Count - 1).Width = 65

        Form4.DataGridView5.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        Form4.DataGridView5.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        Form4.DataGridView5.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

        ' Each day column is 22 pixels wide, so for 30 days the widths are 663, 1116 and 1116; 456
        ' is the 435 pixels of the five fixed columns plus 21.
        Form4.DataGridView3.Width = (Form4.Gun_Sayisi * 22) + 3
        Form4.DataGridView4.Width = (Form4.Gun_Sayisi * 22) + 456
        Form4.DataGridView5.Width = (Form4.Gun_Sayisi * 22) + 456

        ' Called after the date pickers are set and before the day headers are copied from
        ' DataGridView1 and DataGridView2 below.
        Form4.Gecerli_Tarih_Gorseli()

        ' The name, branch, items, total and image columns are read-only, so only day cells stay
        ' editable unless a whole row is locked later.
        Form4.DataGridView5.Columns(0).ReadOnly = True
        Form4.DataGridView5.Columns(1).ReadOnly = True
        Form4.DataGridView5.Columns(2).ReadOnly = True
        Form4.DataGridView5.Columns(Form4.DataGridView5.Columns.Count - 1).ReadOnly = True
        Form4.DataGridView5.Columns(Form4.DataGridView5.Columns.Count - 2).ReadOnly = True

        Yedek2_ana_tabloTableAdapter.Yedek_Bul(VerilerDataSet.yedek2_ana_tablo, veri)
        ' Sorting by column 50 fixes the row order, so row r of the sorted backup becomes row r of
        ' DataGridView5, and the saved row indices below depend on that order.
        Yedek2_ana_tabloDataGridView.Sort(Yedek2_ana_tabloDataGridView.Columns(50), System.ComponentModel.ListSortDirection.Ascending)

        Form4.DataGridView5.Rows.Add(Me.Yedek2_ana_tabloDataGridView.Rows.Count)

        ' Groups alternate gray and white: the first keeps the gray default from
        ' RowsDefaultCellStyle, the second is painted white, the third is gray again. With ranges
        ' 0-2 and 3-5, rows 0 and 3 get the Buton_Beyaz image, rows 1, 2, 4 and 5 get Gorunmez,
        ' and rows 3 to 5 are white.
        Dim sec_boya As Color = Renk_Gri
        Dim varolan_buton As Integer = Form4.DataGridView5.Columns.Count - 1

        Form4.DataGridView5.RowsDefaultCellStyle.BackColor = Renk_Gri

        Dim baslangic As Integer
        Dim bitis As Integer
        Dim t As Integer

        For kontrol_1 = 0 To Form4.DataGridView7.Rows.Count - 1
            baslangic = Form4.DataGridView7.Rows(kontrol_1).Cells(0).Value
            bitis = Form4.DataGridView7.Rows(kontrol_1).Cells(1).Value

            ' Start and end are inclusive DataGridView5 row indices and must lie within the grid;
            ' a start above the end makes the loop run zero times.
            For t = baslangic To bitis
                Application.DoEvents()
                If sec_boya <> Renk_Gri Then
                    Form4.DataGridView5.Rows(t).DefaultCellStyle.BackColor = sec_boya

                End If

                If t = baslangic Then
                    Form4.DataGridView5.Rows(t).Cells(varolan_buton).Value = Buton_Beyaz
                Else
                    Form4.DataGridView5.Rows(t).Cells(varolan_buton).Value = Gorunmez
                End If

            Next

            If sec_boya = Renk_Gri Then
                sec_boya = Color.White
            Else
                sec_boya = Renk_Gri
            End If
        Next

        Dim kontrol_satir As Integer


        ' For each day k, DataGridView3 column k and DataGridView4/5 column k+3 get the 22-pixel
        ' width, and the header values come from row 0 of DataGridView2 and DataGridView1.
        For kolon_1 = 0 To Form4.Gun_Sayisi - 1
            Application.DoEvents()
            Form4.DataGridView3.Columns(kolon_1).Width = 22
            Form4.DataGridView4.Columns(kolon_1 + 3).Width = 22
            Form4.DataGridView5.Columns(kolon_1 + 3).Width = 22

            Form4.DataGridView3.Rows(0).Cells(kolon_1).Value = Form4.DataGridView2.Rows(0).Cells(kolon_1).Value
            Form4.DataGridView4.Rows(0).Cells(kolon_1 + 3).Value = Form4.DataGridView1.Rows(0).Cells(kolon_1).Value

            ' A day whose DataGridView2 header has the Renk_HS background gets that color in both
            ' headers and in every DataGridView5 row of that day's column.
            If Form4.DataGridView2.Rows(0).Cells(kolon_1).Style.BackColor = Renk_HS Then
                Form4.DataGridView3.Rows(0).Cells(kolon_1).Style.BackColor = Renk_HS
                Form4.DataGridView4.Rows(0).Cells(kolon_1 + 3).Style.BackColor = Renk_HS

                For kontrol_satir = 0 To Form4.DataGridView5.Rows.Count - 1 '              ekstra srerli tatil
                    Form4.DataGridView5.Rows(kontrol_satir).Cells(kolon_1 + 3).Style.BackColor = Renk_HS
                Next
            End If
        Next

        ' Here kolon_1 runs over rows and kontrol_satir over columns; every column except the last
        ' (image) one takes backup cell c+1, so for 30 days backup cells 1 to 34 fill columns 0 to
        ' 33.
        For kolon_1 = 0 To Form4.DataGridView5.Rows.Count - 1
            For kontrol_satir = 0 To Form4.DataGridView5.Columns.Count - 2
                Application.DoEvents()
                Form4.DataGridView5.Rows(kolon_1).Cells(kontrol_satir).Value = Yedek2_ana_tabloDataGridView.Rows(kolon_1).Cells(kontrol_satir + 1).Value
            Next
        Next


        ' Each saved pair in cells 1 and 2 is a row and column index into DataGridView5 whose text
        ' turns red; both must lie within the rebuilt grid.
        Yedek_rehberlik_kulupTableAdapter.Ture_Gore_Bul(VerilerDataSet.yedek_rehberlik_kulup, veri)

        If Me.Yedek_rehberlik_kulupDataGridView.Rows.Count > 0 Then

            Dim rehber_1, rehber_2 As Integer

            For kolon_1 = 0 To Me.Yedek_rehberlik_kulupDataGridView.Rows.Count - 1
                Application.DoEvents()

                rehber_1 = Me.Yedek_rehberlik_kulupDataGridView.Rows(kolon_1).Cells(1).Value
                rehber_2 = Me.Yedek_rehberlik_kulupDataGridView.Rows(kolon_1).Cells(2).Value

                Form4.DataGridView5.Rows(rehber_1).Cells(rehber_2).Style.ForeColor = Color.Red

            Next
        End If


        Yedek_Sabit_HucrelerTableAdapter.Yedege_Gore_Bul(VerilerDataSet.Yedek_Sabit_Hucreler, veri)

        If Me.Yedek_Sabit_HucrelerDataGridView.Rows.Count > 0 Then

            Dim sabit_satir, sabit_kolon, sabit_kontrol As Integer

            ' Cell 3 selects the style: 0 gives the Renk_Sabit background without a tooltip, 1 to
            ' 5 each give their own color and tooltip, and any other value leaves the cell
            ' unchanged. For example, a saved row (4, 10, 2) colors row 4, column 10 with
            ' Renk_Devamsiz_Saglik and the SAGLIK IZNI tooltip.
            For kolon_1 = 0 To Me.Yedek_Sabit_HucrelerDataGridView.Rows.Count - 1
                Application.DoEvents()

                sabit_satir = Me.Yedek_Sabit_HucrelerDataGridView.Rows(kolon_1).Cells(1).Value
                sabit_kolon = Me.Yedek_Sabit_HucrelerDataGridView.Rows(kolon_1).Cells(2).Value
                sabit_kontrol = Me.Yedek_Sabit_HucrelerDataGridView.Rows(kolon_1).Cells(3).Value

                If sabit_kontrol = 0 Then
                    Form4.DataGridView5.Rows(sabit_satir).Cells(sabit_kolon).Style.BackColor = Renk_Sabit
                End If
                If sabit_kontrol = 1 Then
                    Form4.DataGridView5.Rows(sabit_satir).Cells(sabit_kolon).Style.BackColor = Renk_Devamsiz_Ayliksiz
                    Form4.DataGridView5.Rows(sabit_satir).Cells(sabit_kolon).ToolTipText = "AYLIKSIZ IZIN"
                End If

                If sabit_kontrol = 2 Then
                    Form4.DataGridView5.Rows(sabit_satir).Cells(sabit_kolon).Style.BackColor = Renk_Devamsiz_Saglik
                    Form4.DataGridView5.Rows(sabit_satir).Cells(sabit_kolon).ToolTipText = "SAGLIK IZNI"
                End If

                If sabit_kontrol = 3 Then
                    Form4.DataGridView5.Rows(sabit_satir).Cells(sabit_kolon).Style.BackColor = Renk_Devamsiz_Mazeret
                    Form4.DataGridView5.Rows(sabit_satir).Cells(sabit_kolon).ToolTipText = "MAZERET IZNI"
                End If

                If sabit_kontrol = 4 Then
                    Form4.DataGridView5.Rows(sabit_satir).Cells(sabit_kolon).Style.BackColor = Renk_Devamsiz_Yillik
                    Form4.DataGridView5.Rows(sabit_satir).Cells(sabit_kolon).ToolTipText = "YILLIK IZIN"
                End If

                If sabit_kontrol = 5 Then
                    Form4.DataGridView5.Rows(sabit_satir).Cells(sabit_kolon).Style.BackColor = Renk_Devamsiz_Ozursuz
                    Form4.DataGridView5.Rows(sabit_satir).Cells(sabit_kolon).ToolTipText = "OZURSUZ IZIN"
                End If
            Next
        End If

        ' Cell 1 of each saved row is a DataGridView5 row index, and that whole row is made
        ' read-only.
        Yedek2_isleme_kapali_satirlarTableAdapter.Bul(VerilerDataSet.yedek2_isleme_kapali_satirlar, veri)

        If Me.Yedek2_isleme_kapali_satirlarDataGridView.Rows.Count > 0 Then

            Dim kapali_satir As Integer

            For kolon_1 = 0 To Me.Yedek2_isleme_kapali_satirlarDataGridView.Rows.Count - 1
                Application.DoEvents()

                kapali_satir = Me.Yedek2_isleme_kapali_satirlarDataGridView.Rows(kolon_1).Cells(1).Value
                Form4.DataGridView5.Rows(kapali_satir).ReadOnly = True
            Next
        End If

        Form4.DataGridView5.Visible = True
        Form4.DataGridView4.Visible = True
        Form4.DataGridView3.Visible = True

        Form4.DataGridView2.Visible = True
        Form4.DataGridView1.Visible = True
        ExcelBekle.Visible = False

        Form4.Otomatik_Hesaplama = True

        ' Column Gun_Sayisi + 4 is the image column and the last DataGridView4 column is Islem;
        ' hiding them shrinks both grids by their 65 pixels, so for 30 days each goes from 1116 to
        ' 1051.
        Form4.DataGridView5.Columns(Form4.Gun_Sayisi + 4).Visible = False
        Form4.DataGridView4.Columns(Form4.DataGridView4.Columns.Count - 1).Visible = False
        Form4.DataGridView5.Width = (Form4.Gun_Sayisi * 22) + 391
        Form4.DataGridView4.Width = (Form4.Gun_Sayisi * 22) + 391

        Me.DialogResult = DialogResult.OK
        Form4.ExcelBekle.Visible = False
        Return 1

    End Function

    ''' <summary>
    ''' The restore runs once the form is shown and ends the dialog through DialogResult on every
    ''' path; Form4 disposes it once the dialog has returned (under Mono a Close made while the
    ''' modal Form4 is still the active form is dropped and ShowDialog never returns).
    ''' </summary>
    Private Sub Form39_Load(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' The returned value is not used here.
        geriyukle()
    End Sub

End Class
