Partial Class Form39
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Yedek_bilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VerilerDataSet = New Ekderspuantaj.verilerDataSet()
        Me.Yedek_bilgiTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek_bilgiTableAdapter()
        Me.TableAdapterManager = New Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager()
        Me.Yedek_dagilimTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek_dagilimTableAdapter()
        Me.Yedek_dagilimBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek_rehberlik_kulupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek_rehberlik_kulupTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek_rehberlik_kulupTableAdapter()
        Me.Yedek_Sabit_HucrelerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek_Sabit_HucrelerTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.Yedek_Sabit_HucrelerTableAdapter()
        Me.Yedek2_dgv6TableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv6TableAdapter()
        Me.Yedek2_isleme_kapali_satirlarTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_isleme_kapali_satirlarTableAdapter()
        Me.Yedek2_isleme_kapali_satirlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_dgv7BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_dgv7TableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv7TableAdapter()
        Me.Yedek2_ana_tabloBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_ana_tabloTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_ana_tabloTableAdapter()
        Me.Yedek_bilgiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yedek2_bilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_bilgiTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_bilgiTableAdapter()
        Me.Yedek2_tatilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_tatilTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_tatilTableAdapter()
        Me.Yedek2_bilgiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn169 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn170 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn171 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn172 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn173 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn177 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yedek2_isleme_kapali_satirlarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yedek2_tatilDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yedek2_dgv7DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yedek2_ana_tabloDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yedek_Sabit_HucrelerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn166 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn167 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn168 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cinsi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yedek_rehberlik_kulupDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn162 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn163 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn164 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn165 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yedek2_dgv6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_dgv6DataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Yedek_bilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek_dagilimBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek_rehberlik_kulupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek_Sabit_HucrelerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_isleme_kapali_satirlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_dgv7BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_ana_tabloBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek_bilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_bilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_tatilBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_bilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_isleme_kapali_satirlarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_tatilDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_dgv7DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_ana_tabloDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek_Sabit_HucrelerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek_rehberlik_kulupDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_dgv6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_dgv6DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(12, 9)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 205
        Me.ExcelBekle.Text = "Calismaniz Kaydediliyor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Yedek_bilgiBindingSource
        '
        Me.Yedek_bilgiBindingSource.DataMember = "yedek_bilgi"
        Me.Yedek_bilgiBindingSource.DataSource = Me.VerilerDataSet
        '
        'VerilerDataSet
        '
        Me.VerilerDataSet.DataSetName = "verilerDataSet"
        Me.VerilerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Yedek_bilgiTableAdapter
        '
        Me.Yedek_bilgiTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ek_ders_bilgileriTableAdapter = Nothing
        Me.TableAdapterManager.kurulum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.kurumTableAdapter = Nothing
        Me.TableAdapterManager.ogretmenlerTableAdapter = Nothing
        Me.TableAdapterManager.Planlama_KalemleriTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.yedek_bilgiTableAdapter = Me.Yedek_bilgiTableAdapter
        Me.TableAdapterManager.yedek_dagilimTableAdapter = Me.Yedek_dagilimTableAdapter
        Me.TableAdapterManager.yedek_rehberlik_kulupTableAdapter = Nothing
        Me.TableAdapterManager.Yedek_Sabit_HucrelerTableAdapter = Nothing
        Me.TableAdapterManager.yedek2_ana_tabloTableAdapter = Nothing
        Me.TableAdapterManager.yedek2_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.yedek2_dgv6TableAdapter = Nothing
        Me.TableAdapterManager.yedek2_dgv7TableAdapter = Nothing
        Me.TableAdapterManager.yedek2_isleme_kapali_satirlarTableAdapter = Nothing
        Me.TableAdapterManager.yedek2_tatilTableAdapter = Nothing
        '
        'Yedek_dagilimTableAdapter
        '
        Me.Yedek_dagilimTableAdapter.ClearBeforeFill = True
        '
        'Yedek_dagilimBindingSource
        '
        Me.Yedek_dagilimBindingSource.DataMember = "yedek_dagilim"
        Me.Yedek_dagilimBindingSource.DataSource = Me.VerilerDataSet
        '
        'Yedek_rehberlik_kulupBindingSource
        '
        Me.Yedek_rehberlik_kulupBindingSource.DataMember = "yedek_rehberlik_kulup"
        Me.Yedek_rehberlik_kulupBindingSource.DataSource = Me.VerilerDataSet
        '
        'Yedek_rehberlik_kulupTableAdapter
        '
        Me.Yedek_rehberlik_kulupTableAdapter.ClearBeforeFill = True
        '
        'Yedek_Sabit_HucrelerBindingSource
        '
        Me.Yedek_Sabit_HucrelerBindingSource.DataMember = "Yedek_Sabit_Hucreler"
        Me.Yedek_Sabit_HucrelerBindingSource.DataSource = Me.VerilerDataSet
        '
        'Yedek_Sabit_HucrelerTableAdapter
        '
        Me.Yedek_Sabit_HucrelerTableAdapter.ClearBeforeFill = True
        '
        'Yedek2_dgv6TableAdapter
        '
        Me.Yedek2_dgv6TableAdapter.ClearBeforeFill = True
        '
        'Yedek2_isleme_kapali_satirlarTableAdapter
        '
        Me.Yedek2_isleme_kapali_satirlarTableAdapter.ClearBeforeFill = True
        '
        'Yedek2_isleme_kapali_satirlarBindingSource
        '
        Me.Yedek2_isleme_kapali_satirlarBindingSource.DataMember = "yedek2_isleme_kapali_satirlar"
        Me.Yedek2_isleme_kapali_satirlarBindingSource.DataSource = Me.VerilerDataSet
        '
        'Yedek2_dgv7BindingSource
        '
        Me.Yedek2_dgv7BindingSource.DataMember = "yedek2_dgv7"
        Me.Yedek2_dgv7BindingSource.DataSource = Me.VerilerDataSet
        '
        'Yedek2_dgv7TableAdapter
        '
        Me.Yedek2_dgv7TableAdapter.ClearBeforeFill = True
        '
        'Yedek2_ana_tabloBindingSource
        '
        Me.Yedek2_ana_tabloBindingSource.DataMember = "yedek2_ana_tablo"
        Me.Yedek2_ana_tabloBindingSource.DataSource = Me.VerilerDataSet
        '
        'Yedek2_ana_tabloTableAdapter
        '
        Me.Yedek2_ana_tabloTableAdapter.ClearBeforeFill = True
        '
        'Yedek_bilgiDataGridView
        '
        Me.Yedek_bilgiDataGridView.AllowUserToAddRows = False
        Me.Yedek_bilgiDataGridView.AutoGenerateColumns = False
        Me.Yedek_bilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek_bilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.Yedek_bilgiDataGridView.DataSource = Me.Yedek_bilgiBindingSource
        Me.Yedek_bilgiDataGridView.Location = New System.Drawing.Point(406, 97)
        Me.Yedek_bilgiDataGridView.Name = "Yedek_bilgiDataGridView"
        Me.Yedek_bilgiDataGridView.Size = New System.Drawing.Size(84, 66)
        Me.Yedek_bilgiDataGridView.TabIndex = 206
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "yedek_no"
        Me.DataGridViewTextBoxColumn1.HeaderText = "yedek_no"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "yedek_adi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "yedek_adi"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'Yedek2_bilgiBindingSource
        '
        Me.Yedek2_bilgiBindingSource.DataMember = "yedek2_bilgi"
        Me.Yedek2_bilgiBindingSource.DataSource = Me.VerilerDataSet
        '
        'Yedek2_bilgiTableAdapter
        '
        Me.Yedek2_bilgiTableAdapter.ClearBeforeFill = True
        '
        'Yedek2_tatilBindingSource
        '
        Me.Yedek2_tatilBindingSource.DataMember = "yedek2_tatil"
        Me.Yedek2_tatilBindingSource.DataSource = Me.VerilerDataSet
        '
        'Yedek2_tatilTableAdapter
        '
        Me.Yedek2_tatilTableAdapter.ClearBeforeFill = True
        '
        'Yedek2_bilgiDataGridView
        '
        Me.Yedek2_bilgiDataGridView.AllowUserToAddRows = False
        Me.Yedek2_bilgiDataGridView.AllowUserToDeleteRows = False
        Me.Yedek2_bilgiDataGridView.AllowUserToOrderColumns = True
        Me.Yedek2_bilgiDataGridView.AllowUserToResizeColumns = False
        Me.Yedek2_bilgiDataGridView.AllowUserToResizeRows = False
        Me.Yedek2_bilgiDataGridView.AutoGenerateColumns = False
        Me.Yedek2_bilgiDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Yedek2_bilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek2_bilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn169, Me.DataGridViewTextBoxColumn170, Me.DataGridViewTextBoxColumn171, Me.DataGridViewTextBoxColumn172, Me.DataGridViewTextBoxColumn173, Me.DataGridViewTextBoxColumn177})
        Me.Yedek2_bilgiDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Yedek2_bilgiDataGridView.DataSource = Me.Yedek2_bilgiBindingSource
        Me.Yedek2_bilgiDataGridView.Location = New System.Drawing.Point(406, 55)
        Me.Yedek2_bilgiDataGridView.MultiSelect = False
        Me.Yedek2_bilgiDataGridView.Name = "Yedek2_bilgiDataGridView"
        Me.Yedek2_bilgiDataGridView.ReadOnly = True
        Me.Yedek2_bilgiDataGridView.RowHeadersVisible = False
        Me.Yedek2_bilgiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Yedek2_bilgiDataGridView.Size = New System.Drawing.Size(59, 36)
        Me.Yedek2_bilgiDataGridView.TabIndex = 207
        '
        'DataGridViewTextBoxColumn169
        '
        Me.DataGridViewTextBoxColumn169.DataPropertyName = "yedek_no"
        Me.DataGridViewTextBoxColumn169.HeaderText = "yedek_no"
        Me.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        Me.DataGridViewTextBoxColumn169.ReadOnly = True
        Me.DataGridViewTextBoxColumn169.Visible = False
        '
        'DataGridViewTextBoxColumn170
        '
        Me.DataGridViewTextBoxColumn170.DataPropertyName = "yedek_adi"
        Me.DataGridViewTextBoxColumn170.HeaderText = "Yedegin Adi"
        Me.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        Me.DataGridViewTextBoxColumn170.ReadOnly = True
        Me.DataGridViewTextBoxColumn170.Width = 150
        '
        'DataGridViewTextBoxColumn171
        '
        Me.DataGridViewTextBoxColumn171.DataPropertyName = "picker_baslangic"
        Me.DataGridViewTextBoxColumn171.HeaderText = "Baslangic Tarihi"
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        Me.DataGridViewTextBoxColumn171.ReadOnly = True
        Me.DataGridViewTextBoxColumn171.Width = 120
        '
        'DataGridViewTextBoxColumn172
        '
        Me.DataGridViewTextBoxColumn172.DataPropertyName = "picker_bitis"
        Me.DataGridViewTextBoxColumn172.HeaderText = "Bitis Tarihi"
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        Me.DataGridViewTextBoxColumn172.ReadOnly = True
        Me.DataGridViewTextBoxColumn172.Width = 120
        '
        'DataGridViewTextBoxColumn173
        '
        Me.DataGridViewTextBoxColumn173.DataPropertyName = "ogretmen_sayisi"
        Me.DataGridViewTextBoxColumn173.HeaderText = "ogretmen_sayisi"
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        Me.DataGridViewTextBoxColumn173.ReadOnly = True
        Me.DataGridViewTextBoxColumn173.Visible = False
        '
        'DataGridViewTextBoxColumn177
        '
        Me.DataGridViewTextBoxColumn177.DataPropertyName = "ogretmenin_turu"
        Me.DataGridViewTextBoxColumn177.HeaderText = "ogretmenin_turu"
        Me.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177"
        Me.DataGridViewTextBoxColumn177.ReadOnly = True
        Me.DataGridViewTextBoxColumn177.Visible = False
        '
        'Yedek2_isleme_kapali_satirlarDataGridView
        '
        Me.Yedek2_isleme_kapali_satirlarDataGridView.AllowUserToAddRows = False
        Me.Yedek2_isleme_kapali_satirlarDataGridView.AutoGenerateColumns = False
        Me.Yedek2_isleme_kapali_satirlarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek2_isleme_kapali_satirlarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118})
        Me.Yedek2_isleme_kapali_satirlarDataGridView.DataSource = Me.Yedek2_isleme_kapali_satirlarBindingSource
        Me.Yedek2_isleme_kapali_satirlarDataGridView.Location = New System.Drawing.Point(540, 169)
        Me.Yedek2_isleme_kapali_satirlarDataGridView.Name = "Yedek2_isleme_kapali_satirlarDataGridView"
        Me.Yedek2_isleme_kapali_satirlarDataGridView.Size = New System.Drawing.Size(43, 58)
        Me.Yedek2_isleme_kapali_satirlarDataGridView.TabIndex = 211
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "yedek_no"
        Me.DataGridViewTextBoxColumn117.HeaderText = "yedek_no"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "satir_no"
        Me.DataGridViewTextBoxColumn118.HeaderText = "satir_no"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        '
        'Yedek2_tatilDataGridView
        '
        Me.Yedek2_tatilDataGridView.AllowUserToAddRows = False
        Me.Yedek2_tatilDataGridView.AutoGenerateColumns = False
        Me.Yedek2_tatilDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek2_tatilDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114})
        Me.Yedek2_tatilDataGridView.DataSource = Me.Yedek2_tatilBindingSource
        Me.Yedek2_tatilDataGridView.Location = New System.Drawing.Point(540, 117)
        Me.Yedek2_tatilDataGridView.Name = "Yedek2_tatilDataGridView"
        Me.Yedek2_tatilDataGridView.Size = New System.Drawing.Size(25, 46)
        Me.Yedek2_tatilDataGridView.TabIndex = 212
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "yedek_no"
        Me.DataGridViewTextBoxColumn69.HeaderText = "yedek_no"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "sut01"
        Me.DataGridViewTextBoxColumn70.HeaderText = "sut01"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "sut02"
        Me.DataGridViewTextBoxColumn71.HeaderText = "sut02"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "sut03"
        Me.DataGridViewTextBoxColumn72.HeaderText = "sut03"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "sut04"
        Me.DataGridViewTextBoxColumn73.HeaderText = "sut04"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "sut05"
        Me.DataGridViewTextBoxColumn74.HeaderText = "sut05"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "sut06"
        Me.DataGridViewTextBoxColumn75.HeaderText = "sut06"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "sut07"
        Me.DataGridViewTextBoxColumn76.HeaderText = "sut07"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "sut08"
        Me.DataGridViewTextBoxColumn77.HeaderText = "sut08"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "sut09"
        Me.DataGridViewTextBoxColumn78.HeaderText = "sut09"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "sut10"
        Me.DataGridViewTextBoxColumn79.HeaderText = "sut10"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "sut11"
        Me.DataGridViewTextBoxColumn80.HeaderText = "sut11"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "sut12"
        Me.DataGridViewTextBoxColumn81.HeaderText = "sut12"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "sut13"
        Me.DataGridViewTextBoxColumn82.HeaderText = "sut13"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "sut14"
        Me.DataGridViewTextBoxColumn83.HeaderText = "sut14"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "sut15"
        Me.DataGridViewTextBoxColumn84.HeaderText = "sut15"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "sut16"
        Me.DataGridViewTextBoxColumn85.HeaderText = "sut16"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "sut17"
        Me.DataGridViewTextBoxColumn86.HeaderText = "sut17"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "sut18"
        Me.DataGridViewTextBoxColumn87.HeaderText = "sut18"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "sut19"
        Me.DataGridViewTextBoxColumn88.HeaderText = "sut19"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "sut20"
        Me.DataGridViewTextBoxColumn89.HeaderText = "sut20"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "sut21"
        Me.DataGridViewTextBoxColumn90.HeaderText = "sut21"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "sut22"
        Me.DataGridViewTextBoxColumn91.HeaderText = "sut22"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "sut23"
        Me.DataGridViewTextBoxColumn92.HeaderText = "sut23"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "sut24"
        Me.DataGridViewTextBoxColumn93.HeaderText = "sut24"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "sut25"
        Me.DataGridViewTextBoxColumn94.HeaderText = "sut25"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "sut26"
        Me.DataGridViewTextBoxColumn95.HeaderText = "sut26"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "sut27"
        Me.DataGridViewTextBoxColumn96.HeaderText = "sut27"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "sut28"
        Me.DataGridViewTextBoxColumn97.HeaderText = "sut28"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "sut29"
        Me.DataGridViewTextBoxColumn98.HeaderText = "sut29"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "sut30"
        Me.DataGridViewTextBoxColumn99.HeaderText = "sut30"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "sut31"
        Me.DataGridViewTextBoxColumn100.HeaderText = "sut31"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "sut32"
        Me.DataGridViewTextBoxColumn101.HeaderText = "sut32"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "sut33"
        Me.DataGridViewTextBoxColumn102.HeaderText = "sut33"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "sut34"
        Me.DataGridViewTextBoxColumn103.HeaderText = "sut34"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "sut35"
        Me.DataGridViewTextBoxColumn104.HeaderText = "sut35"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "sut36"
        Me.DataGridViewTextBoxColumn105.HeaderText = "sut36"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "sut37"
        Me.DataGridViewTextBoxColumn106.HeaderText = "sut37"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "sut38"
        Me.DataGridViewTextBoxColumn107.HeaderText = "sut38"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "sut39"
        Me.DataGridViewTextBoxColumn108.HeaderText = "sut39"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "sut40"
        Me.DataGridViewTextBoxColumn109.HeaderText = "sut40"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "sut41"
        Me.DataGridViewTextBoxColumn110.HeaderText = "sut41"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "sut42"
        Me.DataGridViewTextBoxColumn111.HeaderText = "sut42"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "sut43"
        Me.DataGridViewTextBoxColumn112.HeaderText = "sut43"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "sut44"
        Me.DataGridViewTextBoxColumn113.HeaderText = "sut44"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "sut45"
        Me.DataGridViewTextBoxColumn114.HeaderText = "sut45"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        '
        'Yedek2_dgv7DataGridView
        '
        Me.Yedek2_dgv7DataGridView.AllowUserToAddRows = False
        Me.Yedek2_dgv7DataGridView.AutoGenerateColumns = False
        Me.Yedek2_dgv7DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek2_dgv7DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn115})
        Me.Yedek2_dgv7DataGridView.DataSource = Me.Yedek2_dgv7BindingSource
        Me.Yedek2_dgv7DataGridView.Location = New System.Drawing.Point(571, 117)
        Me.Yedek2_dgv7DataGridView.Name = "Yedek2_dgv7DataGridView"
        Me.Yedek2_dgv7DataGridView.Size = New System.Drawing.Size(26, 46)
        Me.Yedek2_dgv7DataGridView.TabIndex = 213
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "yedek_no"
        Me.DataGridViewTextBoxColumn66.HeaderText = "yedek_no"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "sut01"
        Me.DataGridViewTextBoxColumn67.HeaderText = "sut01"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "sut02"
        Me.DataGridViewTextBoxColumn68.HeaderText = "sut02"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "Satir_no"
        Me.DataGridViewTextBoxColumn115.HeaderText = "Satir_no"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        '
        'Yedek2_ana_tabloDataGridView
        '
        Me.Yedek2_ana_tabloDataGridView.AllowUserToAddRows = False
        Me.Yedek2_ana_tabloDataGridView.AutoGenerateColumns = False
        Me.Yedek2_ana_tabloDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek2_ana_tabloDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120})
        Me.Yedek2_ana_tabloDataGridView.DataSource = Me.Yedek2_ana_tabloBindingSource
        Me.Yedek2_ana_tabloDataGridView.Location = New System.Drawing.Point(603, 155)
        Me.Yedek2_ana_tabloDataGridView.Name = "Yedek2_ana_tabloDataGridView"
        Me.Yedek2_ana_tabloDataGridView.Size = New System.Drawing.Size(23, 32)
        Me.Yedek2_ana_tabloDataGridView.TabIndex = 210
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "yedek_no"
        Me.DataGridViewTextBoxColumn3.HeaderText = "yedek_no"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "sut01"
        Me.DataGridViewTextBoxColumn4.HeaderText = "sut01"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "sut02"
        Me.DataGridViewTextBoxColumn5.HeaderText = "sut02"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "sut03"
        Me.DataGridViewTextBoxColumn6.HeaderText = "sut03"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "sut04"
        Me.DataGridViewTextBoxColumn7.HeaderText = "sut04"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "sut05"
        Me.DataGridViewTextBoxColumn8.HeaderText = "sut05"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "sut06"
        Me.DataGridViewTextBoxColumn9.HeaderText = "sut06"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "sut07"
        Me.DataGridViewTextBoxColumn10.HeaderText = "sut07"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "sut08"
        Me.DataGridViewTextBoxColumn11.HeaderText = "sut08"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "sut09"
        Me.DataGridViewTextBoxColumn12.HeaderText = "sut09"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "sut10"
        Me.DataGridViewTextBoxColumn13.HeaderText = "sut10"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "sut11"
        Me.DataGridViewTextBoxColumn14.HeaderText = "sut11"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "sut12"
        Me.DataGridViewTextBoxColumn15.HeaderText = "sut12"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "sut13"
        Me.DataGridViewTextBoxColumn16.HeaderText = "sut13"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "sut14"
        Me.DataGridViewTextBoxColumn17.HeaderText = "sut14"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "sut15"
        Me.DataGridViewTextBoxColumn18.HeaderText = "sut15"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "sut16"
        Me.DataGridViewTextBoxColumn19.HeaderText = "sut16"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "sut17"
        Me.DataGridViewTextBoxColumn20.HeaderText = "sut17"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "sut18"
        Me.DataGridViewTextBoxColumn21.HeaderText = "sut18"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "sut19"
        Me.DataGridViewTextBoxColumn22.HeaderText = "sut19"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "sut20"
        Me.DataGridViewTextBoxColumn23.HeaderText = "sut20"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "sut21"
        Me.DataGridViewTextBoxColumn24.HeaderText = "sut21"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "sut22"
        Me.DataGridViewTextBoxColumn25.HeaderText = "sut22"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "sut23"
        Me.DataGridViewTextBoxColumn26.HeaderText = "sut23"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "sut24"
        Me.DataGridViewTextBoxColumn27.HeaderText = "sut24"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "sut25"
        Me.DataGridViewTextBoxColumn28.HeaderText = "sut25"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "sut26"
        Me.DataGridViewTextBoxColumn29.HeaderText = "sut26"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "sut27"
        Me.DataGridViewTextBoxColumn30.HeaderText = "sut27"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "sut28"
        Me.DataGridViewTextBoxColumn31.HeaderText = "sut28"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "sut29"
        Me.DataGridViewTextBoxColumn32.HeaderText = "sut29"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "sut30"
        Me.DataGridViewTextBoxColumn33.HeaderText = "sut30"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "sut31"
        Me.DataGridViewTextBoxColumn34.HeaderText = "sut31"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "sut32"
        Me.DataGridViewTextBoxColumn35.HeaderText = "sut32"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "sut33"
        Me.DataGridViewTextBoxColumn36.HeaderText = "sut33"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "sut34"
        Me.DataGridViewTextBoxColumn37.HeaderText = "sut34"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "sut35"
        Me.DataGridViewTextBoxColumn38.HeaderText = "sut35"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "sut36"
        Me.DataGridViewTextBoxColumn39.HeaderText = "sut36"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "sut37"
        Me.DataGridViewTextBoxColumn40.HeaderText = "sut37"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "sut38"
        Me.DataGridViewTextBoxColumn41.HeaderText = "sut38"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "sut39"
        Me.DataGridViewTextBoxColumn42.HeaderText = "sut39"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "sut40"
        Me.DataGridViewTextBoxColumn43.HeaderText = "sut40"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "sut41"
        Me.DataGridViewTextBoxColumn44.HeaderText = "sut41"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "sut42"
        Me.DataGridViewTextBoxColumn45.HeaderText = "sut42"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "sut43"
        Me.DataGridViewTextBoxColumn46.HeaderText = "sut43"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "sut44"
        Me.DataGridViewTextBoxColumn47.HeaderText = "sut44"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "sut45"
        Me.DataGridViewTextBoxColumn48.HeaderText = "sut45"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "sut46"
        Me.DataGridViewTextBoxColumn49.HeaderText = "sut46"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "sut47"
        Me.DataGridViewTextBoxColumn50.HeaderText = "sut47"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "sut48"
        Me.DataGridViewTextBoxColumn116.HeaderText = "sut48"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "sut49"
        Me.DataGridViewTextBoxColumn119.HeaderText = "sut49"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "satir_no"
        Me.DataGridViewTextBoxColumn120.HeaderText = "satir_no"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        '
        'Yedek_Sabit_HucrelerDataGridView
        '
        Me.Yedek_Sabit_HucrelerDataGridView.AllowUserToAddRows = False
        Me.Yedek_Sabit_HucrelerDataGridView.AutoGenerateColumns = False
        Me.Yedek_Sabit_HucrelerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek_Sabit_HucrelerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn166, Me.DataGridViewTextBoxColumn167, Me.DataGridViewTextBoxColumn168, Me.Cinsi})
        Me.Yedek_Sabit_HucrelerDataGridView.DataSource = Me.Yedek_Sabit_HucrelerBindingSource
        Me.Yedek_Sabit_HucrelerDataGridView.Location = New System.Drawing.Point(508, 55)
        Me.Yedek_Sabit_HucrelerDataGridView.Name = "Yedek_Sabit_HucrelerDataGridView"
        Me.Yedek_Sabit_HucrelerDataGridView.Size = New System.Drawing.Size(44, 56)
        Me.Yedek_Sabit_HucrelerDataGridView.TabIndex = 208
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "Yedek_no"
        Me.DataGridViewTextBoxColumn166.HeaderText = "Yedek_no"
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.DataPropertyName = "Satir_No"
        Me.DataGridViewTextBoxColumn167.HeaderText = "Satir_No"
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.DataPropertyName = "Sutun_No"
        Me.DataGridViewTextBoxColumn168.HeaderText = "Sutun_No"
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        '
        'Cinsi
        '
        Me.Cinsi.DataPropertyName = "Cinsi"
        Me.Cinsi.HeaderText = "Cinsi"
        Me.Cinsi.Name = "Cinsi"
        '
        'Yedek_rehberlik_kulupDataGridView
        '
        Me.Yedek_rehberlik_kulupDataGridView.AllowUserToAddRows = False
        Me.Yedek_rehberlik_kulupDataGridView.AutoGenerateColumns = False
        Me.Yedek_rehberlik_kulupDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek_rehberlik_kulupDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165})
        Me.Yedek_rehberlik_kulupDataGridView.DataSource = Me.Yedek_rehberlik_kulupBindingSource
        Me.Yedek_rehberlik_kulupDataGridView.Location = New System.Drawing.Point(508, 117)
        Me.Yedek_rehberlik_kulupDataGridView.Name = "Yedek_rehberlik_kulupDataGridView"
        Me.Yedek_rehberlik_kulupDataGridView.Size = New System.Drawing.Size(26, 36)
        Me.Yedek_rehberlik_kulupDataGridView.TabIndex = 209
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "yedek_no"
        Me.DataGridViewTextBoxColumn162.HeaderText = "yedek_no"
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "satir_no"
        Me.DataGridViewTextBoxColumn163.HeaderText = "satir_no"
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "sutun_no"
        Me.DataGridViewTextBoxColumn164.HeaderText = "sutun_no"
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "turu"
        Me.DataGridViewTextBoxColumn165.HeaderText = "turu"
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        '
        'Yedek2_dgv6BindingSource
        '
        Me.Yedek2_dgv6BindingSource.DataMember = "yedek2_dgv6"
        Me.Yedek2_dgv6BindingSource.DataSource = Me.VerilerDataSet
        '
        'Yedek2_dgv6DataGridView
        '
        Me.Yedek2_dgv6DataGridView.AllowUserToAddRows = False
        Me.Yedek2_dgv6DataGridView.AutoGenerateColumns = False
        Me.Yedek2_dgv6DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek2_dgv6DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn121})
        Me.Yedek2_dgv6DataGridView.DataSource = Me.Yedek2_dgv6BindingSource
        Me.Yedek2_dgv6DataGridView.Location = New System.Drawing.Point(603, 117)
        Me.Yedek2_dgv6DataGridView.Name = "Yedek2_dgv6DataGridView"
        Me.Yedek2_dgv6DataGridView.Size = New System.Drawing.Size(36, 36)
        Me.Yedek2_dgv6DataGridView.TabIndex = 213
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "yedek_no"
        Me.DataGridViewTextBoxColumn51.HeaderText = "yedek_no"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "sut01"
        Me.DataGridViewTextBoxColumn52.HeaderText = "sut01"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "sut02"
        Me.DataGridViewTextBoxColumn53.HeaderText = "sut02"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "sut03"
        Me.DataGridViewTextBoxColumn54.HeaderText = "sut03"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "sut04"
        Me.DataGridViewTextBoxColumn55.HeaderText = "sut04"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "sut05"
        Me.DataGridViewTextBoxColumn56.HeaderText = "sut05"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "sut06"
        Me.DataGridViewTextBoxColumn57.HeaderText = "sut06"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "sut07"
        Me.DataGridViewTextBoxColumn58.HeaderText = "sut07"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "sut08"
        Me.DataGridViewTextBoxColumn59.HeaderText = "sut08"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "sut09"
        Me.DataGridViewTextBoxColumn60.HeaderText = "sut09"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "sut10"
        Me.DataGridViewTextBoxColumn61.HeaderText = "sut10"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "sut11"
        Me.DataGridViewTextBoxColumn62.HeaderText = "sut11"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "sut12"
        Me.DataGridViewTextBoxColumn63.HeaderText = "sut12"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "sut13"
        Me.DataGridViewTextBoxColumn64.HeaderText = "sut13"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "sut14"
        Me.DataGridViewTextBoxColumn65.HeaderText = "sut14"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "Satir_no"
        Me.DataGridViewTextBoxColumn121.HeaderText = "Satir_no"
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        '
        'Form39
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(275, 98)
        Me.Controls.Add(Me.Yedek2_dgv6DataGridView)
        Me.Controls.Add(Me.Yedek2_isleme_kapali_satirlarDataGridView)
        Me.Controls.Add(Me.Yedek2_tatilDataGridView)
        Me.Controls.Add(Me.Yedek2_dgv7DataGridView)
        Me.Controls.Add(Me.Yedek2_ana_tabloDataGridView)
        Me.Controls.Add(Me.Yedek_Sabit_HucrelerDataGridView)
        Me.Controls.Add(Me.Yedek_rehberlik_kulupDataGridView)
        Me.Controls.Add(Me.Yedek2_bilgiDataGridView)
        Me.Controls.Add(Me.Yedek_bilgiDataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form39"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Otomatik Yedekleme"
        CType(Me.Yedek_bilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek_dagilimBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek_rehberlik_kulupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek_Sabit_HucrelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_isleme_kapali_satirlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_dgv7BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_ana_tabloBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek_bilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_bilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_tatilBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_bilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_isleme_kapali_satirlarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_tatilDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_dgv7DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_ana_tabloDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek_Sabit_HucrelerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek_rehberlik_kulupDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_dgv6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_dgv6DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Yedek_bilgiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek_bilgiTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek_bilgiTableAdapter
    Friend WithEvents TableAdapterManager As Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Yedek_dagilimTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek_dagilimTableAdapter
    Friend WithEvents Yedek_dagilimBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek_rehberlik_kulupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek_Sabit_HucrelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_isleme_kapali_satirlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_dgv7BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_ana_tabloBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek_bilgiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yedek2_bilgiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_tatilBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn169 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn170 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn171 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn172 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn173 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn177 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents DataGridViewTextBoxColumn100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
