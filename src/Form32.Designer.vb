<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form32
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
        Dim Ogretmen_koduLabel As System.Windows.Forms.Label
        Dim AdiLabel As System.Windows.Forms.Label
        Dim BransiLabel As System.Windows.Forms.Label
        Dim Kayit_noLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.OgretmenlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VerilerDataSet = New Ekderspuantaj.verilerDataSet()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DevamsizlikDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ozur_durumu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DevamsizlikBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BransiLabel1 = New System.Windows.Forms.Label()
        Me.AdiLabel1 = New System.Windows.Forms.Label()
        Me.Ogretmen_koduLabel1 = New System.Windows.Forms.Label()
        Me.Kayit_noLabel1 = New System.Windows.Forms.Label()
        Me.OgretmenlerTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.ogretmenlerTableAdapter()
        Me.TableAdapterManager = New Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager()
        Me.DevamsizlikTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.devamsizlikTableAdapter()
        Me.Devamsizlik_detayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Devamsizlik_detayTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.devamsizlik_detayTableAdapter()
        Ogretmen_koduLabel = New System.Windows.Forms.Label()
        AdiLabel = New System.Windows.Forms.Label()
        BransiLabel = New System.Windows.Forms.Label()
        Kayit_noLabel = New System.Windows.Forms.Label()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DevamsizlikDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DevamsizlikBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Devamsizlik_detayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Ogretmen_koduLabel
        '
        Ogretmen_koduLabel.AutoSize = True
        Ogretmen_koduLabel.Location = New System.Drawing.Point(1021, 115)
        Ogretmen_koduLabel.Name = "Ogretmen_koduLabel"
        Ogretmen_koduLabel.Size = New System.Drawing.Size(81, 13)
        Ogretmen_koduLabel.TabIndex = 7
        Ogretmen_koduLabel.Text = "ogretmen kodu:"
        '
        'AdiLabel
        '
        AdiLabel.AutoSize = True
        AdiLabel.Location = New System.Drawing.Point(13, 18)
        AdiLabel.Name = "AdiLabel"
        AdiLabel.Size = New System.Drawing.Size(63, 13)
        AdiLabel.TabIndex = 8
        AdiLabel.Text = "Adi Soyadi :"
        '
        'BransiLabel
        '
        BransiLabel.AutoSize = True
        BransiLabel.Location = New System.Drawing.Point(34, 43)
        BransiLabel.Name = "BransiLabel"
        BransiLabel.Size = New System.Drawing.Size(42, 13)
        BransiLabel.TabIndex = 9
        BransiLabel.Text = "Bransi :"
        '
        'Kayit_noLabel
        '
        Kayit_noLabel.AutoSize = True
        Kayit_noLabel.Location = New System.Drawing.Point(1055, 138)
        Kayit_noLabel.Name = "Kayit_noLabel"
        Kayit_noLabel.Size = New System.Drawing.Size(47, 13)
        Kayit_noLabel.TabIndex = 8
        Kayit_noLabel.Text = "kayit no:"
        '
        'OgretmenlerDataGridView
        '
        Me.OgretmenlerDataGridView.AllowUserToAddRows = False
        Me.OgretmenlerDataGridView.AllowUserToDeleteRows = False
        Me.OgretmenlerDataGridView.AllowUserToResizeColumns = False
        Me.OgretmenlerDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OgretmenlerDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.OgretmenlerDataGridView.AutoGenerateColumns = False
        Me.OgretmenlerDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OgretmenlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgretmenlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.OgretmenlerDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OgretmenlerDataGridView.DataSource = Me.OgretmenlerBindingSource
        Me.OgretmenlerDataGridView.Location = New System.Drawing.Point(13, 18)
        Me.OgretmenlerDataGridView.MultiSelect = False
        Me.OgretmenlerDataGridView.Name = "OgretmenlerDataGridView"
        Me.OgretmenlerDataGridView.ReadOnly = True
        Me.OgretmenlerDataGridView.RowHeadersVisible = False
        Me.OgretmenlerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OgretmenlerDataGridView.Size = New System.Drawing.Size(270, 318)
        Me.OgretmenlerDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "adi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Adi Soyadi"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 130
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "bransi"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Bransi"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'OgretmenlerBindingSource
        '
        Me.OgretmenlerBindingSource.DataMember = "ogretmenler"
        Me.OgretmenlerBindingSource.DataSource = Me.VerilerDataSet
        '
        'VerilerDataSet
        '
        Me.VerilerDataSet.DataSetName = "verilerDataSet"
        Me.VerilerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.OgretmenlerDataGridView)
        Me.Panel1.Location = New System.Drawing.Point(13, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(298, 396)
        Me.Panel1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = My.Resources.Resources.oksag
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(25, 342)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(246, 47)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "OGRETMENI SEC"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(298, 23)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "OGRETMENI SECINIZ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(317, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(624, 23)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "DEVAMSIZLIK KAYITLARI"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.DevamsizlikDataGridView)
        Me.Panel2.Controls.Add(BransiLabel)
        Me.Panel2.Controls.Add(AdiLabel)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Location = New System.Drawing.Point(317, 38)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(624, 396)
        Me.Panel2.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(82, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "----"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(82, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "----"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = My.Resources.Resources.sil
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(314, 342)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(180, 47)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "SECILI KAYDI SIL"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DevamsizlikDataGridView
        '
        Me.DevamsizlikDataGridView.AllowUserToAddRows = False
        Me.DevamsizlikDataGridView.AllowUserToDeleteRows = False
        Me.DevamsizlikDataGridView.AllowUserToResizeColumns = False
        Me.DevamsizlikDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DevamsizlikDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DevamsizlikDataGridView.AutoGenerateColumns = False
        Me.DevamsizlikDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DevamsizlikDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DevamsizlikDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.ozur_durumu, Me.DataGridViewTextBoxColumn8})
        Me.DevamsizlikDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DevamsizlikDataGridView.DataSource = Me.DevamsizlikBindingSource
        Me.DevamsizlikDataGridView.Location = New System.Drawing.Point(16, 69)
        Me.DevamsizlikDataGridView.MultiSelect = False
        Me.DevamsizlikDataGridView.Name = "DevamsizlikDataGridView"
        Me.DevamsizlikDataGridView.ReadOnly = True
        Me.DevamsizlikDataGridView.RowHeadersVisible = False
        Me.DevamsizlikDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DevamsizlikDataGridView.Size = New System.Drawing.Size(590, 267)
        Me.DevamsizlikDataGridView.TabIndex = 10
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "baslangic"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Baslangic"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "bitis"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Bitis"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "turu"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Turu"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'ozur_durumu
        '
        Me.ozur_durumu.DataPropertyName = "ozur_durumu"
        Me.ozur_durumu.HeaderText = "Ozur Durumu"
        Me.ozur_durumu.Name = "ozur_durumu"
        Me.ozur_durumu.ReadOnly = True
        Me.ozur_durumu.Width = 120
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "aciklama"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Aciklama"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'DevamsizlikBindingSource
        '
        Me.DevamsizlikBindingSource.DataMember = "devamsizlik"
        Me.DevamsizlikBindingSource.DataSource = Me.VerilerDataSet
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = My.Resources.Resources.verilericekpng
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(128, 342)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(180, 47)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "YENI KAYIT EKLE"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'BransiLabel1
        '
        Me.BransiLabel1.AutoSize = True
        Me.BransiLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OgretmenlerBindingSource, "bransi", True))
        Me.BransiLabel1.Location = New System.Drawing.Point(1055, 215)
        Me.BransiLabel1.Name = "BransiLabel1"
        Me.BransiLabel1.Size = New System.Drawing.Size(19, 13)
        Me.BransiLabel1.TabIndex = 10
        Me.BransiLabel1.Text = "----"
        '
        'AdiLabel1
        '
        Me.AdiLabel1.AutoSize = True
        Me.AdiLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OgretmenlerBindingSource, "adi", True))
        Me.AdiLabel1.Location = New System.Drawing.Point(1055, 188)
        Me.AdiLabel1.Name = "AdiLabel1"
        Me.AdiLabel1.Size = New System.Drawing.Size(19, 13)
        Me.AdiLabel1.TabIndex = 9
        Me.AdiLabel1.Text = "----"
        '
        'Ogretmen_koduLabel1
        '
        Me.Ogretmen_koduLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OgretmenlerBindingSource, "ogretmen_kodu", True))
        Me.Ogretmen_koduLabel1.Location = New System.Drawing.Point(1108, 115)
        Me.Ogretmen_koduLabel1.Name = "Ogretmen_koduLabel1"
        Me.Ogretmen_koduLabel1.Size = New System.Drawing.Size(100, 23)
        Me.Ogretmen_koduLabel1.TabIndex = 8
        Me.Ogretmen_koduLabel1.Text = "Label3"
        '
        'Kayit_noLabel1
        '
        Me.Kayit_noLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DevamsizlikBindingSource, "kayit_no", True))
        Me.Kayit_noLabel1.Location = New System.Drawing.Point(1108, 138)
        Me.Kayit_noLabel1.Name = "Kayit_noLabel1"
        Me.Kayit_noLabel1.Size = New System.Drawing.Size(100, 23)
        Me.Kayit_noLabel1.TabIndex = 9
        Me.Kayit_noLabel1.Text = "Label3"
        '
        'OgretmenlerTableAdapter
        '
        Me.OgretmenlerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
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
        Me.TableAdapterManager.yedek2_tatilTableAdapter = Nothing
        '
        'DevamsizlikTableAdapter
        '
        Me.DevamsizlikTableAdapter.ClearBeforeFill = True
        '
        'Devamsizlik_detayBindingSource
        '
        Me.Devamsizlik_detayBindingSource.DataMember = "devamsizlik_detay"
        Me.Devamsizlik_detayBindingSource.DataSource = Me.VerilerDataSet
        '
        'Devamsizlik_detayTableAdapter
        '
        Me.Devamsizlik_detayTableAdapter.ClearBeforeFill = True
        '
        'Form32
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(954, 449)
        Me.Controls.Add(Kayit_noLabel)
        Me.Controls.Add(Me.Kayit_noLabel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BransiLabel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AdiLabel1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Ogretmen_koduLabel)
        Me.Controls.Add(Me.Ogretmen_koduLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form32"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Devamsizlik Islemleri"
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DevamsizlikDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DevamsizlikBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Devamsizlik_detayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VerilerDataSet As Ekderspuantaj.verilerDataSet
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.ogretmenlerTableAdapter
    Friend WithEvents TableAdapterManager As Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BransiLabel1 As System.Windows.Forms.Label
    Friend WithEvents AdiLabel1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Ogretmen_koduLabel1 As System.Windows.Forms.Label
    Friend WithEvents DevamsizlikBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DevamsizlikTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.devamsizlikTableAdapter
    Friend WithEvents DevamsizlikDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Kayit_noLabel1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ozur_durumu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Devamsizlik_detayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Devamsizlik_detayTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.devamsizlik_detayTableAdapter
End Class
