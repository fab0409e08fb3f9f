<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form19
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.VeriyoluTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.OpenFD2 = New System.Windows.Forms.OpenFileDialog()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.NobetDataSet = New Ekderspuantaj.NobetDataSet()
        Me.Ogretmen_bilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ogretmen_bilgiTableAdapter = New Ekderspuantaj.NobetDataSetTableAdapters.ogretmen_bilgiTableAdapter()
        Me.TableAdapterManager = New Ekderspuantaj.NobetDataSetTableAdapters.TableAdapterManager()
        Me.Ogretmen_bilgiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.VerilerDataSet = New Ekderspuantaj.verilerDataSet()
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenlerTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.ogretmenlerTableAdapter()
        Me.TableAdapterManager1 = New Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager()
        Me.Ek_ders_bilgileriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ek_ders_bilgileriTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.ek_ders_bilgileriTableAdapter()
        Me.Ek_ders_bilgileriDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EskiVTDataSet = New Ekderspuantaj.EskiVTDataSet()
        Me.OgretmenlerBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenlerTableAdapter1 = New Ekderspuantaj.EskiVTDataSetTableAdapters.ogretmenlerTableAdapter()
        Me.TableAdapterManager2 = New Ekderspuantaj.EskiVTDataSetTableAdapters.TableAdapterManager()
        Me.OgretmenlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NobetDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ogretmen_bilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ogretmen_bilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ek_ders_bilgileriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ek_ders_bilgileriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EskiVTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(17, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(552, 23)
        Me.Label10.TabIndex = 223
        Me.Label10.Text = "Kasif Nobet Atama Programinizin Veritabanini Bulun"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.Button9)
        Me.Panel4.Controls.Add(Me.VeriyoluTextBox)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Location = New System.Drawing.Point(17, 39)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(552, 139)
        Me.Panel4.TabIndex = 222
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(30, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(490, 33)
        Me.Label1.TabIndex = 219
        Me.Label1.Text = "NOT : Nobet Atama Programinizin Veritabani, (Belgelerim) Klasorunuzdeki (Kasif No" & _
            "bet Atama) Adli Klasorde (Tampon) Dizini Altinda (Asistan.MDB) Adiyla Yer Alir."
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button9.Image = My.Resources.Resources.asagi1
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(187, 50)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(177, 36)
        Me.Button9.TabIndex = 218
        Me.Button9.Text = "BILGILERI CEK"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'VeriyoluTextBox
        '
        Me.VeriyoluTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VeriyoluTextBox.Location = New System.Drawing.Point(30, 22)
        Me.VeriyoluTextBox.MaxLength = 255
        Me.VeriyoluTextBox.Name = "VeriyoluTextBox"
        Me.VeriyoluTextBox.Size = New System.Drawing.Size(409, 20)
        Me.VeriyoluTextBox.TabIndex = 217
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.gozat2
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(445, 20)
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
        Me.Label2.Location = New System.Drawing.Point(17, 181)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(552, 23)
        Me.Label2.TabIndex = 225
        Me.Label2.Text = "Ogretmen Nobet Gunlerine Ait Alinan Veriler"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.DataGridView1)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Location = New System.Drawing.Point(17, 205)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(552, 321)
        Me.Panel2.TabIndex = 224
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.Location = New System.Drawing.Point(115, 26)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(320, 220)
        Me.DataGridView1.TabIndex = 219
        '
        'Column1
        '
        Me.Column1.HeaderText = "OGRETMEN"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 150
        '
        'Column2
        '
        Me.Column2.HeaderText = "NOBET GUNU"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 150
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = My.Resources.Resources.aktar
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(115, 252)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(320, 40)
        Me.Button1.TabIndex = 218
        Me.Button1.Text = "NOBET GUNLERINI PROGRAMA KAYDET"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'NobetDataSet
        '
        Me.NobetDataSet.DataSetName = "NobetDataSet"
        Me.NobetDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ogretmen_bilgiBindingSource
        '
        Me.Ogretmen_bilgiBindingSource.DataMember = "ogretmen_bilgi"
        Me.Ogretmen_bilgiBindingSource.DataSource = Me.NobetDataSet
        '
        'Ogretmen_bilgiTableAdapter
        '
        Me.Ogretmen_bilgiTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ogretmen_bilgiTableAdapter = Me.Ogretmen_bilgiTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ekderspuantaj.NobetDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Ogretmen_bilgiDataGridView
        '
        Me.Ogretmen_bilgiDataGridView.AllowUserToAddRows = False
        Me.Ogretmen_bilgiDataGridView.AutoGenerateColumns = False
        Me.Ogretmen_bilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ogretmen_bilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn7})
        Me.Ogretmen_bilgiDataGridView.DataSource = Me.Ogretmen_bilgiBindingSource
        Me.Ogretmen_bilgiDataGridView.Location = New System.Drawing.Point(704, 113)
        Me.Ogretmen_bilgiDataGridView.Name = "Ogretmen_bilgiDataGridView"
        Me.Ogretmen_bilgiDataGridView.Size = New System.Drawing.Size(40, 46)
        Me.Ogretmen_bilgiDataGridView.TabIndex = 226
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ogretmen"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ogretmen"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "nobet_dagilimi"
        Me.DataGridViewTextBoxColumn7.HeaderText = "nobet_dagilimi"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(167, 232)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 429
        Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyiniz..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VerilerDataSet
        '
        Me.VerilerDataSet.DataSetName = "verilerDataSet"
        Me.VerilerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OgretmenlerBindingSource
        '
        Me.OgretmenlerBindingSource.DataMember = "ogretmenler"
        Me.OgretmenlerBindingSource.DataSource = Me.VerilerDataSet
        '
        'OgretmenlerTableAdapter
        '
        Me.OgretmenlerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.ders_programlari_detayTableAdapter = Nothing
        Me.TableAdapterManager1.ders_programlariTableAdapter = Nothing
        Me.TableAdapterManager1.ek_ders_bilgileriTableAdapter = Nothing
        Me.TableAdapterManager1.kurulum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager1.kurumTableAdapter = Nothing
        Me.TableAdapterManager1.ogretmenlerTableAdapter = Me.OgretmenlerTableAdapter
        Me.TableAdapterManager1.UpdateOrder = Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.yedek_bilgiTableAdapter = Nothing
        Me.TableAdapterManager1.yedek_dagilimTableAdapter = Nothing
        Me.TableAdapterManager1.yedek_rehberlik_kulupTableAdapter = Nothing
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
        'Ek_ders_bilgileriDataGridView
        '
        Me.Ek_ders_bilgileriDataGridView.AllowUserToAddRows = False
        Me.Ek_ders_bilgileriDataGridView.AutoGenerateColumns = False
        Me.Ek_ders_bilgileriDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ek_ders_bilgileriDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.Ek_ders_bilgileriDataGridView.DataSource = Me.Ek_ders_bilgileriBindingSource
        Me.Ek_ders_bilgileriDataGridView.Location = New System.Drawing.Point(704, 218)
        Me.Ek_ders_bilgileriDataGridView.Name = "Ek_ders_bilgileriDataGridView"
        Me.Ek_ders_bilgileriDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.Ek_ders_bilgileriDataGridView.TabIndex = 429
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ek_ders_kodu"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ek_ders_kodu"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ek_ders_adi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ek_ders_adi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'EskiVTDataSet
        '
        Me.EskiVTDataSet.DataSetName = "EskiVTDataSet"
        Me.EskiVTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OgretmenlerBindingSource1
        '
        Me.OgretmenlerBindingSource1.DataMember = "ogretmenler"
        Me.OgretmenlerBindingSource1.DataSource = Me.EskiVTDataSet
        '
        'OgretmenlerTableAdapter1
        '
        Me.OgretmenlerTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.ders_programlari_detayTableAdapter = Nothing
        Me.TableAdapterManager2.ders_programlariTableAdapter = Nothing
        Me.TableAdapterManager2.ek_ders_bilgileriTableAdapter = Nothing
        Me.TableAdapterManager2.kurulum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager2.kurumTableAdapter = Nothing
        Me.TableAdapterManager2.ogretmenlerTableAdapter = Me.OgretmenlerTableAdapter1
        Me.TableAdapterManager2.UpdateOrder = Ekderspuantaj.EskiVTDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager2.yedek_bilgiTableAdapter = Nothing
        Me.TableAdapterManager2.yedek_dagilimTableAdapter = Nothing
        '
        'OgretmenlerDataGridView
        '
        Me.OgretmenlerDataGridView.AllowUserToAddRows = False
        Me.OgretmenlerDataGridView.AutoGenerateColumns = False
        Me.OgretmenlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgretmenlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.OgretmenlerDataGridView.DataSource = Me.OgretmenlerBindingSource
        Me.OgretmenlerDataGridView.Location = New System.Drawing.Point(826, 113)
        Me.OgretmenlerDataGridView.Name = "OgretmenlerDataGridView"
        Me.OgretmenlerDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.OgretmenlerDataGridView.TabIndex = 429
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "adi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "adi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'Form19
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(585, 546)
        Me.Controls.Add(Me.OgretmenlerDataGridView)
        Me.Controls.Add(Me.Ek_ders_bilgileriDataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Ogretmen_bilgiDataGridView)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form19"
        Me.Text = "Kasif Nobet Atama Programindan Nobet Bilgilerini Cekme"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NobetDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ogretmen_bilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ogretmen_bilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ek_ders_bilgileriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ek_ders_bilgileriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EskiVTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents VeriyoluTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents OpenFD2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NobetDataSet As Ekderspuantaj.NobetDataSet
    Friend WithEvents Ogretmen_bilgiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ogretmen_bilgiTableAdapter As Ekderspuantaj.NobetDataSetTableAdapters.ogretmen_bilgiTableAdapter
    Friend WithEvents TableAdapterManager As Ekderspuantaj.NobetDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ogretmen_bilgiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents VerilerDataSet As Ekderspuantaj.verilerDataSet
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.ogretmenlerTableAdapter
    Friend WithEvents TableAdapterManager1 As Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ek_ders_bilgileriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ek_ders_bilgileriTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.ek_ders_bilgileriTableAdapter
    Friend WithEvents Ek_ders_bilgileriDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EskiVTDataSet As Ekderspuantaj.EskiVTDataSet
    Friend WithEvents OgretmenlerBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerTableAdapter1 As Ekderspuantaj.EskiVTDataSetTableAdapters.ogretmenlerTableAdapter
    Friend WithEvents TableAdapterManager2 As Ekderspuantaj.EskiVTDataSetTableAdapters.TableAdapterManager
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
