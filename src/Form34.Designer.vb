<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form34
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.VerilerDataSet = New Ekderspuantaj.verilerDataSet()
        Me.KurumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KurumTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.kurumTableAdapter()
        Me.TableAdapterManager = New Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager()
        Me.KurumDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = Global.Ekderspuantaj.My.Resources.Resources.Excel
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(88, 157)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 42)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "          Raporu Olustur"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(42, 105)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 205
        Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VerilerDataSet
        '
        Me.VerilerDataSet.DataSetName = "verilerDataSet"
        Me.VerilerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KurumBindingSource
        '
        Me.KurumBindingSource.DataMember = "kurum"
        Me.KurumBindingSource.DataSource = Me.VerilerDataSet
        '
        'KurumTableAdapter
        '
        Me.KurumTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.kurumTableAdapter = Me.KurumTableAdapter
        Me.TableAdapterManager.ogretmenlerTableAdapter = Nothing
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
        'KurumDataGridView
        '
        Me.KurumDataGridView.AllowUserToAddRows = False
        Me.KurumDataGridView.AutoGenerateColumns = False
        Me.KurumDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KurumDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.KurumDataGridView.DataSource = Me.KurumBindingSource
        Me.KurumDataGridView.Location = New System.Drawing.Point(530, 47)
        Me.KurumDataGridView.Name = "KurumDataGridView"
        Me.KurumDataGridView.Size = New System.Drawing.Size(52, 53)
        Me.KurumDataGridView.TabIndex = 206
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "kurum_adi"
        Me.DataGridViewTextBoxColumn1.HeaderText = "kurum_adi"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "il_ilce"
        Me.DataGridViewTextBoxColumn2.HeaderText = "il_ilce"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "duzenleyen_ad"
        Me.DataGridViewTextBoxColumn3.HeaderText = "duzenleyen_ad"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "duzenleyen_unvan"
        Me.DataGridViewTextBoxColumn4.HeaderText = "duzenleyen_unvan"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "onaylayan_ad"
        Me.DataGridViewTextBoxColumn5.HeaderText = "onaylayan_ad"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "onaylayan_unvan"
        Me.DataGridViewTextBoxColumn6.HeaderText = "onaylayan_unvan"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(32, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(272, 42)
        Me.Label1.TabIndex = 207
        Me.Label1.Text = "          Secmis Oldugunuz Puantaj Tarih Araligina Ait Devamsizlik Defteri Excel Rapo" & _
    "runuzu Olusturabilirsiniz."
        '
        'Form34
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(336, 287)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.KurumDataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form34"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Devamsizlik Defteri"
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents VerilerDataSet As Ekderspuantaj.verilerDataSet
    Friend WithEvents KurumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KurumTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.kurumTableAdapter
    Friend WithEvents TableAdapterManager As Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents KurumDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
