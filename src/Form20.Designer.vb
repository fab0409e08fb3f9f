<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form20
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button3 = New System.Windows.Forms.Button()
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
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.panmy_sabit_pt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.panmy_sabit_sl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.panmy_sabit_cr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.panmy_sabit_pr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.panmy_sabit_cm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Location = New System.Drawing.Point(43, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(406, 100)
        Me.Panel1.TabIndex = 0
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(65, 52)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(274, 24)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Gorevlendirme Ogretmenleriniz Icin"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(65, 22)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(211, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Kendi Ogretmenleriniz Icin"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = Global.Ekderspuantaj.My.Resources.Resources.oksag
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(194, 152)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 32)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "       TAMAM"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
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
        Me.KurumDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.hesaplama_yontemi, Me.mudur_sabit_pt, Me.mudur_sabit_sl, Me.mudur_sabit_cr, Me.mudur_sabit_pr, Me.mudur_sabit_cm, Me.mudury_sabit_pt, Me.mudury_sabit_sl, Me.mudury_sabit_cr, Me.mudury_sabit_pr, Me.mudury_sabit_cm, Me.mudurby_sabit_pt, Me.mudurby_sabit_sl, Me.mudurby_sabit_cr, Me.mudurby_sabit_pr, Me.mudurby_sabit_cm, Me.rehberlikci_sabit_pt, Me.rehberlikci_sabit_sl, Me.rehberlikci_sabit_cr, Me.rehberlikci_sabit_pr, Me.rehberlikci_sabit_cm, Me.panmy_sabit_pt, Me.panmy_sabit_sl, Me.panmy_sabit_cr, Me.panmy_sabit_pr, Me.panmy_sabit_cm})
        Me.KurumDataGridView.DataSource = Me.KurumBindingSource
        Me.KurumDataGridView.Location = New System.Drawing.Point(660, 71)
        Me.KurumDataGridView.Name = "KurumDataGridView"
        Me.KurumDataGridView.Size = New System.Drawing.Size(57, 65)
        Me.KurumDataGridView.TabIndex = 3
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
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "veriyolu"
        Me.DataGridViewTextBoxColumn7.HeaderText = "veriyolu"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "mudur_sabit_ekders"
        Me.DataGridViewTextBoxColumn8.HeaderText = "mudur_sabit_ekders"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "mudury_sabit_ekders"
        Me.DataGridViewTextBoxColumn9.HeaderText = "mudury_sabit_ekders"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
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
        'panmy_sabit_pt
        '
        Me.panmy_sabit_pt.DataPropertyName = "panmy_sabit_pt"
        Me.panmy_sabit_pt.HeaderText = "panmy_sabit_pt"
        Me.panmy_sabit_pt.Name = "panmy_sabit_pt"
        '
        'panmy_sabit_sl
        '
        Me.panmy_sabit_sl.DataPropertyName = "panmy_sabit_sl"
        Me.panmy_sabit_sl.HeaderText = "panmy_sabit_sl"
        Me.panmy_sabit_sl.Name = "panmy_sabit_sl"
        '
        'panmy_sabit_cr
        '
        Me.panmy_sabit_cr.DataPropertyName = "panmy_sabit_cr"
        Me.panmy_sabit_cr.HeaderText = "panmy_sabit_cr"
        Me.panmy_sabit_cr.Name = "panmy_sabit_cr"
        '
        'panmy_sabit_pr
        '
        Me.panmy_sabit_pr.DataPropertyName = "panmy_sabit_pr"
        Me.panmy_sabit_pr.HeaderText = "panmy_sabit_pr"
        Me.panmy_sabit_pr.Name = "panmy_sabit_pr"
        '
        'panmy_sabit_cm
        '
        Me.panmy_sabit_cm.DataPropertyName = "panmy_sabit_cm"
        Me.panmy_sabit_cm.HeaderText = "panmy_sabit_cm"
        Me.panmy_sabit_cm.Name = "panmy_sabit_cm"
        '
        'Form20
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(502, 204)
        Me.Controls.Add(Me.KurumDataGridView)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form20"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ogretmen Turu Secimi"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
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
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hesaplama_yontemi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudur_sabit_pt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudur_sabit_sl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudur_sabit_cr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudur_sabit_pr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudur_sabit_cm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudury_sabit_pt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudury_sabit_sl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudury_sabit_cr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudury_sabit_pr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudury_sabit_cm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudurby_sabit_pt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudurby_sabit_sl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudurby_sabit_cr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudurby_sabit_pr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudurby_sabit_cm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rehberlikci_sabit_pt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rehberlikci_sabit_sl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rehberlikci_sabit_cr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rehberlikci_sabit_pr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rehberlikci_sabit_cm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents panmy_sabit_pt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents panmy_sabit_sl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents panmy_sabit_cr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents panmy_sabit_pr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents panmy_sabit_cm As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
