<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Yedek_bilgiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yedek_bilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VerilerDataSet = New Ekderspuantaj.verilerDataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Yedek_bilgiTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek_bilgiTableAdapter()
        Me.TableAdapterManager = New Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager()
        Me.Yedek_dagilimTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek_dagilimTableAdapter()
        Me.Yedek_dagilimBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek_rehberlik_kulupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek_rehberlik_kulupTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek_rehberlik_kulupTableAdapter()
        Me.Yedek_Sabit_HucrelerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek_Sabit_HucrelerTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.Yedek_Sabit_HucrelerTableAdapter()
        Me.Yedek2_bilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_bilgiTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_bilgiTableAdapter()
        Me.Yedek2_tatilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_tatilTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_tatilTableAdapter()
        Me.Yedek2_dgv6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_dgv6TableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv6TableAdapter()
        Me.Yedek2_dgv7BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_dgv7TableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv7TableAdapter()
        Me.Yedek2_ana_tabloBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_ana_tabloTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_ana_tabloTableAdapter()
        Me.Yedek2_isleme_kapali_satirlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yedek2_isleme_kapali_satirlarTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.yedek2_isleme_kapali_satirlarTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.Yedek_bilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek_bilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek_dagilimBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek_rehberlik_kulupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek_Sabit_HucrelerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_bilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_tatilBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_dgv6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_dgv7BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_ana_tabloBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yedek2_isleme_kapali_satirlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(131, 109)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(224, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(128, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Alinacak Yedegin Adi"
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(115, 84)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 205
        Me.ExcelBekle.Text = "Yedeginiz Kaydediliyor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Yedek_bilgiDataGridView
        '
        Me.Yedek_bilgiDataGridView.AllowUserToAddRows = False
        Me.Yedek_bilgiDataGridView.AutoGenerateColumns = False
        Me.Yedek_bilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yedek_bilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.Yedek_bilgiDataGridView.DataSource = Me.Yedek_bilgiBindingSource
        Me.Yedek_bilgiDataGridView.Location = New System.Drawing.Point(596, 114)
        Me.Yedek_bilgiDataGridView.Name = "Yedek_bilgiDataGridView"
        Me.Yedek_bilgiDataGridView.Size = New System.Drawing.Size(84, 66)
        Me.Yedek_bilgiDataGridView.TabIndex = 205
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
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(99, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(284, 36)
        Me.Label2.TabIndex = 206
        Me.Label2.Text = "Hazirlamis Oldugunuz Tabloyu, Ileride Uzerinde Calismaya Devam Edebilmek Icin Bura" & _
    "dan Yedekleyebilirsiniz."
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
        'Yedek2_dgv6BindingSource
        '
        Me.Yedek2_dgv6BindingSource.DataMember = "yedek2_dgv6"
        Me.Yedek2_dgv6BindingSource.DataSource = Me.VerilerDataSet
        '
        'Yedek2_dgv6TableAdapter
        '
        Me.Yedek2_dgv6TableAdapter.ClearBeforeFill = True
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
        'Yedek2_isleme_kapali_satirlarBindingSource
        '
        Me.Yedek2_isleme_kapali_satirlarBindingSource.DataMember = "yedek2_isleme_kapali_satirlar"
        Me.Yedek2_isleme_kapali_satirlarBindingSource.DataSource = Me.VerilerDataSet
        '
        'Yedek2_isleme_kapali_satirlarTableAdapter
        '
        Me.Yedek2_isleme_kapali_satirlarTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = My.Resources.Resources.yedekle
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(159, 147)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(164, 40)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "        Yedeklemeye Basla"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(482, 245)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Yedek_bilgiDataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tabloyu Yedekleme"
        CType(Me.Yedek_bilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek_bilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek_dagilimBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek_rehberlik_kulupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek_Sabit_HucrelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_bilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_tatilBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_dgv6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_dgv7BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_ana_tabloBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yedek2_isleme_kapali_satirlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents VerilerDataSet As Ekderspuantaj.verilerDataSet
    Friend WithEvents Yedek_bilgiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek_bilgiTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek_bilgiTableAdapter
    Friend WithEvents TableAdapterManager As Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Yedek_dagilimTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek_dagilimTableAdapter
    Friend WithEvents Yedek_dagilimBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek_bilgiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Yedek_rehberlik_kulupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek_rehberlik_kulupTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek_rehberlik_kulupTableAdapter
    Friend WithEvents Yedek_Sabit_HucrelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek_Sabit_HucrelerTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.Yedek_Sabit_HucrelerTableAdapter
    Friend WithEvents Yedek2_bilgiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_bilgiTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_bilgiTableAdapter
    Friend WithEvents Yedek2_tatilBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_tatilTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_tatilTableAdapter
    Friend WithEvents Yedek2_dgv6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_dgv6TableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv6TableAdapter
    Friend WithEvents Yedek2_dgv7BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_dgv7TableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv7TableAdapter
    Friend WithEvents Yedek2_ana_tabloBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_ana_tabloTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_ana_tabloTableAdapter
    Friend WithEvents Yedek2_isleme_kapali_satirlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_isleme_kapali_satirlarTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_isleme_kapali_satirlarTableAdapter

End Class
