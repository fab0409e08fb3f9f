<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Kurulum_bilgiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kurulum_bilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VerilerDataSet = New Ekderspuantaj.verilerDataSet()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Kurulum_bilgiTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.kurulum_bilgiTableAdapter()
        Me.TableAdapterManager = New Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        CType(Me.Kurulum_bilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kurulum_bilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(946, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 18)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Label4"
        '
        'Kurulum_bilgiDataGridView
        '
        Me.Kurulum_bilgiDataGridView.AllowUserToAddRows = False
        Me.Kurulum_bilgiDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Kurulum_bilgiDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Kurulum_bilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Kurulum_bilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.Kurulum_bilgiDataGridView.DataSource = Me.Kurulum_bilgiBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Kurulum_bilgiDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.Kurulum_bilgiDataGridView.Location = New System.Drawing.Point(1103, 141)
        Me.Kurulum_bilgiDataGridView.Name = "Kurulum_bilgiDataGridView"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Kurulum_bilgiDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Kurulum_bilgiDataGridView.Size = New System.Drawing.Size(31, 102)
        Me.Kurulum_bilgiDataGridView.TabIndex = 17
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "kod"
        Me.DataGridViewTextBoxColumn1.HeaderText = "kod"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "bilgi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "bilgi"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'Kurulum_bilgiBindingSource
        '
        Me.Kurulum_bilgiBindingSource.DataMember = "kurulum_bilgi"
        Me.Kurulum_bilgiBindingSource.DataSource = Me.VerilerDataSet
        '
        'VerilerDataSet
        '
        Me.VerilerDataSet.DataSetName = "verilerDataSet"
        Me.VerilerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(444, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(265, 19)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Versiyon : 5.9"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(1140, 36)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(87, 105)
        Me.WebBrowser1.TabIndex = 26
        Me.WebBrowser1.TabStop = False
        Me.WebBrowser1.Visible = False
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.Transparent
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(371, 301)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 430
        Me.ExcelBekle.Text = "Lutfen Bekleyiniz..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Kurulum_bilgiTableAdapter
        '
        Me.Kurulum_bilgiTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ek_ders_bilgileriTableAdapter = Nothing
        Me.TableAdapterManager.kurulum_bilgiTableAdapter = Me.Kurulum_bilgiTableAdapter
        Me.TableAdapterManager.kurumTableAdapter = Nothing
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
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Location = New System.Drawing.Point(46, 227)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(308, 35)
        Me.Label5.TabIndex = 452
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label9.Location = New System.Drawing.Point(46, 289)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(308, 35)
        Me.Label9.TabIndex = 453
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label10.Location = New System.Drawing.Point(46, 350)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(308, 35)
        Me.Label10.TabIndex = 454
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Location = New System.Drawing.Point(46, 412)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(308, 35)
        Me.Label2.TabIndex = 455
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Location = New System.Drawing.Point(632, 227)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(308, 35)
        Me.Label3.TabIndex = 456
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Location = New System.Drawing.Point(632, 289)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(308, 35)
        Me.Label11.TabIndex = 457
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.Location = New System.Drawing.Point(632, 410)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(308, 35)
        Me.Label12.TabIndex = 458
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Location = New System.Drawing.Point(749, 533)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(248, 32)
        Me.Label1.TabIndex = 459
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Location = New System.Drawing.Point(459, 641)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 68)
        Me.Label6.TabIndex = 460
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label13.Location = New System.Drawing.Point(820, 621)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(177, 18)
        Me.Label13.TabIndex = 461
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label14.Location = New System.Drawing.Point(820, 646)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(177, 18)
        Me.Label14.TabIndex = 462
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Location = New System.Drawing.Point(820, 671)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(177, 18)
        Me.Label15.TabIndex = 463
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Location = New System.Drawing.Point(779, 712)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(190, 22)
        Me.Label16.TabIndex = 472
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label25.Location = New System.Drawing.Point(-2, 49)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(98, 20)
        Me.Label25.TabIndex = 475
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label24.Location = New System.Drawing.Point(-2, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(113, 20)
        Me.Label24.TabIndex = 474
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.Ekderspuantaj.My.Resources.Resources.ek_ders_ana_fon2
        Me.ClientSize = New System.Drawing.Size(994, 743)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Kurulum_bilgiDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Brineren Yazilim A.S.         Müsteri Hizmetleri : 0 850 000 00 00"
        CType(Me.Kurulum_bilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kurulum_bilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents VerilerDataSet As Ekderspuantaj.verilerDataSet
    Friend WithEvents Kurulum_bilgiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kurulum_bilgiTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.kurulum_bilgiTableAdapter
    Friend WithEvents TableAdapterManager As Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Kurulum_bilgiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label

End Class
