<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form18
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form18))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.VeriyoluTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.OpenFD2 = New System.Windows.Forms.OpenFileDialog()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.VerilerDataSet = New Ekderspuantaj.verilerDataSet()
        Me.Ek_ders_bilgileriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ek_ders_bilgileriTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.ek_ders_bilgileriTableAdapter()
        Me.TableAdapterManager = New Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager()
        Me.KurumTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.kurumTableAdapter()
        Me.OgretmenlerTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.ogretmenlerTableAdapter()
        Me.KurumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ek_ders_bilgileriDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ek_ders_bilgileriBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EskiVTDataSet = New Ekderspuantaj.EskiVTDataSet()
        Me.KurumDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudur_sabit_ekders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudury_sabit_ekders = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hesaplama_yontemi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudur_sabit_pt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudur_sabit_sl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudur_sabit_cr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudur_sabit_pr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudur_sabit_cm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudury_sabit_pt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudury_sabit_sl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudury_sabit_cr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudury_sabit_pr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudury_sabit_cm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudurby_sabit_pt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudurby_sabit_sl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudurby_sabit_cr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudurby_sabit_pr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudurby_sabit_cm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rehberlikci_sabit_pt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rehberlikci_sabit_sl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rehberlikci_sabit_cr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rehberlikci_sabit_pr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rehberlikci_sabit_cm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KurumBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kulup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.yuksek_lisans = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenlerBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Planlama_KalemleriDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Planlama_KalemleriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Planlama_KalemleriBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Planlama_KalemleriTableAdapter1 = New Ekderspuantaj.verilerDataSetTableAdapters.Planlama_KalemleriTableAdapter()
        Me.Ders_programlariDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ders_programlariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ders_programlari_detayDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ders_programlari_detayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dyk_programlariDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dyk_programlariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dyk_programlari_detayDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dyk_programlari_detayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ders_programlariBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ders_programlariTableAdapter1 = New Ekderspuantaj.verilerDataSetTableAdapters.ders_programlariTableAdapter()
        Me.Ders_programlari_detayBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ders_programlari_detayTableAdapter1 = New Ekderspuantaj.verilerDataSetTableAdapters.ders_programlari_detayTableAdapter()
        Me.Dyk_programlariBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dyk_programlariTableAdapter1 = New Ekderspuantaj.verilerDataSetTableAdapters.dyk_programlariTableAdapter()
        Me.Dyk_programlari_detayBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dyk_programlari_detayTableAdapter1 = New Ekderspuantaj.verilerDataSetTableAdapters.dyk_programlari_detayTableAdapter()
        Me.Yedek2_ana_tabloDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yedek2_ana_tabloBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_bilgiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yedek2_bilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_dgv6DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yedek2_dgv6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_dgv7DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yedek2_dgv7BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_isleme_kapali_satirlarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn127 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yedek2_isleme_kapali_satirlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_tatilDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn129 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn130 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn132 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn133 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn134 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn135 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn136 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn137 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn138 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn139 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn140 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn141 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn145 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn147 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn148 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn149 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn150 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn151 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn152 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn153 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn154 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn155 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn156 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn157 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn158 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn159 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn160 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn161 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn162 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn163 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn164 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn165 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn166 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn167 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn168 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn169 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn170 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn171 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn172 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn173 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yedek2_tatilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_ana_tabloBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_ana_tabloTableAdapter1 = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_ana_tabloTableAdapter()
        Me.Yedek2_bilgiBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_bilgiTableAdapter1 = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_bilgiTableAdapter()
        Me.Yedek2_dgv6BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_dgv6TableAdapter1 = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv6TableAdapter()
        Me.Yedek2_dgv7BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_dgv7TableAdapter1 = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv7TableAdapter()
        Me.Yedek2_isleme_kapali_satirlarBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_isleme_kapali_satirlarTableAdapter1 = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_isleme_kapali_satirlarTableAdapter()
        Me.Yedek2_tatilBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_tatilTableAdapter1 = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_tatilTableAdapter()
        Me.DevamsizlikDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn174 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn175 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn176 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn177 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn178 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn179 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn180 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DevamsizlikBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Devamsizlik_detayDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn181 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn182 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn183 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn184 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn185 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Devamsizlik_detayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DevamsizlikBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DevamsizlikTableAdapter1 = New Ekderspuantaj.verilerDataSetTableAdapters.devamsizlikTableAdapter()
        Me.Devamsizlik_detayBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Devamsizlik_detayTableAdapter1 = New Ekderspuantaj.verilerDataSetTableAdapters.devamsizlik_detayTableAdapter()
        Me.Acik_lise_programiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn186 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn187 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn188 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Acik_lise_programiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Acik_lise_programi_detayDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn189 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn190 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn191 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn192 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn193 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn194 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn195 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn196 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn197 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Acik_lise_programi_detayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ek_ders_bilgileriTableAdapter1 = New Ekderspuantaj.EskiVTDataSetTableAdapters.ek_ders_bilgileriTableAdapter()
        Me.TableAdapterManager1 = New Ekderspuantaj.EskiVTDataSetTableAdapters.TableAdapterManager()
        Me.KurumTableAdapter1 = New Ekderspuantaj.EskiVTDataSetTableAdapters.kurumTableAdapter()
        Me.OgretmenlerTableAdapter1 = New Ekderspuantaj.EskiVTDataSetTableAdapters.ogretmenlerTableAdapter()
        Me.Planlama_KalemleriTableAdapter = New Ekderspuantaj.EskiVTDataSetTableAdapters.Planlama_KalemleriTableAdapter()
        Me.Ders_programlariTableAdapter = New Ekderspuantaj.EskiVTDataSetTableAdapters.ders_programlariTableAdapter()
        Me.Ders_programlari_detayTableAdapter = New Ekderspuantaj.EskiVTDataSetTableAdapters.ders_programlari_detayTableAdapter()
        Me.Dyk_programlariTableAdapter = New Ekderspuantaj.EskiVTDataSetTableAdapters.dyk_programlariTableAdapter()
        Me.Dyk_programlari_detayTableAdapter = New Ekderspuantaj.EskiVTDataSetTableAdapters.dyk_programlari_detayTableAdapter()
        Me.Yedek2_ana_tabloTableAdapter = New Ekderspuantaj.EskiVTDataSetTableAdapters.yedek2_ana_tabloTableAdapter()
        Me.Yedek2_bilgiTableAdapter = New Ekderspuantaj.EskiVTDataSetTableAdapters.yedek2_bilgiTableAdapter()
        Me.Yedek2_dgv6TableAdapter = New Ekderspuantaj.EskiVTDataSetTableAdapters.yedek2_dgv6TableAdapter()
        Me.Yedek2_dgv7TableAdapter = New Ekderspuantaj.EskiVTDataSetTableAdapters.yedek2_dgv7TableAdapter()
        Me.Yedek2_isleme_kapali_satirlarTableAdapter = New Ekderspuantaj.EskiVTDataSetTableAdapters.yedek2_isleme_kapali_satirlarTableAdapter()
        Me.Yedek2_tatilTableAdapter = New Ekderspuantaj.EskiVTDataSetTableAdapters.yedek2_tatilTableAdapter()
        Me.DevamsizlikTableAdapter = New Ekderspuantaj.EskiVTDataSetTableAdapters.devamsizlikTableAdapter()
        Me.Devamsizlik_detayTableAdapter = New Ekderspuantaj.EskiVTDataSetTableAdapters.devamsizlik_detayTableAdapter()
        Me.Acik_lise_programiTableAdapter = New Ekderspuantaj.EskiVTDataSetTableAdapters.acik_lise_programiTableAdapter()
        Me.Acik_lise_programi_detayTableAdapter = New Ekderspuantaj.EskiVTDataSetTableAdapters.acik_lise_programi_detayTableAdapter()
        Me.Acik_lise_programiBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Acik_lise_programiTableAdapter1 = New Ekderspuantaj.verilerDataSetTableAdapters.acik_lise_programiTableAdapter()
        Me.Acik_lise_programi_detayBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Acik_lise_programi_detayTableAdapter1 = New Ekderspuantaj.verilerDataSetTableAdapters.acik_lise_programi_detayTableAdapter()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ek_ders_bilgileriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ek_ders_bilgileriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ek_ders_bilgileriBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EskiVTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Planlama_KalemleriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Planlama_KalemleriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Planlama_KalemleriBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ders_programlariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ders_programlariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ders_programlari_detayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ders_programlari_detayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dyk_programlariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dyk_programlariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dyk_programlari_detayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dyk_programlari_detayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ders_programlariBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ders_programlari_detayBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dyk_programlariBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dyk_programlari_detayBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_ana_tabloDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_ana_tabloBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_bilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_bilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_dgv6DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_dgv6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_dgv7DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_dgv7BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_isleme_kapali_satirlarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_isleme_kapali_satirlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_tatilDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_tatilBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_ana_tabloBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_bilgiBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_dgv6BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_dgv7BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_isleme_kapali_satirlarBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_tatilBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DevamsizlikDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DevamsizlikBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Devamsizlik_detayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Devamsizlik_detayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DevamsizlikBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Devamsizlik_detayBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Acik_lise_programiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Acik_lise_programiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Acik_lise_programi_detayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Acik_lise_programi_detayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Acik_lise_programiBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Acik_lise_programi_detayBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(266, 250)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(16, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(317, 494)
        Me.Panel1.TabIndex = 1
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button7.Image = My.Resources.Resources.video
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(86, 326)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(142, 32)
        Me.Button7.TabIndex = 9
        Me.Button7.Text = "        Videolu Yardim"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(109, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "A C I K L A M A"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(339, 11)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(575, 23)
        Me.Label10.TabIndex = 221
        Me.Label10.Text = "Eski Versiyonunuzun Veritabanini (veriler.MDB) Bulun"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button9)
        Me.Panel4.Controls.Add(Me.VeriyoluTextBox)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Location = New System.Drawing.Point(339, 35)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(575, 95)
        Me.Panel4.TabIndex = 220
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button9.Image = My.Resources.Resources.asagi1
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(198, 50)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(177, 36)
        Me.Button9.TabIndex = 218
        Me.Button9.Text = "BILGILERI CEK"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'VeriyoluTextBox
        '
        Me.VeriyoluTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VeriyoluTextBox.Location = New System.Drawing.Point(41, 22)
        Me.VeriyoluTextBox.MaxLength = 255
        Me.VeriyoluTextBox.Name = "VeriyoluTextBox"
        Me.VeriyoluTextBox.Size = New System.Drawing.Size(409, 20)
        Me.VeriyoluTextBox.TabIndex = 217
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.gozat2
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(456, 20)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 216
        Me.Button3.Text = "       Gozat"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'OpenFD2
        '
        Me.OpenFD2.FileName = "OpenFileDialog1"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(339, 145)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(575, 23)
        Me.Label2.TabIndex = 223
        Me.Label2.Text = "Eski Versiyonunuzda Bulunan Ogretmen Bilgileri"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.DataGridView1)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Location = New System.Drawing.Point(339, 169)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(575, 336)
        Me.Panel2.TabIndex = 222
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.Location = New System.Drawing.Point(6, 26)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(560, 222)
        Me.DataGridView1.TabIndex = 219
        '
        'Column1
        '
        Me.Column1.HeaderText = "OGRETMEN"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 140
        '
        'Column2
        '
        Me.Column2.HeaderText = "BRANSI"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.HeaderText = "T.C. NO"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.HeaderText = "NOBETI"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.HeaderText = "YUKSEK LIS."
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = My.Resources.Resources.aktar
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(107, 277)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(359, 40)
        Me.Button1.TabIndex = 218
        Me.Button1.Text = "CEKILEN BILGILERI YENI VERSIYONA AKTAR"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'VerilerDataSet
        '
        Me.VerilerDataSet.DataSetName = "verilerDataSet"
        Me.VerilerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ek_ders_bilgileriBindingSource
        '
        Me.Ek_ders_bilgileriBindingSource.DataMember = "ek_ders_bilgileri"
        Me.Ek_ders_bilgileriBindingSource.DataSource = Me.VerilerDataSet
        '
        'Ek_ders_bilgileriTableAdapter
        '
        Me.Ek_ders_bilgileriTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.acik_lise_programi_detayTableAdapter = Nothing
        Me.TableAdapterManager.acik_lise_programiTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ders_programlari_detayTableAdapter = Nothing
        Me.TableAdapterManager.ders_programlariTableAdapter = Nothing
        Me.TableAdapterManager.devamsizlik_detayTableAdapter = Nothing
        Me.TableAdapterManager.devamsizlikTableAdapter = Nothing
        Me.TableAdapterManager.dyk_programlari_detayTableAdapter = Nothing
        Me.TableAdapterManager.dyk_programlariTableAdapter = Nothing
        Me.TableAdapterManager.egzersiz_programi_detayTableAdapter = Nothing
        Me.TableAdapterManager.egzersiz_programiTableAdapter = Nothing
        Me.TableAdapterManager.ek_ders_bilgileriTableAdapter = Me.Ek_ders_bilgileriTableAdapter
        Me.TableAdapterManager.kurulum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.kurumTableAdapter = Me.KurumTableAdapter
        Me.TableAdapterManager.ogretmenlerTableAdapter = Me.OgretmenlerTableAdapter
        Me.TableAdapterManager.Planlama_KalemleriTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.yedek_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.yedek_dagilimTableAdapter = Nothing
        Me.TableAdapterManager.yedek_rehberlik_kulupTableAdapter = Nothing
        Me.TableAdapterManager.Yedek_Sabit_HucrelerTableAdapter = Nothing
        Me.TableAdapterManager.yedek2_ana_tabloTableAdapter = Nothing
        Me.TableAdapterManager.yedek2_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.yedek2_dgv6TableAdapter = Nothing
        Me.TableAdapterManager.yedek2_dgv7TableAdapter = Nothing
        Me.TableAdapterManager.yedek2_isleme_kapali_satirlarTableAdapter = Nothing
        Me.TableAdapterManager.yedek2_tatilTableAdapter = Nothing
        '
        'KurumTableAdapter
        '
        Me.KurumTableAdapter.ClearBeforeFill = True
        '
        'OgretmenlerTableAdapter
        '
        Me.OgretmenlerTableAdapter.ClearBeforeFill = True
        '
        'KurumBindingSource
        '
        Me.KurumBindingSource.DataMember = "kurum"
        Me.KurumBindingSource.DataSource = Me.VerilerDataSet
        '
        'OgretmenlerBindingSource
        '
        Me.OgretmenlerBindingSource.DataMember = "ogretmenler"
        Me.OgretmenlerBindingSource.DataSource = Me.VerilerDataSet
        '
        'Ek_ders_bilgileriDataGridView
        '
        Me.Ek_ders_bilgileriDataGridView.AllowUserToAddRows = False
        Me.Ek_ders_bilgileriDataGridView.AutoGenerateColumns = False
        Me.Ek_ders_bilgileriDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ek_ders_bilgileriDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.Ek_ders_bilgileriDataGridView.DataSource = Me.Ek_ders_bilgileriBindingSource1
        Me.Ek_ders_bilgileriDataGridView.Location = New System.Drawing.Point(986, 35)
        Me.Ek_ders_bilgileriDataGridView.Name = "Ek_ders_bilgileriDataGridView"
        Me.Ek_ders_bilgileriDataGridView.Size = New System.Drawing.Size(354, 43)
        Me.Ek_ders_bilgileriDataGridView.TabIndex = 223
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ek_ders_kodu"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ek_ders_kodu"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ek_ders_adi"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ek_ders_adi"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'Ek_ders_bilgileriBindingSource1
        '
        Me.Ek_ders_bilgileriBindingSource1.DataMember = "ek_ders_bilgileri"
        Me.Ek_ders_bilgileriBindingSource1.DataSource = Me.EskiVTDataSet
        '
        'EskiVTDataSet
        '
        Me.EskiVTDataSet.DataSetName = "EskiVTDataSet"
        Me.EskiVTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KurumDataGridView
        '
        Me.KurumDataGridView.AllowUserToAddRows = False
        Me.KurumDataGridView.AutoGenerateColumns = False
        Me.KurumDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KurumDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.mudur_sabit_ekders, Me.mudury_sabit_ekders, Me.hesaplama_yontemi, Me.mudur_sabit_pt, Me.mudur_sabit_sl, Me.mudur_sabit_cr, Me.mudur_sabit_pr, Me.mudur_sabit_cm, Me.mudury_sabit_pt, Me.mudury_sabit_sl, Me.mudury_sabit_cr, Me.mudury_sabit_pr, Me.mudury_sabit_cm, Me.mudurby_sabit_pt, Me.mudurby_sabit_sl, Me.mudurby_sabit_cr, Me.mudurby_sabit_pr, Me.mudurby_sabit_cm, Me.rehberlikci_sabit_pt, Me.rehberlikci_sabit_sl, Me.rehberlikci_sabit_cr, Me.rehberlikci_sabit_pr, Me.rehberlikci_sabit_cm})
        Me.KurumDataGridView.DataSource = Me.KurumBindingSource1
        Me.KurumDataGridView.Location = New System.Drawing.Point(986, 84)
        Me.KurumDataGridView.Name = "KurumDataGridView"
        Me.KurumDataGridView.Size = New System.Drawing.Size(354, 46)
        Me.KurumDataGridView.TabIndex = 223
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "kurum_adi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "kurum_adi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "il_ilce"
        Me.DataGridViewTextBoxColumn5.HeaderText = "il_ilce"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "duzenleyen_ad"
        Me.DataGridViewTextBoxColumn6.HeaderText = "duzenleyen_ad"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "duzenleyen_unvan"
        Me.DataGridViewTextBoxColumn7.HeaderText = "duzenleyen_unvan"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "onaylayan_ad"
        Me.DataGridViewTextBoxColumn8.HeaderText = "onaylayan_ad"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "onaylayan_unvan"
        Me.DataGridViewTextBoxColumn9.HeaderText = "onaylayan_unvan"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "veriyolu"
        Me.DataGridViewTextBoxColumn10.HeaderText = "veriyolu"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'mudur_sabit_ekders
        '
        Me.mudur_sabit_ekders.DataPropertyName = "mudur_sabit_ekders"
        Me.mudur_sabit_ekders.HeaderText = "mudur_sabit_ekders"
        Me.mudur_sabit_ekders.Name = "mudur_sabit_ekders"
        '
        'mudury_sabit_ekders
        '
        Me.mudury_sabit_ekders.DataPropertyName = "mudury_sabit_ekders"
        Me.mudury_sabit_ekders.HeaderText = "mudury_sabit_ekders"
        Me.mudury_sabit_ekders.Name = "mudury_sabit_ekders"
        '
        'hesaplama_yontemi
        '
        Me.hesaplama_yontemi.DataPropertyName = "hesaplama_yontemi"
        Me.hesaplama_yontemi.HeaderText = "hesaplama_yontemi"
        Me.hesaplama_yontemi.Name = "hesaplama_yontemi"
        '
        'mudur_sabit_pt
        '
        Me.mudur_sabit_pt.DataPropertyName = "mudur_sabit_pt"
        Me.mudur_sabit_pt.HeaderText = "mudur_sabit_pt"
        Me.mudur_sabit_pt.Name = "mudur_sabit_pt"
        '
        'mudur_sabit_sl
        '
        Me.mudur_sabit_sl.DataPropertyName = "mudur_sabit_sl"
        Me.mudur_sabit_sl.HeaderText = "mudur_sabit_sl"
        Me.mudur_sabit_sl.Name = "mudur_sabit_sl"
        '
        'mudur_sabit_cr
        '
        Me.mudur_sabit_cr.DataPropertyName = "mudur_sabit_cr"
        Me.mudur_sabit_cr.HeaderText = "mudur_sabit_cr"
        Me.mudur_sabit_cr.Name = "mudur_sabit_cr"
        '
        'mudur_sabit_pr
        '
        Me.mudur_sabit_pr.DataPropertyName = "mudur_sabit_pr"
        Me.mudur_sabit_pr.HeaderText = "mudur_sabit_pr"
        Me.mudur_sabit_pr.Name = "mudur_sabit_pr"
        '
        'mudur_sabit_cm
        '
        Me.mudur_sabit_cm.DataPropertyName = "mudur_sabit_cm"
        Me.mudur_sabit_cm.HeaderText = "mudur_sabit_cm"
        Me.mudur_sabit_cm.Name = "mudur_sabit_cm"
        '
        'mudury_sabit_pt
        '
        Me.mudury_sabit_pt.DataPropertyName = "mudury_sabit_pt"
        Me.mudury_sabit_pt.HeaderText = "mudury_sabit_pt"
        Me.mudury_sabit_pt.Name = "mudury_sabit_pt"
        '
        'mudury_sabit_sl
        '
        Me.mudury_sabit_sl.DataPropertyName = "mudury_sabit_sl"
        Me.mudury_sabit_sl.HeaderText = "mudury_sabit_sl"
        Me.mudury_sabit_sl.Name = "mudury_sabit_sl"
        '
        'mudury_sabit_cr
        '
        Me.mudury_sabit_cr.DataPropertyName = "mudury_sabit_cr"
        Me.mudury_sabit_cr.HeaderText = "mudury_sabit_cr"
        Me.mudury_sabit_cr.Name = "mudury_sabit_cr"
        '
        'mudury_sabit_pr
        '
        Me.mudury_sabit_pr.DataPropertyName = "mudury_sabit_pr"
        Me.mudury_sabit_pr.HeaderText = "mudury_sabit_pr"
        Me.mudury_sabit_pr.Name = "mudury_sabit_pr"
        '
        'mudury_sabit_cm
        '
        Me.mudury_sabit_cm.DataPropertyName = "mudury_sabit_cm"
        Me.mudury_sabit_cm.HeaderText = "mudury_sabit_cm"
        Me.mudury_sabit_cm.Name = "mudury_sabit_cm"
        '
        'mudurby_sabit_pt
        '
        Me.mudurby_sabit_pt.DataPropertyName = "mudurby_sabit_pt"
        Me.mudurby_sabit_pt.HeaderText = "mudurby_sabit_pt"
        Me.mudurby_sabit_pt.Name = "mudurby_sabit_pt"
        '
        'mudurby_sabit_sl
        '
        Me.mudurby_sabit_sl.DataPropertyName = "mudurby_sabit_sl"
        Me.mudurby_sabit_sl.HeaderText = "mudurby_sabit_sl"
        Me.mudurby_sabit_sl.Name = "mudurby_sabit_sl"
        '
        'mudurby_sabit_cr
        '
        Me.mudurby_sabit_cr.DataPropertyName = "mudurby_sabit_cr"
        Me.mudurby_sabit_cr.HeaderText = "mudurby_sabit_cr"
        Me.mudurby_sabit_cr.Name = "mudurby_sabit_cr"
        '
        'mudurby_sabit_pr
        '
        Me.mudurby_sabit_pr.DataPropertyName = "mudurby_sabit_pr"
        Me.mudurby_sabit_pr.HeaderText = "mudurby_sabit_pr"
        Me.mudurby_sabit_pr.Name = "mudurby_sabit_pr"
        '
        'mudurby_sabit_cm
        '
        Me.mudurby_sabit_cm.DataPropertyName = "mudurby_sabit_cm"
        Me.mudurby_sabit_cm.HeaderText = "mudurby_sabit_cm"
        Me.mudurby_sabit_cm.Name = "mudurby_sabit_cm"
        '
        'rehberlikci_sabit_pt
        '
        Me.rehberlikci_sabit_pt.DataPropertyName = "rehberlikci_sabit_pt"
        Me.rehberlikci_sabit_pt.HeaderText = "rehberlikci_sabit_pt"
        Me.rehberlikci_sabit_pt.Name = "rehberlikci_sabit_pt"
        '
        'rehberlikci_sabit_sl
        '
        Me.rehberlikci_sabit_sl.DataPropertyName = "rehberlikci_sabit_sl"
        Me.rehberlikci_sabit_sl.HeaderText = "rehberlikci_sabit_sl"
        Me.rehberlikci_sabit_sl.Name = "rehberlikci_sabit_sl"
        '
        'rehberlikci_sabit_cr
        '
        Me.rehberlikci_sabit_cr.DataPropertyName = "rehberlikci_sabit_cr"
        Me.rehberlikci_sabit_cr.HeaderText = "rehberlikci_sabit_cr"
        Me.rehberlikci_sabit_cr.Name = "rehberlikci_sabit_cr"
        '
        'rehberlikci_sabit_pr
        '
        Me.rehberlikci_sabit_pr.DataPropertyName = "rehberlikci_sabit_pr"
        Me.rehberlikci_sabit_pr.HeaderText = "rehberlikci_sabit_pr"
        Me.rehberlikci_sabit_pr.Name = "rehberlikci_sabit_pr"
        '
        'rehberlikci_sabit_cm
        '
        Me.rehberlikci_sabit_cm.DataPropertyName = "rehberlikci_sabit_cm"
        Me.rehberlikci_sabit_cm.HeaderText = "rehberlikci_sabit_cm"
        Me.rehberlikci_sabit_cm.Name = "rehberlikci_sabit_cm"
        '
        'KurumBindingSource1
        '
        Me.KurumBindingSource1.DataMember = "kurum"
        Me.KurumBindingSource1.DataSource = Me.EskiVTDataSet
        '
        'OgretmenlerDataGridView
        '
        Me.OgretmenlerDataGridView.AllowUserToAddRows = False
        Me.OgretmenlerDataGridView.AutoGenerateColumns = False
        Me.OgretmenlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgretmenlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.kulup, Me.yuksek_lisans})
        Me.OgretmenlerDataGridView.DataSource = Me.OgretmenlerBindingSource1
        Me.OgretmenlerDataGridView.Location = New System.Drawing.Point(986, 145)
        Me.OgretmenlerDataGridView.Name = "OgretmenlerDataGridView"
        Me.OgretmenlerDataGridView.Size = New System.Drawing.Size(354, 53)
        Me.OgretmenlerDataGridView.TabIndex = 223
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn11.HeaderText = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "adi"
        Me.DataGridViewTextBoxColumn12.HeaderText = "adi"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "bransi"
        Me.DataGridViewTextBoxColumn13.HeaderText = "bransi"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "unvan_kodu"
        Me.DataGridViewTextBoxColumn14.HeaderText = "unvan_kodu"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "unvan_adi"
        Me.DataGridViewTextBoxColumn15.HeaderText = "unvan_adi"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "tc_no"
        Me.DataGridViewTextBoxColumn16.HeaderText = "tc_no"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "saymanlik_no"
        Me.DataGridViewTextBoxColumn17.HeaderText = "saymanlik_no"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "maas_karsiligi"
        Me.DataGridViewTextBoxColumn18.HeaderText = "maas_karsiligi"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "planlama"
        Me.DataGridViewTextBoxColumn19.HeaderText = "planlama"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "rehberlik"
        Me.DataGridViewTextBoxColumn20.HeaderText = "rehberlik"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "ders_ucretli"
        Me.DataGridViewTextBoxColumn21.HeaderText = "ders_ucretli"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'kulup
        '
        Me.kulup.DataPropertyName = "kulup"
        Me.kulup.HeaderText = "kulup"
        Me.kulup.Name = "kulup"
        '
        'yuksek_lisans
        '
        Me.yuksek_lisans.DataPropertyName = "yuksek_lisans"
        Me.yuksek_lisans.HeaderText = "yuksek_lisans"
        Me.yuksek_lisans.Name = "yuksek_lisans"
        '
        'OgretmenlerBindingSource1
        '
        Me.OgretmenlerBindingSource1.DataMember = "ogretmenler"
        Me.OgretmenlerBindingSource1.DataSource = Me.EskiVTDataSet
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(339, 222)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 428
        Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyiniz..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Planlama_KalemleriDataGridView
        '
        Me.Planlama_KalemleriDataGridView.AllowUserToAddRows = False
        Me.Planlama_KalemleriDataGridView.AutoGenerateColumns = False
        Me.Planlama_KalemleriDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Planlama_KalemleriDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23})
        Me.Planlama_KalemleriDataGridView.DataSource = Me.Planlama_KalemleriBindingSource
        Me.Planlama_KalemleriDataGridView.Location = New System.Drawing.Point(986, 204)
        Me.Planlama_KalemleriDataGridView.Name = "Planlama_KalemleriDataGridView"
        Me.Planlama_KalemleriDataGridView.Size = New System.Drawing.Size(354, 38)
        Me.Planlama_KalemleriDataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ek_ders_kodu"
        Me.DataGridViewTextBoxColumn22.HeaderText = "ek_ders_kodu"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "ek_ders_adi"
        Me.DataGridViewTextBoxColumn23.HeaderText = "ek_ders_adi"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'Planlama_KalemleriBindingSource
        '
        Me.Planlama_KalemleriBindingSource.DataMember = "Planlama_Kalemleri"
        Me.Planlama_KalemleriBindingSource.DataSource = Me.EskiVTDataSet
        '
        'Planlama_KalemleriBindingSource1
        '
        Me.Planlama_KalemleriBindingSource1.DataMember = "Planlama_Kalemleri"
        Me.Planlama_KalemleriBindingSource1.DataSource = Me.VerilerDataSet
        '
        'Planlama_KalemleriTableAdapter1
        '
        Me.Planlama_KalemleriTableAdapter1.ClearBeforeFill = True
        '
        'Ders_programlariDataGridView
        '
        Me.Ders_programlariDataGridView.AllowUserToAddRows = False
        Me.Ders_programlariDataGridView.AutoGenerateColumns = False
        Me.Ders_programlariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ders_programlariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26})
        Me.Ders_programlariDataGridView.DataSource = Me.Ders_programlariBindingSource
        Me.Ders_programlariDataGridView.Location = New System.Drawing.Point(986, 248)
        Me.Ders_programlariDataGridView.Name = "Ders_programlariDataGridView"
        Me.Ders_programlariDataGridView.Size = New System.Drawing.Size(354, 48)
        Me.Ders_programlariDataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "program_kodu"
        Me.DataGridViewTextBoxColumn24.HeaderText = "program_kodu"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "baslangic_tarihi"
        Me.DataGridViewTextBoxColumn25.HeaderText = "baslangic_tarihi"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "bitis_tarihi"
        Me.DataGridViewTextBoxColumn26.HeaderText = "bitis_tarihi"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'Ders_programlariBindingSource
        '
        Me.Ders_programlariBindingSource.DataMember = "ders_programlari"
        Me.Ders_programlariBindingSource.DataSource = Me.EskiVTDataSet
        '
        'Ders_programlari_detayDataGridView
        '
        Me.Ders_programlari_detayDataGridView.AllowUserToAddRows = False
        Me.Ders_programlari_detayDataGridView.AutoGenerateColumns = False
        Me.Ders_programlari_detayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ders_programlari_detayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36})
        Me.Ders_programlari_detayDataGridView.DataSource = Me.Ders_programlari_detayBindingSource
        Me.Ders_programlari_detayDataGridView.Location = New System.Drawing.Point(986, 302)
        Me.Ders_programlari_detayDataGridView.Name = "Ders_programlari_detayDataGridView"
        Me.Ders_programlari_detayDataGridView.Size = New System.Drawing.Size(354, 56)
        Me.Ders_programlari_detayDataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "program_kodu"
        Me.DataGridViewTextBoxColumn27.HeaderText = "program_kodu"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn28.HeaderText = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "pazartesi"
        Me.DataGridViewTextBoxColumn29.HeaderText = "pazartesi"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "sali"
        Me.DataGridViewTextBoxColumn30.HeaderText = "sali"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "carsamba"
        Me.DataGridViewTextBoxColumn31.HeaderText = "carsamba"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "persembe"
        Me.DataGridViewTextBoxColumn32.HeaderText = "persembe"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "cuma"
        Me.DataGridViewTextBoxColumn33.HeaderText = "cuma"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "cumartesi"
        Me.DataGridViewTextBoxColumn34.HeaderText = "cumartesi"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "pazar"
        Me.DataGridViewTextBoxColumn35.HeaderText = "pazar"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "rehberlik_gunu"
        Me.DataGridViewTextBoxColumn36.HeaderText = "rehberlik_gunu"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'Ders_programlari_detayBindingSource
        '
        Me.Ders_programlari_detayBindingSource.DataMember = "ders_programlari_detay"
        Me.Ders_programlari_detayBindingSource.DataSource = Me.EskiVTDataSet
        '
        'Dyk_programlariDataGridView
        '
        Me.Dyk_programlariDataGridView.AllowUserToAddRows = False
        Me.Dyk_programlariDataGridView.AutoGenerateColumns = False
        Me.Dyk_programlariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dyk_programlariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39})
        Me.Dyk_programlariDataGridView.DataSource = Me.Dyk_programlariBindingSource
        Me.Dyk_programlariDataGridView.Location = New System.Drawing.Point(986, 364)
        Me.Dyk_programlariDataGridView.Name = "Dyk_programlariDataGridView"
        Me.Dyk_programlariDataGridView.Size = New System.Drawing.Size(354, 54)
        Me.Dyk_programlariDataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "program_kodu"
        Me.DataGridViewTextBoxColumn37.HeaderText = "program_kodu"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "baslangic_tarihi"
        Me.DataGridViewTextBoxColumn38.HeaderText = "baslangic_tarihi"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "bitis_tarihi"
        Me.DataGridViewTextBoxColumn39.HeaderText = "bitis_tarihi"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'Dyk_programlariBindingSource
        '
        Me.Dyk_programlariBindingSource.DataMember = "dyk_programlari"
        Me.Dyk_programlariBindingSource.DataSource = Me.EskiVTDataSet
        '
        'Dyk_programlari_detayDataGridView
        '
        Me.Dyk_programlari_detayDataGridView.AllowUserToAddRows = False
        Me.Dyk_programlari_detayDataGridView.AutoGenerateColumns = False
        Me.Dyk_programlari_detayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dyk_programlari_detayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48})
        Me.Dyk_programlari_detayDataGridView.DataSource = Me.Dyk_programlari_detayBindingSource
        Me.Dyk_programlari_detayDataGridView.Location = New System.Drawing.Point(986, 424)
        Me.Dyk_programlari_detayDataGridView.Name = "Dyk_programlari_detayDataGridView"
        Me.Dyk_programlari_detayDataGridView.Size = New System.Drawing.Size(354, 50)
        Me.Dyk_programlari_detayDataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "program_kodu"
        Me.DataGridViewTextBoxColumn40.HeaderText = "program_kodu"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn41.HeaderText = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "pazartesi"
        Me.DataGridViewTextBoxColumn42.HeaderText = "pazartesi"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "sali"
        Me.DataGridViewTextBoxColumn43.HeaderText = "sali"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "carsamba"
        Me.DataGridViewTextBoxColumn44.HeaderText = "carsamba"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "persembe"
        Me.DataGridViewTextBoxColumn45.HeaderText = "persembe"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "cuma"
        Me.DataGridViewTextBoxColumn46.HeaderText = "cuma"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "cumartesi"
        Me.DataGridViewTextBoxColumn47.HeaderText = "cumartesi"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "pazar"
        Me.DataGridViewTextBoxColumn48.HeaderText = "pazar"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'Dyk_programlari_detayBindingSource
        '
        Me.Dyk_programlari_detayBindingSource.DataMember = "dyk_programlari_detay"
        Me.Dyk_programlari_detayBindingSource.DataSource = Me.EskiVTDataSet
        '
        'Ders_programlariBindingSource1
        '
        Me.Ders_programlariBindingSource1.DataMember = "ders_programlari"
        Me.Ders_programlariBindingSource1.DataSource = Me.VerilerDataSet
        '
        'Ders_programlariTableAdapter1
        '
        Me.Ders_programlariTableAdapter1.ClearBeforeFill = True
        '
        'Ders_programlari_detayBindingSource1
        '
        Me.Ders_programlari_detayBindingSource1.DataMember = "ders_programlari_detay"
        Me.Ders_programlari_detayBindingSource1.DataSource = Me.VerilerDataSet
        '
        'Ders_programlari_detayTableAdapter1
        '
        Me.Ders_programlari_detayTableAdapter1.ClearBeforeFill = True
        '
        'Dyk_programlariBindingSource1
        '
        Me.Dyk_programlariBindingSource1.DataMember = "dyk_programlari"
        Me.Dyk_programlariBindingSource1.DataSource = Me.VerilerDataSet
        '
        'Dyk_programlariTableAdapter1
        '
        Me.Dyk_programlariTableAdapter1.ClearBeforeFill = True
        '
        'Dyk_programlari_detayBindingSource1
        '
        Me.Dyk_programlari_detayBindingSource1.DataMember = "dyk_programlari_detay"
        Me.Dyk_programlari_detayBindingSource1.DataSource = Me.VerilerDataSet
        '
        'Dyk_programlari_detayTableAdapter1
        '
        Me.Dyk_programlari_detayTableAdapter1.ClearBeforeFill = True
        '
        'Yedek2_ana_tabloDataGridView
        '
        Me.Yedek2_ana_tabloDataGridView.AllowUserToAddRows = False
        Me.Yedek2_ana_tabloDataGridView.AutoGenerateColumns = False
        Me.Yedek2_ana_tabloDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek2_ana_tabloDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99})
        Me.Yedek2_ana_tabloDataGridView.DataSource = Me.Yedek2_ana_tabloBindingSource
        Me.Yedek2_ana_tabloDataGridView.Location = New System.Drawing.Point(986, 480)
        Me.Yedek2_ana_tabloDataGridView.Name = "Yedek2_ana_tabloDataGridView"
        Me.Yedek2_ana_tabloDataGridView.Size = New System.Drawing.Size(300, 25)
        Me.Yedek2_ana_tabloDataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "yedek_no"
        Me.DataGridViewTextBoxColumn49.HeaderText = "yedek_no"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "sut01"
        Me.DataGridViewTextBoxColumn50.HeaderText = "sut01"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "sut02"
        Me.DataGridViewTextBoxColumn51.HeaderText = "sut02"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "sut03"
        Me.DataGridViewTextBoxColumn52.HeaderText = "sut03"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "sut04"
        Me.DataGridViewTextBoxColumn53.HeaderText = "sut04"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "sut05"
        Me.DataGridViewTextBoxColumn54.HeaderText = "sut05"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "sut06"
        Me.DataGridViewTextBoxColumn55.HeaderText = "sut06"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "sut07"
        Me.DataGridViewTextBoxColumn56.HeaderText = "sut07"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "sut08"
        Me.DataGridViewTextBoxColumn57.HeaderText = "sut08"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "sut09"
        Me.DataGridViewTextBoxColumn58.HeaderText = "sut09"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "sut10"
        Me.DataGridViewTextBoxColumn59.HeaderText = "sut10"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "sut11"
        Me.DataGridViewTextBoxColumn60.HeaderText = "sut11"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "sut12"
        Me.DataGridViewTextBoxColumn61.HeaderText = "sut12"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "sut13"
        Me.DataGridViewTextBoxColumn62.HeaderText = "sut13"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "sut14"
        Me.DataGridViewTextBoxColumn63.HeaderText = "sut14"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "sut15"
        Me.DataGridViewTextBoxColumn64.HeaderText = "sut15"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "sut16"
        Me.DataGridViewTextBoxColumn65.HeaderText = "sut16"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "sut17"
        Me.DataGridViewTextBoxColumn66.HeaderText = "sut17"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "sut18"
        Me.DataGridViewTextBoxColumn67.HeaderText = "sut18"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "sut19"
        Me.DataGridViewTextBoxColumn68.HeaderText = "sut19"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "sut20"
        Me.DataGridViewTextBoxColumn69.HeaderText = "sut20"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "sut21"
        Me.DataGridViewTextBoxColumn70.HeaderText = "sut21"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "sut22"
        Me.DataGridViewTextBoxColumn71.HeaderText = "sut22"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "sut23"
        Me.DataGridViewTextBoxColumn72.HeaderText = "sut23"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "sut24"
        Me.DataGridViewTextBoxColumn73.HeaderText = "sut24"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "sut25"
        Me.DataGridViewTextBoxColumn74.HeaderText = "sut25"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "sut26"
        Me.DataGridViewTextBoxColumn75.HeaderText = "sut26"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "sut27"
        Me.DataGridViewTextBoxColumn76.HeaderText = "sut27"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "sut28"
        Me.DataGridViewTextBoxColumn77.HeaderText = "sut28"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "sut29"
        Me.DataGridViewTextBoxColumn78.HeaderText = "sut29"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "sut30"
        Me.DataGridViewTextBoxColumn79.HeaderText = "sut30"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "sut31"
        Me.DataGridViewTextBoxColumn80.HeaderText = "sut31"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "sut32"
        Me.DataGridViewTextBoxColumn81.HeaderText = "sut32"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "sut33"
        Me.DataGridViewTextBoxColumn82.HeaderText = "sut33"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "sut34"
        Me.DataGridViewTextBoxColumn83.HeaderText = "sut34"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "sut35"
        Me.DataGridViewTextBoxColumn84.HeaderText = "sut35"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "sut36"
        Me.DataGridViewTextBoxColumn85.HeaderText = "sut36"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "sut37"
        Me.DataGridViewTextBoxColumn86.HeaderText = "sut37"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "sut38"
        Me.DataGridViewTextBoxColumn87.HeaderText = "sut38"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "sut39"
        Me.DataGridViewTextBoxColumn88.HeaderText = "sut39"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "sut40"
        Me.DataGridViewTextBoxColumn89.HeaderText = "sut40"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "sut41"
        Me.DataGridViewTextBoxColumn90.HeaderText = "sut41"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "sut42"
        Me.DataGridViewTextBoxColumn91.HeaderText = "sut42"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "sut43"
        Me.DataGridViewTextBoxColumn92.HeaderText = "sut43"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "sut44"
        Me.DataGridViewTextBoxColumn93.HeaderText = "sut44"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "sut45"
        Me.DataGridViewTextBoxColumn94.HeaderText = "sut45"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "sut46"
        Me.DataGridViewTextBoxColumn95.HeaderText = "sut46"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "sut47"
        Me.DataGridViewTextBoxColumn96.HeaderText = "sut47"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "sut48"
        Me.DataGridViewTextBoxColumn97.HeaderText = "sut48"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "sut49"
        Me.DataGridViewTextBoxColumn98.HeaderText = "sut49"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "satir_no"
        Me.DataGridViewTextBoxColumn99.HeaderText = "satir_no"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        '
        'Yedek2_ana_tabloBindingSource
        '
        Me.Yedek2_ana_tabloBindingSource.DataMember = "yedek2_ana_tablo"
        Me.Yedek2_ana_tabloBindingSource.DataSource = Me.EskiVTDataSet
        '
        'Yedek2_bilgiDataGridView
        '
        Me.Yedek2_bilgiDataGridView.AllowUserToAddRows = False
        Me.Yedek2_bilgiDataGridView.AutoGenerateColumns = False
        Me.Yedek2_bilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek2_bilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105})
        Me.Yedek2_bilgiDataGridView.DataSource = Me.Yedek2_bilgiBindingSource
        Me.Yedek2_bilgiDataGridView.Location = New System.Drawing.Point(986, 542)
        Me.Yedek2_bilgiDataGridView.Name = "Yedek2_bilgiDataGridView"
        Me.Yedek2_bilgiDataGridView.Size = New System.Drawing.Size(300, 25)
        Me.Yedek2_bilgiDataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "yedek_no"
        Me.DataGridViewTextBoxColumn100.HeaderText = "yedek_no"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "yedek_adi"
        Me.DataGridViewTextBoxColumn101.HeaderText = "yedek_adi"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "picker_baslangic"
        Me.DataGridViewTextBoxColumn102.HeaderText = "picker_baslangic"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "picker_bitis"
        Me.DataGridViewTextBoxColumn103.HeaderText = "picker_bitis"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "ogretmen_sayisi"
        Me.DataGridViewTextBoxColumn104.HeaderText = "ogretmen_sayisi"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "ogretmenin_turu"
        Me.DataGridViewTextBoxColumn105.HeaderText = "ogretmenin_turu"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        '
        'Yedek2_bilgiBindingSource
        '
        Me.Yedek2_bilgiBindingSource.DataMember = "yedek2_bilgi"
        Me.Yedek2_bilgiBindingSource.DataSource = Me.EskiVTDataSet
        '
        'Yedek2_dgv6DataGridView
        '
        Me.Yedek2_dgv6DataGridView.AllowUserToAddRows = False
        Me.Yedek2_dgv6DataGridView.AutoGenerateColumns = False
        Me.Yedek2_dgv6DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek2_dgv6DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121})
        Me.Yedek2_dgv6DataGridView.DataSource = Me.Yedek2_dgv6BindingSource
        Me.Yedek2_dgv6DataGridView.Location = New System.Drawing.Point(986, 570)
        Me.Yedek2_dgv6DataGridView.Name = "Yedek2_dgv6DataGridView"
        Me.Yedek2_dgv6DataGridView.Size = New System.Drawing.Size(300, 25)
        Me.Yedek2_dgv6DataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "yedek_no"
        Me.DataGridViewTextBoxColumn106.HeaderText = "yedek_no"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "sut01"
        Me.DataGridViewTextBoxColumn107.HeaderText = "sut01"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "sut02"
        Me.DataGridViewTextBoxColumn108.HeaderText = "sut02"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "sut03"
        Me.DataGridViewTextBoxColumn109.HeaderText = "sut03"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "sut04"
        Me.DataGridViewTextBoxColumn110.HeaderText = "sut04"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "sut05"
        Me.DataGridViewTextBoxColumn111.HeaderText = "sut05"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "sut06"
        Me.DataGridViewTextBoxColumn112.HeaderText = "sut06"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "sut07"
        Me.DataGridViewTextBoxColumn113.HeaderText = "sut07"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "sut08"
        Me.DataGridViewTextBoxColumn114.HeaderText = "sut08"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "sut09"
        Me.DataGridViewTextBoxColumn115.HeaderText = "sut09"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "sut10"
        Me.DataGridViewTextBoxColumn116.HeaderText = "sut10"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "sut11"
        Me.DataGridViewTextBoxColumn117.HeaderText = "sut11"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "sut12"
        Me.DataGridViewTextBoxColumn118.HeaderText = "sut12"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "sut13"
        Me.DataGridViewTextBoxColumn119.HeaderText = "sut13"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "sut14"
        Me.DataGridViewTextBoxColumn120.HeaderText = "sut14"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "Satir_no"
        Me.DataGridViewTextBoxColumn121.HeaderText = "Satir_no"
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        '
        'Yedek2_dgv6BindingSource
        '
        Me.Yedek2_dgv6BindingSource.DataMember = "yedek2_dgv6"
        Me.Yedek2_dgv6BindingSource.DataSource = Me.EskiVTDataSet
        '
        'Yedek2_dgv7DataGridView
        '
        Me.Yedek2_dgv7DataGridView.AllowUserToAddRows = False
        Me.Yedek2_dgv7DataGridView.AutoGenerateColumns = False
        Me.Yedek2_dgv7DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek2_dgv7DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125})
        Me.Yedek2_dgv7DataGridView.DataSource = Me.Yedek2_dgv7BindingSource
        Me.Yedek2_dgv7DataGridView.Location = New System.Drawing.Point(986, 601)
        Me.Yedek2_dgv7DataGridView.Name = "Yedek2_dgv7DataGridView"
        Me.Yedek2_dgv7DataGridView.Size = New System.Drawing.Size(300, 25)
        Me.Yedek2_dgv7DataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "yedek_no"
        Me.DataGridViewTextBoxColumn122.HeaderText = "yedek_no"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "sut01"
        Me.DataGridViewTextBoxColumn123.HeaderText = "sut01"
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "sut02"
        Me.DataGridViewTextBoxColumn124.HeaderText = "sut02"
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "Satir_no"
        Me.DataGridViewTextBoxColumn125.HeaderText = "Satir_no"
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        '
        'Yedek2_dgv7BindingSource
        '
        Me.Yedek2_dgv7BindingSource.DataMember = "yedek2_dgv7"
        Me.Yedek2_dgv7BindingSource.DataSource = Me.EskiVTDataSet
        '
        'Yedek2_isleme_kapali_satirlarDataGridView
        '
        Me.Yedek2_isleme_kapali_satirlarDataGridView.AllowUserToAddRows = False
        Me.Yedek2_isleme_kapali_satirlarDataGridView.AutoGenerateColumns = False
        Me.Yedek2_isleme_kapali_satirlarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek2_isleme_kapali_satirlarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127})
        Me.Yedek2_isleme_kapali_satirlarDataGridView.DataSource = Me.Yedek2_isleme_kapali_satirlarBindingSource
        Me.Yedek2_isleme_kapali_satirlarDataGridView.Location = New System.Drawing.Point(986, 511)
        Me.Yedek2_isleme_kapali_satirlarDataGridView.Name = "Yedek2_isleme_kapali_satirlarDataGridView"
        Me.Yedek2_isleme_kapali_satirlarDataGridView.Size = New System.Drawing.Size(300, 25)
        Me.Yedek2_isleme_kapali_satirlarDataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "yedek_no"
        Me.DataGridViewTextBoxColumn126.HeaderText = "yedek_no"
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "satir_no"
        Me.DataGridViewTextBoxColumn127.HeaderText = "satir_no"
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        '
        'Yedek2_isleme_kapali_satirlarBindingSource
        '
        Me.Yedek2_isleme_kapali_satirlarBindingSource.DataMember = "yedek2_isleme_kapali_satirlar"
        Me.Yedek2_isleme_kapali_satirlarBindingSource.DataSource = Me.EskiVTDataSet
        '
        'Yedek2_tatilDataGridView
        '
        Me.Yedek2_tatilDataGridView.AllowUserToAddRows = False
        Me.Yedek2_tatilDataGridView.AutoGenerateColumns = False
        Me.Yedek2_tatilDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek2_tatilDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.DataGridViewTextBoxColumn130, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132, Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136, Me.DataGridViewTextBoxColumn137, Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158, Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166, Me.DataGridViewTextBoxColumn167, Me.DataGridViewTextBoxColumn168, Me.DataGridViewTextBoxColumn169, Me.DataGridViewTextBoxColumn170, Me.DataGridViewTextBoxColumn171, Me.DataGridViewTextBoxColumn172, Me.DataGridViewTextBoxColumn173})
        Me.Yedek2_tatilDataGridView.DataSource = Me.Yedek2_tatilBindingSource
        Me.Yedek2_tatilDataGridView.Location = New System.Drawing.Point(986, 632)
        Me.Yedek2_tatilDataGridView.Name = "Yedek2_tatilDataGridView"
        Me.Yedek2_tatilDataGridView.Size = New System.Drawing.Size(300, 25)
        Me.Yedek2_tatilDataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "yedek_no"
        Me.DataGridViewTextBoxColumn128.HeaderText = "yedek_no"
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.DataPropertyName = "sut01"
        Me.DataGridViewTextBoxColumn129.HeaderText = "sut01"
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.DataPropertyName = "sut02"
        Me.DataGridViewTextBoxColumn130.HeaderText = "sut02"
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "sut03"
        Me.DataGridViewTextBoxColumn131.HeaderText = "sut03"
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.DataPropertyName = "sut04"
        Me.DataGridViewTextBoxColumn132.HeaderText = "sut04"
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.DataPropertyName = "sut05"
        Me.DataGridViewTextBoxColumn133.HeaderText = "sut05"
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.DataPropertyName = "sut06"
        Me.DataGridViewTextBoxColumn134.HeaderText = "sut06"
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.DataPropertyName = "sut07"
        Me.DataGridViewTextBoxColumn135.HeaderText = "sut07"
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.DataPropertyName = "sut08"
        Me.DataGridViewTextBoxColumn136.HeaderText = "sut08"
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.DataPropertyName = "sut09"
        Me.DataGridViewTextBoxColumn137.HeaderText = "sut09"
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.DataPropertyName = "sut10"
        Me.DataGridViewTextBoxColumn138.HeaderText = "sut10"
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "sut11"
        Me.DataGridViewTextBoxColumn139.HeaderText = "sut11"
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "sut12"
        Me.DataGridViewTextBoxColumn140.HeaderText = "sut12"
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "sut13"
        Me.DataGridViewTextBoxColumn141.HeaderText = "sut13"
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "sut14"
        Me.DataGridViewTextBoxColumn142.HeaderText = "sut14"
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "sut15"
        Me.DataGridViewTextBoxColumn143.HeaderText = "sut15"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "sut16"
        Me.DataGridViewTextBoxColumn144.HeaderText = "sut16"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.DataPropertyName = "sut17"
        Me.DataGridViewTextBoxColumn145.HeaderText = "sut17"
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "sut18"
        Me.DataGridViewTextBoxColumn146.HeaderText = "sut18"
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "sut19"
        Me.DataGridViewTextBoxColumn147.HeaderText = "sut19"
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "sut20"
        Me.DataGridViewTextBoxColumn148.HeaderText = "sut20"
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "sut21"
        Me.DataGridViewTextBoxColumn149.HeaderText = "sut21"
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "sut22"
        Me.DataGridViewTextBoxColumn150.HeaderText = "sut22"
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        '
        'DataGridViewTextBoxColumn151
        '
        Me.DataGridViewTextBoxColumn151.DataPropertyName = "sut23"
        Me.DataGridViewTextBoxColumn151.HeaderText = "sut23"
        Me.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.DataPropertyName = "sut24"
        Me.DataGridViewTextBoxColumn152.HeaderText = "sut24"
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.DataPropertyName = "sut25"
        Me.DataGridViewTextBoxColumn153.HeaderText = "sut25"
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.DataPropertyName = "sut26"
        Me.DataGridViewTextBoxColumn154.HeaderText = "sut26"
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.DataPropertyName = "sut27"
        Me.DataGridViewTextBoxColumn155.HeaderText = "sut27"
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "sut28"
        Me.DataGridViewTextBoxColumn156.HeaderText = "sut28"
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "sut29"
        Me.DataGridViewTextBoxColumn157.HeaderText = "sut29"
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.DataPropertyName = "sut30"
        Me.DataGridViewTextBoxColumn158.HeaderText = "sut30"
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "sut31"
        Me.DataGridViewTextBoxColumn159.HeaderText = "sut31"
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "sut32"
        Me.DataGridViewTextBoxColumn160.HeaderText = "sut32"
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.DataPropertyName = "sut33"
        Me.DataGridViewTextBoxColumn161.HeaderText = "sut33"
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "sut34"
        Me.DataGridViewTextBoxColumn162.HeaderText = "sut34"
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "sut35"
        Me.DataGridViewTextBoxColumn163.HeaderText = "sut35"
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "sut36"
        Me.DataGridViewTextBoxColumn164.HeaderText = "sut36"
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "sut37"
        Me.DataGridViewTextBoxColumn165.HeaderText = "sut37"
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "sut38"
        Me.DataGridViewTextBoxColumn166.HeaderText = "sut38"
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.DataPropertyName = "sut39"
        Me.DataGridViewTextBoxColumn167.HeaderText = "sut39"
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.DataPropertyName = "sut40"
        Me.DataGridViewTextBoxColumn168.HeaderText = "sut40"
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        '
        'DataGridViewTextBoxColumn169
        '
        Me.DataGridViewTextBoxColumn169.DataPropertyName = "sut41"
        Me.DataGridViewTextBoxColumn169.HeaderText = "sut41"
        Me.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        '
        'DataGridViewTextBoxColumn170
        '
        Me.DataGridViewTextBoxColumn170.DataPropertyName = "sut42"
        Me.DataGridViewTextBoxColumn170.HeaderText = "sut42"
        Me.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        '
        'DataGridViewTextBoxColumn171
        '
        Me.DataGridViewTextBoxColumn171.DataPropertyName = "sut43"
        Me.DataGridViewTextBoxColumn171.HeaderText = "sut43"
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        '
        'DataGridViewTextBoxColumn172
        '
        Me.DataGridViewTextBoxColumn172.DataPropertyName = "sut44"
        Me.DataGridViewTextBoxColumn172.HeaderText = "sut44"
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        '
        'DataGridViewTextBoxColumn173
        '
        Me.DataGridViewTextBoxColumn173.DataPropertyName = "sut45"
        Me.DataGridViewTextBoxColumn173.HeaderText = "sut45"
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        '
        'Yedek2_tatilBindingSource
        '
        Me.Yedek2_tatilBindingSource.DataMember = "yedek2_tatil"
        Me.Yedek2_tatilBindingSource.DataSource = Me.EskiVTDataSet
        '
        'Yedek2_ana_tabloBindingSource1
        '
        Me.Yedek2_ana_tabloBindingSource1.DataMember = "yedek2_ana_tablo"
        Me.Yedek2_ana_tabloBindingSource1.DataSource = Me.VerilerDataSet
        '
        'Yedek2_ana_tabloTableAdapter1
        '
        Me.Yedek2_ana_tabloTableAdapter1.ClearBeforeFill = True
        '
        'Yedek2_bilgiBindingSource1
        '
        Me.Yedek2_bilgiBindingSource1.DataMember = "yedek2_bilgi"
        Me.Yedek2_bilgiBindingSource1.DataSource = Me.VerilerDataSet
        '
        'Yedek2_bilgiTableAdapter1
        '
        Me.Yedek2_bilgiTableAdapter1.ClearBeforeFill = True
        '
        'Yedek2_dgv6BindingSource1
        '
        Me.Yedek2_dgv6BindingSource1.DataMember = "yedek2_dgv6"
        Me.Yedek2_dgv6BindingSource1.DataSource = Me.VerilerDataSet
        '
        'Yedek2_dgv6TableAdapter1
        '
        Me.Yedek2_dgv6TableAdapter1.ClearBeforeFill = True
        '
        'Yedek2_dgv7BindingSource1
        '
        Me.Yedek2_dgv7BindingSource1.DataMember = "yedek2_dgv7"
        Me.Yedek2_dgv7BindingSource1.DataSource = Me.VerilerDataSet
        '
        'Yedek2_dgv7TableAdapter1
        '
        Me.Yedek2_dgv7TableAdapter1.ClearBeforeFill = True
        '
        'Yedek2_isleme_kapali_satirlarBindingSource1
        '
        Me.Yedek2_isleme_kapali_satirlarBindingSource1.DataMember = "yedek2_isleme_kapali_satirlar"
        Me.Yedek2_isleme_kapali_satirlarBindingSource1.DataSource = Me.VerilerDataSet
        '
        'Yedek2_isleme_kapali_satirlarTableAdapter1
        '
        Me.Yedek2_isleme_kapali_satirlarTableAdapter1.ClearBeforeFill = True
        '
        'Yedek2_tatilBindingSource1
        '
        Me.Yedek2_tatilBindingSource1.DataMember = "yedek2_tatil"
        Me.Yedek2_tatilBindingSource1.DataSource = Me.VerilerDataSet
        '
        'Yedek2_tatilTableAdapter1
        '
        Me.Yedek2_tatilTableAdapter1.ClearBeforeFill = True
        '
        'DevamsizlikDataGridView
        '
        Me.DevamsizlikDataGridView.AllowUserToAddRows = False
        Me.DevamsizlikDataGridView.AutoGenerateColumns = False
        Me.DevamsizlikDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DevamsizlikDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn174, Me.DataGridViewTextBoxColumn175, Me.DataGridViewTextBoxColumn176, Me.DataGridViewTextBoxColumn177, Me.DataGridViewTextBoxColumn178, Me.DataGridViewTextBoxColumn179, Me.DataGridViewTextBoxColumn180})
        Me.DevamsizlikDataGridView.DataSource = Me.DevamsizlikBindingSource
        Me.DevamsizlikDataGridView.Location = New System.Drawing.Point(680, 601)
        Me.DevamsizlikDataGridView.Name = "DevamsizlikDataGridView"
        Me.DevamsizlikDataGridView.Size = New System.Drawing.Size(300, 43)
        Me.DevamsizlikDataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn174
        '
        Me.DataGridViewTextBoxColumn174.DataPropertyName = "kayit_no"
        Me.DataGridViewTextBoxColumn174.HeaderText = "kayit_no"
        Me.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        '
        'DataGridViewTextBoxColumn175
        '
        Me.DataGridViewTextBoxColumn175.DataPropertyName = "ogretmen_no"
        Me.DataGridViewTextBoxColumn175.HeaderText = "ogretmen_no"
        Me.DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175"
        '
        'DataGridViewTextBoxColumn176
        '
        Me.DataGridViewTextBoxColumn176.DataPropertyName = "baslangic"
        Me.DataGridViewTextBoxColumn176.HeaderText = "baslangic"
        Me.DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176"
        '
        'DataGridViewTextBoxColumn177
        '
        Me.DataGridViewTextBoxColumn177.DataPropertyName = "bitis"
        Me.DataGridViewTextBoxColumn177.HeaderText = "bitis"
        Me.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177"
        '
        'DataGridViewTextBoxColumn178
        '
        Me.DataGridViewTextBoxColumn178.DataPropertyName = "turu"
        Me.DataGridViewTextBoxColumn178.HeaderText = "turu"
        Me.DataGridViewTextBoxColumn178.Name = "DataGridViewTextBoxColumn178"
        '
        'DataGridViewTextBoxColumn179
        '
        Me.DataGridViewTextBoxColumn179.DataPropertyName = "aciklama"
        Me.DataGridViewTextBoxColumn179.HeaderText = "aciklama"
        Me.DataGridViewTextBoxColumn179.Name = "DataGridViewTextBoxColumn179"
        '
        'DataGridViewTextBoxColumn180
        '
        Me.DataGridViewTextBoxColumn180.DataPropertyName = "ozur_durumu"
        Me.DataGridViewTextBoxColumn180.HeaderText = "ozur_durumu"
        Me.DataGridViewTextBoxColumn180.Name = "DataGridViewTextBoxColumn180"
        '
        'DevamsizlikBindingSource
        '
        Me.DevamsizlikBindingSource.DataMember = "devamsizlik"
        Me.DevamsizlikBindingSource.DataSource = Me.EskiVTDataSet
        '
        'Devamsizlik_detayDataGridView
        '
        Me.Devamsizlik_detayDataGridView.AllowUserToAddRows = False
        Me.Devamsizlik_detayDataGridView.AutoGenerateColumns = False
        Me.Devamsizlik_detayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Devamsizlik_detayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn181, Me.DataGridViewTextBoxColumn182, Me.DataGridViewTextBoxColumn183, Me.DataGridViewTextBoxColumn184, Me.DataGridViewTextBoxColumn185})
        Me.Devamsizlik_detayDataGridView.DataSource = Me.Devamsizlik_detayBindingSource
        Me.Devamsizlik_detayDataGridView.Location = New System.Drawing.Point(680, 549)
        Me.Devamsizlik_detayDataGridView.Name = "Devamsizlik_detayDataGridView"
        Me.Devamsizlik_detayDataGridView.Size = New System.Drawing.Size(300, 46)
        Me.Devamsizlik_detayDataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn181
        '
        Me.DataGridViewTextBoxColumn181.DataPropertyName = "devamsizlik_kayit_no"
        Me.DataGridViewTextBoxColumn181.HeaderText = "devamsizlik_kayit_no"
        Me.DataGridViewTextBoxColumn181.Name = "DataGridViewTextBoxColumn181"
        '
        'DataGridViewTextBoxColumn182
        '
        Me.DataGridViewTextBoxColumn182.DataPropertyName = "ogretmen_no"
        Me.DataGridViewTextBoxColumn182.HeaderText = "ogretmen_no"
        Me.DataGridViewTextBoxColumn182.Name = "DataGridViewTextBoxColumn182"
        '
        'DataGridViewTextBoxColumn183
        '
        Me.DataGridViewTextBoxColumn183.DataPropertyName = "tarih"
        Me.DataGridViewTextBoxColumn183.HeaderText = "tarih"
        Me.DataGridViewTextBoxColumn183.Name = "DataGridViewTextBoxColumn183"
        '
        'DataGridViewTextBoxColumn184
        '
        Me.DataGridViewTextBoxColumn184.DataPropertyName = "turu"
        Me.DataGridViewTextBoxColumn184.HeaderText = "turu"
        Me.DataGridViewTextBoxColumn184.Name = "DataGridViewTextBoxColumn184"
        '
        'DataGridViewTextBoxColumn185
        '
        Me.DataGridViewTextBoxColumn185.DataPropertyName = "ozur_durumu"
        Me.DataGridViewTextBoxColumn185.HeaderText = "ozur_durumu"
        Me.DataGridViewTextBoxColumn185.Name = "DataGridViewTextBoxColumn185"
        '
        'Devamsizlik_detayBindingSource
        '
        Me.Devamsizlik_detayBindingSource.DataMember = "devamsizlik_detay"
        Me.Devamsizlik_detayBindingSource.DataSource = Me.EskiVTDataSet
        '
        'DevamsizlikBindingSource1
        '
        Me.DevamsizlikBindingSource1.DataMember = "devamsizlik"
        Me.DevamsizlikBindingSource1.DataSource = Me.VerilerDataSet
        '
        'DevamsizlikTableAdapter1
        '
        Me.DevamsizlikTableAdapter1.ClearBeforeFill = True
        '
        'Devamsizlik_detayBindingSource1
        '
        Me.Devamsizlik_detayBindingSource1.DataMember = "devamsizlik_detay"
        Me.Devamsizlik_detayBindingSource1.DataSource = Me.VerilerDataSet
        '
        'Devamsizlik_detayTableAdapter1
        '
        Me.Devamsizlik_detayTableAdapter1.ClearBeforeFill = True
        '
        'Acik_lise_programiDataGridView
        '
        Me.Acik_lise_programiDataGridView.AllowUserToAddRows = False
        Me.Acik_lise_programiDataGridView.AutoGenerateColumns = False
        Me.Acik_lise_programiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Acik_lise_programiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn186, Me.DataGridViewTextBoxColumn187, Me.DataGridViewTextBoxColumn188})
        Me.Acik_lise_programiDataGridView.DataSource = Me.Acik_lise_programiBindingSource
        Me.Acik_lise_programiDataGridView.Location = New System.Drawing.Point(409, 549)
        Me.Acik_lise_programiDataGridView.Name = "Acik_lise_programiDataGridView"
        Me.Acik_lise_programiDataGridView.Size = New System.Drawing.Size(249, 46)
        Me.Acik_lise_programiDataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn186
        '
        Me.DataGridViewTextBoxColumn186.DataPropertyName = "program_kodu"
        Me.DataGridViewTextBoxColumn186.HeaderText = "program_kodu"
        Me.DataGridViewTextBoxColumn186.Name = "DataGridViewTextBoxColumn186"
        '
        'DataGridViewTextBoxColumn187
        '
        Me.DataGridViewTextBoxColumn187.DataPropertyName = "baslangic_tarihi"
        Me.DataGridViewTextBoxColumn187.HeaderText = "baslangic_tarihi"
        Me.DataGridViewTextBoxColumn187.Name = "DataGridViewTextBoxColumn187"
        '
        'DataGridViewTextBoxColumn188
        '
        Me.DataGridViewTextBoxColumn188.DataPropertyName = "bitis_tarihi"
        Me.DataGridViewTextBoxColumn188.HeaderText = "bitis_tarihi"
        Me.DataGridViewTextBoxColumn188.Name = "DataGridViewTextBoxColumn188"
        '
        'Acik_lise_programiBindingSource
        '
        Me.Acik_lise_programiBindingSource.DataMember = "acik_lise_programi"
        Me.Acik_lise_programiBindingSource.DataSource = Me.EskiVTDataSet
        '
        'Acik_lise_programi_detayDataGridView
        '
        Me.Acik_lise_programi_detayDataGridView.AllowUserToAddRows = False
        Me.Acik_lise_programi_detayDataGridView.AutoGenerateColumns = False
        Me.Acik_lise_programi_detayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Acik_lise_programi_detayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn189, Me.DataGridViewTextBoxColumn190, Me.DataGridViewTextBoxColumn191, Me.DataGridViewTextBoxColumn192, Me.DataGridViewTextBoxColumn193, Me.DataGridViewTextBoxColumn194, Me.DataGridViewTextBoxColumn195, Me.DataGridViewTextBoxColumn196, Me.DataGridViewTextBoxColumn197})
        Me.Acik_lise_programi_detayDataGridView.DataSource = Me.Acik_lise_programi_detayBindingSource
        Me.Acik_lise_programi_detayDataGridView.Location = New System.Drawing.Point(409, 601)
        Me.Acik_lise_programi_detayDataGridView.Name = "Acik_lise_programi_detayDataGridView"
        Me.Acik_lise_programi_detayDataGridView.Size = New System.Drawing.Size(249, 43)
        Me.Acik_lise_programi_detayDataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn189
        '
        Me.DataGridViewTextBoxColumn189.DataPropertyName = "program_kodu"
        Me.DataGridViewTextBoxColumn189.HeaderText = "program_kodu"
        Me.DataGridViewTextBoxColumn189.Name = "DataGridViewTextBoxColumn189"
        '
        'DataGridViewTextBoxColumn190
        '
        Me.DataGridViewTextBoxColumn190.DataPropertyName = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn190.HeaderText = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn190.Name = "DataGridViewTextBoxColumn190"
        '
        'DataGridViewTextBoxColumn191
        '
        Me.DataGridViewTextBoxColumn191.DataPropertyName = "pazartesi"
        Me.DataGridViewTextBoxColumn191.HeaderText = "pazartesi"
        Me.DataGridViewTextBoxColumn191.Name = "DataGridViewTextBoxColumn191"
        '
        'DataGridViewTextBoxColumn192
        '
        Me.DataGridViewTextBoxColumn192.DataPropertyName = "sali"
        Me.DataGridViewTextBoxColumn192.HeaderText = "sali"
        Me.DataGridViewTextBoxColumn192.Name = "DataGridViewTextBoxColumn192"
        '
        'DataGridViewTextBoxColumn193
        '
        Me.DataGridViewTextBoxColumn193.DataPropertyName = "carsamba"
        Me.DataGridViewTextBoxColumn193.HeaderText = "carsamba"
        Me.DataGridViewTextBoxColumn193.Name = "DataGridViewTextBoxColumn193"
        '
        'DataGridViewTextBoxColumn194
        '
        Me.DataGridViewTextBoxColumn194.DataPropertyName = "persembe"
        Me.DataGridViewTextBoxColumn194.HeaderText = "persembe"
        Me.DataGridViewTextBoxColumn194.Name = "DataGridViewTextBoxColumn194"
        '
        'DataGridViewTextBoxColumn195
        '
        Me.DataGridViewTextBoxColumn195.DataPropertyName = "cuma"
        Me.DataGridViewTextBoxColumn195.HeaderText = "cuma"
        Me.DataGridViewTextBoxColumn195.Name = "DataGridViewTextBoxColumn195"
        '
        'DataGridViewTextBoxColumn196
        '
        Me.DataGridViewTextBoxColumn196.DataPropertyName = "cumartesi"
        Me.DataGridViewTextBoxColumn196.HeaderText = "cumartesi"
        Me.DataGridViewTextBoxColumn196.Name = "DataGridViewTextBoxColumn196"
        '
        'DataGridViewTextBoxColumn197
        '
        Me.DataGridViewTextBoxColumn197.DataPropertyName = "pazar"
        Me.DataGridViewTextBoxColumn197.HeaderText = "pazar"
        Me.DataGridViewTextBoxColumn197.Name = "DataGridViewTextBoxColumn197"
        '
        'Acik_lise_programi_detayBindingSource
        '
        Me.Acik_lise_programi_detayBindingSource.DataMember = "acik_lise_programi_detay"
        Me.Acik_lise_programi_detayBindingSource.DataSource = Me.EskiVTDataSet
        '
        'Ek_ders_bilgileriTableAdapter1
        '
        Me.Ek_ders_bilgileriTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.acik_lise_programi_detayTableAdapter = Nothing
        Me.TableAdapterManager1.acik_lise_programiTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.ders_programlari_detayTableAdapter = Nothing
        Me.TableAdapterManager1.ders_programlariTableAdapter = Nothing
        Me.TableAdapterManager1.devamsizlik_detayTableAdapter = Nothing
        Me.TableAdapterManager1.devamsizlikTableAdapter = Nothing
        Me.TableAdapterManager1.dyk_programlari_detayTableAdapter = Nothing
        Me.TableAdapterManager1.dyk_programlariTableAdapter = Nothing
        Me.TableAdapterManager1.ek_ders_bilgileriTableAdapter = Me.Ek_ders_bilgileriTableAdapter1
        Me.TableAdapterManager1.kurulum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager1.kurumTableAdapter = Me.KurumTableAdapter1
        Me.TableAdapterManager1.ogretmenlerTableAdapter = Me.OgretmenlerTableAdapter1
        Me.TableAdapterManager1.Planlama_KalemleriTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = Ekderspuantaj.EskiVTDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.yedek_bilgiTableAdapter = Nothing
        Me.TableAdapterManager1.yedek_dagilimTableAdapter = Nothing
        Me.TableAdapterManager1.yedek2_ana_tabloTableAdapter = Nothing
        Me.TableAdapterManager1.yedek2_bilgiTableAdapter = Nothing
        Me.TableAdapterManager1.yedek2_dgv6TableAdapter = Nothing
        Me.TableAdapterManager1.yedek2_dgv7TableAdapter = Nothing
        Me.TableAdapterManager1.yedek2_isleme_kapali_satirlarTableAdapter = Nothing
        Me.TableAdapterManager1.yedek2_tatilTableAdapter = Nothing
        '
        'KurumTableAdapter1
        '
        Me.KurumTableAdapter1.ClearBeforeFill = True
        '
        'OgretmenlerTableAdapter1
        '
        Me.OgretmenlerTableAdapter1.ClearBeforeFill = True
        '
        'Planlama_KalemleriTableAdapter
        '
        Me.Planlama_KalemleriTableAdapter.ClearBeforeFill = True
        '
        'Ders_programlariTableAdapter
        '
        Me.Ders_programlariTableAdapter.ClearBeforeFill = True
        '
        'Ders_programlari_detayTableAdapter
        '
        Me.Ders_programlari_detayTableAdapter.ClearBeforeFill = True
        '
        'Dyk_programlariTableAdapter
        '
        Me.Dyk_programlariTableAdapter.ClearBeforeFill = True
        '
        'Dyk_programlari_detayTableAdapter
        '
        Me.Dyk_programlari_detayTableAdapter.ClearBeforeFill = True
        '
        'Yedek2_ana_tabloTableAdapter
        '
        Me.Yedek2_ana_tabloTableAdapter.ClearBeforeFill = True
        '
        'Yedek2_bilgiTableAdapter
        '
        Me.Yedek2_bilgiTableAdapter.ClearBeforeFill = True
        '
        'Yedek2_dgv6TableAdapter
        '
        Me.Yedek2_dgv6TableAdapter.ClearBeforeFill = True
        '
        'Yedek2_dgv7TableAdapter
        '
        Me.Yedek2_dgv7TableAdapter.ClearBeforeFill = True
        '
        'Yedek2_isleme_kapali_satirlarTableAdapter
        '
        Me.Yedek2_isleme_kapali_satirlarTableAdapter.ClearBeforeFill = True
        '
        'Yedek2_tatilTableAdapter
        '
        Me.Yedek2_tatilTableAdapter.ClearBeforeFill = True
        '
        'DevamsizlikTableAdapter
        '
        Me.DevamsizlikTableAdapter.ClearBeforeFill = True
        '
        'Devamsizlik_detayTableAdapter
        '
        Me.Devamsizlik_detayTableAdapter.ClearBeforeFill = True
        '
        'Acik_lise_programiTableAdapter
        '
        Me.Acik_lise_programiTableAdapter.ClearBeforeFill = True
        '
        'Acik_lise_programi_detayTableAdapter
        '
        Me.Acik_lise_programi_detayTableAdapter.ClearBeforeFill = True
        '
        'Acik_lise_programiBindingSource1
        '
        Me.Acik_lise_programiBindingSource1.DataMember = "acik_lise_programi"
        Me.Acik_lise_programiBindingSource1.DataSource = Me.VerilerDataSet
        '
        'Acik_lise_programiTableAdapter1
        '
        Me.Acik_lise_programiTableAdapter1.ClearBeforeFill = True
        '
        'Acik_lise_programi_detayBindingSource1
        '
        Me.Acik_lise_programi_detayBindingSource1.DataMember = "acik_lise_programi_detay"
        Me.Acik_lise_programi_detayBindingSource1.DataSource = Me.VerilerDataSet
        '
        'Acik_lise_programi_detayTableAdapter1
        '
        Me.Acik_lise_programi_detayTableAdapter1.ClearBeforeFill = True
        '
        'Form18
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(923, 514)
        Me.Controls.Add(Me.Acik_lise_programi_detayDataGridView)
        Me.Controls.Add(Me.Acik_lise_programiDataGridView)
        Me.Controls.Add(Me.Devamsizlik_detayDataGridView)
        Me.Controls.Add(Me.DevamsizlikDataGridView)
        Me.Controls.Add(Me.Yedek2_tatilDataGridView)
        Me.Controls.Add(Me.Yedek2_isleme_kapali_satirlarDataGridView)
        Me.Controls.Add(Me.Yedek2_dgv7DataGridView)
        Me.Controls.Add(Me.Yedek2_dgv6DataGridView)
        Me.Controls.Add(Me.Yedek2_bilgiDataGridView)
        Me.Controls.Add(Me.Yedek2_ana_tabloDataGridView)
        Me.Controls.Add(Me.Dyk_programlari_detayDataGridView)
        Me.Controls.Add(Me.Dyk_programlariDataGridView)
        Me.Controls.Add(Me.Ders_programlari_detayDataGridView)
        Me.Controls.Add(Me.Ders_programlariDataGridView)
        Me.Controls.Add(Me.Planlama_KalemleriDataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.OgretmenlerDataGridView)
        Me.Controls.Add(Me.KurumDataGridView)
        Me.Controls.Add(Me.Ek_ders_bilgileriDataGridView)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form18"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Eski Versiyonlardan Veri Cekme"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ek_ders_bilgileriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ek_ders_bilgileriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ek_ders_bilgileriBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EskiVTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Planlama_KalemleriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Planlama_KalemleriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Planlama_KalemleriBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ders_programlariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ders_programlariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ders_programlari_detayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ders_programlari_detayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dyk_programlariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dyk_programlariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dyk_programlari_detayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dyk_programlari_detayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ders_programlariBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ders_programlari_detayBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dyk_programlariBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dyk_programlari_detayBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_ana_tabloDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_ana_tabloBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_bilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_bilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_dgv6DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_dgv6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_dgv7DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_dgv7BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_isleme_kapali_satirlarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_isleme_kapali_satirlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_tatilDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_tatilBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_ana_tabloBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_bilgiBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_dgv6BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_dgv7BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_isleme_kapali_satirlarBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_tatilBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DevamsizlikDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DevamsizlikBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Devamsizlik_detayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Devamsizlik_detayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DevamsizlikBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Devamsizlik_detayBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Acik_lise_programiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Acik_lise_programiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Acik_lise_programi_detayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Acik_lise_programi_detayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Acik_lise_programiBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Acik_lise_programi_detayBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yedek2_bilgiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yedek2_bilgiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_dgv6DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn106 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yedek2_dgv6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_dgv7DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn122 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn125 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yedek2_dgv7BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_isleme_kapali_satirlarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn126 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn127 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yedek2_isleme_kapali_satirlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_tatilDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn128 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn129 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn130 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn131 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn132 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn133 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn134 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn135 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn136 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn137 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn138 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn139 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn140 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn141 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn142 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn143 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn144 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn145 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn151 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn152 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn153 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn154 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn155 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn158 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn159 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn161 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn162 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn163 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn164 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn165 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn166 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn167 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn168 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn169 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn170 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn171 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn172 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn173 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yedek2_tatilBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_ana_tabloBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_ana_tabloTableAdapter1 As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_ana_tabloTableAdapter
    Friend WithEvents Yedek2_bilgiBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_bilgiTableAdapter1 As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_bilgiTableAdapter
    Friend WithEvents Yedek2_dgv6BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_dgv6TableAdapter1 As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv6TableAdapter
    Friend WithEvents Yedek2_dgv7BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_dgv7TableAdapter1 As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv7TableAdapter
    Friend WithEvents Yedek2_isleme_kapali_satirlarBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_isleme_kapali_satirlarTableAdapter1 As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_isleme_kapali_satirlarTableAdapter
    Friend WithEvents Yedek2_tatilBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_tatilTableAdapter1 As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_tatilTableAdapter
    Friend WithEvents DevamsizlikDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn174 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn175 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn176 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn177 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn178 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn179 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn180 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DevamsizlikBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Devamsizlik_detayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn181 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn182 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn183 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn184 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn185 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Devamsizlik_detayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DevamsizlikBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DevamsizlikTableAdapter1 As Ekderspuantaj.verilerDataSetTableAdapters.devamsizlikTableAdapter
    Friend WithEvents Devamsizlik_detayBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Devamsizlik_detayTableAdapter1 As Ekderspuantaj.verilerDataSetTableAdapters.devamsizlik_detayTableAdapter
    Friend WithEvents Acik_lise_programiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn186 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn187 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn188 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Acik_lise_programiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Acik_lise_programi_detayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn189 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn190 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn191 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn192 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn193 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn194 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn195 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn196 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn197 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Acik_lise_programi_detayBindingSource As System.Windows.Forms.BindingSource
End Class
