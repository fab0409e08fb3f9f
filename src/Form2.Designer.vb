<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Il_ilceTextBox = New System.Windows.Forms.TextBox()
        Me.KurumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VerilerDataSet = New Ekderspuantaj.verilerDataSet()
        Me.Kurum_adiTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Duzenleyen_adTextBox = New System.Windows.Forms.TextBox()
        Me.Duzenleyen_unvanTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Onaylayan_unvanTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Onaylayan_adTextBox = New System.Windows.Forms.TextBox()
        Me.OpenFD2 = New System.Windows.Forms.OpenFileDialog()
        Me.VeriyoluTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.KurumTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.kurumTableAdapter()
        Me.TableAdapterManager = New Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DataGridView7 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn990 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Planlama_KalemleriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Planlama_KalemleriTableAdapter = New Ekderspuantaj.verilerDataSetTableAdapters.Planlama_KalemleriTableAdapter()
        Me.Planlama_KalemleriDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panmy_sabit_cmNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Panmy_sabit_prNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Panmy_sabit_crNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Panmy_sabit_slNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Panmy_sabit_ptNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Rehberlikci_sabit_cmNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Rehberlikci_sabit_prNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Rehberlikci_sabit_crNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Rehberlikci_sabit_slNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Rehberlikci_sabit_ptNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Mudurby_sabit_cmNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Mudurby_sabit_prNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Mudurby_sabit_crNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Mudurby_sabit_slNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Mudurby_sabit_ptNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Mudury_sabit_cmNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Mudury_sabit_prNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Mudury_sabit_crNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Mudury_sabit_slNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Mudury_sabit_ptNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Mudur_sabit_cmNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Mudur_sabit_prNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Mudur_sabit_crNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Mudur_sabit_slNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Mudur_sabit_ptNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Hesaplama_yontemiTextBox = New System.Windows.Forms.TextBox()
        Me.EskiVTDataSet = New Ekderspuantaj.EskiVTDataSet()
        Me.KurumBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.KurumTableAdapter1 = New Ekderspuantaj.EskiVTDataSetTableAdapters.kurumTableAdapter()
        Me.TableAdapterManager1 = New Ekderspuantaj.EskiVTDataSetTableAdapters.TableAdapterManager()
        Me.KurumDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.Panel1.SuspendLayout()
        CType(Me.KurumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.Planlama_KalemleriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Planlama_KalemleriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.Panmy_sabit_cmNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panmy_sabit_prNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panmy_sabit_crNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panmy_sabit_slNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panmy_sabit_ptNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rehberlikci_sabit_cmNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rehberlikci_sabit_prNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rehberlikci_sabit_crNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rehberlikci_sabit_slNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rehberlikci_sabit_ptNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mudurby_sabit_cmNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mudurby_sabit_prNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mudurby_sabit_crNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mudurby_sabit_slNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mudurby_sabit_ptNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mudury_sabit_cmNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mudury_sabit_prNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mudury_sabit_crNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mudury_sabit_slNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mudury_sabit_ptNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mudur_sabit_cmNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mudur_sabit_prNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mudur_sabit_crNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mudur_sabit_slNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mudur_sabit_ptNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.EskiVTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(552, 23)
        Me.Label3.TabIndex = 210
        Me.Label3.Text = "Kurumun Bilgileri"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Il_ilceTextBox)
        Me.Panel1.Controls.Add(Me.Kurum_adiTextBox)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(12, 68)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(552, 70)
        Me.Panel1.TabIndex = 209
        '
        'Il_ilceTextBox
        '
        Me.Il_ilceTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Il_ilceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KurumBindingSource, "il_ilce", True))
        Me.Il_ilceTextBox.Location = New System.Drawing.Point(96, 37)
        Me.Il_ilceTextBox.MaxLength = 100
        Me.Il_ilceTextBox.Name = "Il_ilceTextBox"
        Me.Il_ilceTextBox.Size = New System.Drawing.Size(433, 20)
        Me.Il_ilceTextBox.TabIndex = 2
        '
        'KurumBindingSource
        '
        Me.KurumBindingSource.DataMember = "kurum"
        Me.KurumBindingSource.DataSource = Me.VerilerDataSet
        '
        'VerilerDataSet
        '
        Me.VerilerDataSet.DataSetName = "verilerDataSet"
        Me.VerilerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Kurum_adiTextBox
        '
        Me.Kurum_adiTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Kurum_adiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KurumBindingSource, "kurum_adi", True))
        Me.Kurum_adiTextBox.Location = New System.Drawing.Point(96, 11)
        Me.Kurum_adiTextBox.MaxLength = 150
        Me.Kurum_adiTextBox.Name = "Kurum_adiTextBox"
        Me.Kurum_adiTextBox.Size = New System.Drawing.Size(433, 20)
        Me.Kurum_adiTextBox.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(40, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 209
        Me.Label2.Text = "IL / ILCE"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 200
        Me.Label1.Text = "KURUM ADI"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(273, 23)
        Me.Label4.TabIndex = 212
        Me.Label4.Text = "Puantaji Duzenleyenin"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Duzenleyen_adTextBox)
        Me.Panel2.Controls.Add(Me.Duzenleyen_unvanTextBox)
        Me.Panel2.Location = New System.Drawing.Point(12, 165)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(273, 70)
        Me.Panel2.TabIndex = 211
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(40, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 209
        Me.Label5.Text = "UNVANI"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(22, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 200
        Me.Label6.Text = "ADI SOYADI"
        '
        'Duzenleyen_adTextBox
        '
        Me.Duzenleyen_adTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Duzenleyen_adTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KurumBindingSource, "duzenleyen_ad", True))
        Me.Duzenleyen_adTextBox.Location = New System.Drawing.Point(96, 11)
        Me.Duzenleyen_adTextBox.MaxLength = 100
        Me.Duzenleyen_adTextBox.Name = "Duzenleyen_adTextBox"
        Me.Duzenleyen_adTextBox.Size = New System.Drawing.Size(160, 20)
        Me.Duzenleyen_adTextBox.TabIndex = 3
        '
        'Duzenleyen_unvanTextBox
        '
        Me.Duzenleyen_unvanTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Duzenleyen_unvanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KurumBindingSource, "duzenleyen_unvan", True))
        Me.Duzenleyen_unvanTextBox.Location = New System.Drawing.Point(96, 37)
        Me.Duzenleyen_unvanTextBox.MaxLength = 100
        Me.Duzenleyen_unvanTextBox.Name = "Duzenleyen_unvanTextBox"
        Me.Duzenleyen_unvanTextBox.Size = New System.Drawing.Size(160, 20)
        Me.Duzenleyen_unvanTextBox.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(291, 141)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(273, 23)
        Me.Label7.TabIndex = 214
        Me.Label7.Text = "Puantaji Onaylayanin"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Onaylayan_unvanTextBox)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Onaylayan_adTextBox)
        Me.Panel3.Location = New System.Drawing.Point(291, 165)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(273, 70)
        Me.Panel3.TabIndex = 213
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(37, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 209
        Me.Label8.Text = "UNVANI"
        '
        'Onaylayan_unvanTextBox
        '
        Me.Onaylayan_unvanTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Onaylayan_unvanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KurumBindingSource, "onaylayan_unvan", True))
        Me.Onaylayan_unvanTextBox.Location = New System.Drawing.Point(91, 37)
        Me.Onaylayan_unvanTextBox.MaxLength = 100
        Me.Onaylayan_unvanTextBox.Name = "Onaylayan_unvanTextBox"
        Me.Onaylayan_unvanTextBox.Size = New System.Drawing.Size(160, 20)
        Me.Onaylayan_unvanTextBox.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(19, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 13)
        Me.Label9.TabIndex = 200
        Me.Label9.Text = "ADI SOYADI"
        '
        'Onaylayan_adTextBox
        '
        Me.Onaylayan_adTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Onaylayan_adTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KurumBindingSource, "onaylayan_ad", True))
        Me.Onaylayan_adTextBox.Location = New System.Drawing.Point(91, 11)
        Me.Onaylayan_adTextBox.MaxLength = 100
        Me.Onaylayan_adTextBox.Name = "Onaylayan_adTextBox"
        Me.Onaylayan_adTextBox.Size = New System.Drawing.Size(160, 20)
        Me.Onaylayan_adTextBox.TabIndex = 5
        '
        'OpenFD2
        '
        Me.OpenFD2.FileName = "OpenFileDialog1"
        '
        'VeriyoluTextBox
        '
        Me.VeriyoluTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VeriyoluTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KurumBindingSource, "veriyolu", True))
        Me.VeriyoluTextBox.Location = New System.Drawing.Point(30, 14)
        Me.VeriyoluTextBox.MaxLength = 255
        Me.VeriyoluTextBox.Name = "VeriyoluTextBox"
        Me.VeriyoluTextBox.Size = New System.Drawing.Size(409, 20)
        Me.VeriyoluTextBox.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 238)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(552, 23)
        Me.Label10.TabIndex = 219
        Me.Label10.Text = "Kasif Veritabani Yolu (Kasif Programinizin Data Klasorundeki Peryod Adli Dosyayi " &
    "Bulun)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.VeriyoluTextBox)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Location = New System.Drawing.Point(12, 262)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(552, 50)
        Me.Panel4.TabIndex = 218
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.gozat2
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(445, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "       Gozat"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'KurumTableAdapter
        '
        Me.KurumTableAdapter.ClearBeforeFill = True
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
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Blue
        Me.Button4.Image = My.Resources.Resources.kaydet
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(389, 8)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(230, 36)
        Me.Button4.TabIndex = 21
        Me.Button4.Text = "        GUNCEL BILGILERI KAYDET"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button7.Image = My.Resources.Resources.video
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(880, 9)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(142, 32)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = "        Videolu Yardim"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(570, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(452, 23)
        Me.Label11.TabIndex = 221
        Me.Label11.Text = "Planlamaya Etki Eden Kalemler"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.DataGridView7)
        Me.Panel5.Location = New System.Drawing.Point(570, 68)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(452, 351)
        Me.Panel5.TabIndex = 220
        Me.Panel5.Visible = False
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(33, 220)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(385, 120)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = resources.GetString("Label12.Text")
        '
        'DataGridView7
        '
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.AllowUserToResizeColumns = False
        Me.DataGridView7.AllowUserToResizeRows = False
        Me.DataGridView7.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView7.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn990, Me.Column3})
        Me.DataGridView7.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView7.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView7.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridView7.Location = New System.Drawing.Point(33, 11)
        Me.DataGridView7.MultiSelect = False
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView7.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView7.RowHeadersVisible = False
        Me.DataGridView7.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView7.Size = New System.Drawing.Size(385, 200)
        Me.DataGridView7.TabIndex = 20
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Sec"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 35
        '
        'DataGridViewTextBoxColumn990
        '
        Me.DataGridViewTextBoxColumn990.HeaderText = "Veri Turu"
        Me.DataGridViewTextBoxColumn990.Name = "DataGridViewTextBoxColumn990"
        Me.DataGridViewTextBoxColumn990.ReadOnly = True
        Me.DataGridViewTextBoxColumn990.Width = 250
        '
        'Column3
        '
        Me.Column3.HeaderText = "Veri Kodu"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 80
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Button4)
        Me.Panel6.Location = New System.Drawing.Point(12, 509)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1010, 51)
        Me.Panel6.TabIndex = 222
        '
        'Planlama_KalemleriBindingSource
        '
        Me.Planlama_KalemleriBindingSource.DataMember = "Planlama_Kalemleri"
        Me.Planlama_KalemleriBindingSource.DataSource = Me.VerilerDataSet
        '
        'Planlama_KalemleriTableAdapter
        '
        Me.Planlama_KalemleriTableAdapter.ClearBeforeFill = True
        '
        'Planlama_KalemleriDataGridView
        '
        Me.Planlama_KalemleriDataGridView.AllowUserToAddRows = False
        Me.Planlama_KalemleriDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Planlama_KalemleriDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Planlama_KalemleriDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Planlama_KalemleriDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.Planlama_KalemleriDataGridView.DataSource = Me.Planlama_KalemleriBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Planlama_KalemleriDataGridView.DefaultCellStyle = DataGridViewCellStyle5
        Me.Planlama_KalemleriDataGridView.Location = New System.Drawing.Point(1057, 47)
        Me.Planlama_KalemleriDataGridView.Name = "Planlama_KalemleriDataGridView"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Planlama_KalemleriDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Planlama_KalemleriDataGridView.Size = New System.Drawing.Size(64, 62)
        Me.Planlama_KalemleriDataGridView.TabIndex = 222
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ek_ders_kodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ek_ders_kodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ek_ders_adi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ek_ders_adi"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(12, 315)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(552, 23)
        Me.Label13.TabIndex = 224
        Me.Label13.Text = "Sabit Ek Derslerinin Haftaici Gunlere Dagilimi"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label24)
        Me.Panel7.Controls.Add(Me.Panmy_sabit_cmNumericUpDown)
        Me.Panel7.Controls.Add(Me.Panmy_sabit_prNumericUpDown)
        Me.Panel7.Controls.Add(Me.Panmy_sabit_crNumericUpDown)
        Me.Panel7.Controls.Add(Me.Panmy_sabit_slNumericUpDown)
        Me.Panel7.Controls.Add(Me.Panmy_sabit_ptNumericUpDown)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.Rehberlikci_sabit_cmNumericUpDown)
        Me.Panel7.Controls.Add(Me.Rehberlikci_sabit_prNumericUpDown)
        Me.Panel7.Controls.Add(Me.Rehberlikci_sabit_crNumericUpDown)
        Me.Panel7.Controls.Add(Me.Rehberlikci_sabit_slNumericUpDown)
        Me.Panel7.Controls.Add(Me.Rehberlikci_sabit_ptNumericUpDown)
        Me.Panel7.Controls.Add(Me.Mudurby_sabit_cmNumericUpDown)
        Me.Panel7.Controls.Add(Me.Mudurby_sabit_prNumericUpDown)
        Me.Panel7.Controls.Add(Me.Mudurby_sabit_crNumericUpDown)
        Me.Panel7.Controls.Add(Me.Mudurby_sabit_slNumericUpDown)
        Me.Panel7.Controls.Add(Me.Mudurby_sabit_ptNumericUpDown)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Controls.Add(Me.Label19)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Controls.Add(Me.Mudury_sabit_cmNumericUpDown)
        Me.Panel7.Controls.Add(Me.Mudury_sabit_prNumericUpDown)
        Me.Panel7.Controls.Add(Me.Mudury_sabit_crNumericUpDown)
        Me.Panel7.Controls.Add(Me.Mudury_sabit_slNumericUpDown)
        Me.Panel7.Controls.Add(Me.Mudury_sabit_ptNumericUpDown)
        Me.Panel7.Controls.Add(Me.Mudur_sabit_cmNumericUpDown)
        Me.Panel7.Controls.Add(Me.Mudur_sabit_prNumericUpDown)
        Me.Panel7.Controls.Add(Me.Mudur_sabit_crNumericUpDown)
        Me.Panel7.Controls.Add(Me.Mudur_sabit_slNumericUpDown)
        Me.Panel7.Controls.Add(Me.Mudur_sabit_ptNumericUpDown)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Location = New System.Drawing.Point(12, 339)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(552, 171)
        Me.Panel7.TabIndex = 223
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(32, 112)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(171, 13)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "PANSIYON MUDUR YARDIMCISI"
        '
        'Panmy_sabit_cmNumericUpDown
        '
        Me.Panmy_sabit_cmNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "panmy_sabit_cm", True))
        Me.Panmy_sabit_cmNumericUpDown.Location = New System.Drawing.Point(416, 110)
        Me.Panmy_sabit_cmNumericUpDown.Name = "Panmy_sabit_cmNumericUpDown"
        Me.Panmy_sabit_cmNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Panmy_sabit_cmNumericUpDown.TabIndex = 39
        '
        'Panmy_sabit_prNumericUpDown
        '
        Me.Panmy_sabit_prNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "panmy_sabit_pr", True))
        Me.Panmy_sabit_prNumericUpDown.Location = New System.Drawing.Point(365, 110)
        Me.Panmy_sabit_prNumericUpDown.Name = "Panmy_sabit_prNumericUpDown"
        Me.Panmy_sabit_prNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Panmy_sabit_prNumericUpDown.TabIndex = 38
        '
        'Panmy_sabit_crNumericUpDown
        '
        Me.Panmy_sabit_crNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "panmy_sabit_cr", True))
        Me.Panmy_sabit_crNumericUpDown.Location = New System.Drawing.Point(314, 110)
        Me.Panmy_sabit_crNumericUpDown.Name = "Panmy_sabit_crNumericUpDown"
        Me.Panmy_sabit_crNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Panmy_sabit_crNumericUpDown.TabIndex = 37
        '
        'Panmy_sabit_slNumericUpDown
        '
        Me.Panmy_sabit_slNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "panmy_sabit_sl", True))
        Me.Panmy_sabit_slNumericUpDown.Location = New System.Drawing.Point(263, 110)
        Me.Panmy_sabit_slNumericUpDown.Name = "Panmy_sabit_slNumericUpDown"
        Me.Panmy_sabit_slNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Panmy_sabit_slNumericUpDown.TabIndex = 36
        '
        'Panmy_sabit_ptNumericUpDown
        '
        Me.Panmy_sabit_ptNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "panmy_sabit_pt", True))
        Me.Panmy_sabit_ptNumericUpDown.Location = New System.Drawing.Point(212, 110)
        Me.Panmy_sabit_ptNumericUpDown.Name = "Panmy_sabit_ptNumericUpDown"
        Me.Panmy_sabit_ptNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Panmy_sabit_ptNumericUpDown.TabIndex = 35
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(125, 137)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 13)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "REHBERLIKCI"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(69, 60)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(134, 13)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "MUDUR BASYARDIMCISI"
        '
        'Rehberlikci_sabit_cmNumericUpDown
        '
        Me.Rehberlikci_sabit_cmNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "rehberlikci_sabit_cm", True))
        Me.Rehberlikci_sabit_cmNumericUpDown.Location = New System.Drawing.Point(416, 135)
        Me.Rehberlikci_sabit_cmNumericUpDown.Name = "Rehberlikci_sabit_cmNumericUpDown"
        Me.Rehberlikci_sabit_cmNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Rehberlikci_sabit_cmNumericUpDown.TabIndex = 27
        '
        'Rehberlikci_sabit_prNumericUpDown
        '
        Me.Rehberlikci_sabit_prNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "rehberlikci_sabit_pr", True))
        Me.Rehberlikci_sabit_prNumericUpDown.Location = New System.Drawing.Point(365, 135)
        Me.Rehberlikci_sabit_prNumericUpDown.Name = "Rehberlikci_sabit_prNumericUpDown"
        Me.Rehberlikci_sabit_prNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Rehberlikci_sabit_prNumericUpDown.TabIndex = 26
        '
        'Rehberlikci_sabit_crNumericUpDown
        '
        Me.Rehberlikci_sabit_crNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "rehberlikci_sabit_cr", True))
        Me.Rehberlikci_sabit_crNumericUpDown.Location = New System.Drawing.Point(314, 135)
        Me.Rehberlikci_sabit_crNumericUpDown.Name = "Rehberlikci_sabit_crNumericUpDown"
        Me.Rehberlikci_sabit_crNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Rehberlikci_sabit_crNumericUpDown.TabIndex = 25
        '
        'Rehberlikci_sabit_slNumericUpDown
        '
        Me.Rehberlikci_sabit_slNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "rehberlikci_sabit_sl", True))
        Me.Rehberlikci_sabit_slNumericUpDown.Location = New System.Drawing.Point(263, 135)
        Me.Rehberlikci_sabit_slNumericUpDown.Name = "Rehberlikci_sabit_slNumericUpDown"
        Me.Rehberlikci_sabit_slNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Rehberlikci_sabit_slNumericUpDown.TabIndex = 24
        '
        'Rehberlikci_sabit_ptNumericUpDown
        '
        Me.Rehberlikci_sabit_ptNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "rehberlikci_sabit_pt", True))
        Me.Rehberlikci_sabit_ptNumericUpDown.Location = New System.Drawing.Point(212, 135)
        Me.Rehberlikci_sabit_ptNumericUpDown.Name = "Rehberlikci_sabit_ptNumericUpDown"
        Me.Rehberlikci_sabit_ptNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Rehberlikci_sabit_ptNumericUpDown.TabIndex = 23
        '
        'Mudurby_sabit_cmNumericUpDown
        '
        Me.Mudurby_sabit_cmNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "mudurby_sabit_cm", True))
        Me.Mudurby_sabit_cmNumericUpDown.Location = New System.Drawing.Point(416, 58)
        Me.Mudurby_sabit_cmNumericUpDown.Name = "Mudurby_sabit_cmNumericUpDown"
        Me.Mudurby_sabit_cmNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Mudurby_sabit_cmNumericUpDown.TabIndex = 17
        '
        'Mudurby_sabit_prNumericUpDown
        '
        Me.Mudurby_sabit_prNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "mudurby_sabit_pr", True))
        Me.Mudurby_sabit_prNumericUpDown.Location = New System.Drawing.Point(365, 58)
        Me.Mudurby_sabit_prNumericUpDown.Name = "Mudurby_sabit_prNumericUpDown"
        Me.Mudurby_sabit_prNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Mudurby_sabit_prNumericUpDown.TabIndex = 16
        '
        'Mudurby_sabit_crNumericUpDown
        '
        Me.Mudurby_sabit_crNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "mudurby_sabit_cr", True))
        Me.Mudurby_sabit_crNumericUpDown.Location = New System.Drawing.Point(314, 58)
        Me.Mudurby_sabit_crNumericUpDown.Name = "Mudurby_sabit_crNumericUpDown"
        Me.Mudurby_sabit_crNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Mudurby_sabit_crNumericUpDown.TabIndex = 15
        '
        'Mudurby_sabit_slNumericUpDown
        '
        Me.Mudurby_sabit_slNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "mudurby_sabit_sl", True))
        Me.Mudurby_sabit_slNumericUpDown.Location = New System.Drawing.Point(263, 58)
        Me.Mudurby_sabit_slNumericUpDown.Name = "Mudurby_sabit_slNumericUpDown"
        Me.Mudurby_sabit_slNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Mudurby_sabit_slNumericUpDown.TabIndex = 14
        '
        'Mudurby_sabit_ptNumericUpDown
        '
        Me.Mudurby_sabit_ptNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "mudurby_sabit_pt", True))
        Me.Mudurby_sabit_ptNumericUpDown.Location = New System.Drawing.Point(212, 58)
        Me.Mudurby_sabit_ptNumericUpDown.Name = "Mudurby_sabit_ptNumericUpDown"
        Me.Mudurby_sabit_ptNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Mudurby_sabit_ptNumericUpDown.TabIndex = 13
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(416, 14)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 15)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "CUM"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.Location = New System.Drawing.Point(365, 14)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 15)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "PER"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.Location = New System.Drawing.Point(314, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 15)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = "CAR"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.Location = New System.Drawing.Point(263, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 15)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "SAL"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.Location = New System.Drawing.Point(212, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 15)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "PTS"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mudury_sabit_cmNumericUpDown
        '
        Me.Mudury_sabit_cmNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "mudury_sabit_cm", True))
        Me.Mudury_sabit_cmNumericUpDown.Location = New System.Drawing.Point(416, 84)
        Me.Mudury_sabit_cmNumericUpDown.Name = "Mudury_sabit_cmNumericUpDown"
        Me.Mudury_sabit_cmNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Mudury_sabit_cmNumericUpDown.TabIndex = 22
        '
        'Mudury_sabit_prNumericUpDown
        '
        Me.Mudury_sabit_prNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "mudury_sabit_pr", True))
        Me.Mudury_sabit_prNumericUpDown.Location = New System.Drawing.Point(365, 84)
        Me.Mudury_sabit_prNumericUpDown.Name = "Mudury_sabit_prNumericUpDown"
        Me.Mudury_sabit_prNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Mudury_sabit_prNumericUpDown.TabIndex = 21
        '
        'Mudury_sabit_crNumericUpDown
        '
        Me.Mudury_sabit_crNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "mudury_sabit_cr", True))
        Me.Mudury_sabit_crNumericUpDown.Location = New System.Drawing.Point(314, 84)
        Me.Mudury_sabit_crNumericUpDown.Name = "Mudury_sabit_crNumericUpDown"
        Me.Mudury_sabit_crNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Mudury_sabit_crNumericUpDown.TabIndex = 20
        '
        'Mudury_sabit_slNumericUpDown
        '
        Me.Mudury_sabit_slNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "mudury_sabit_sl", True))
        Me.Mudury_sabit_slNumericUpDown.Location = New System.Drawing.Point(263, 84)
        Me.Mudury_sabit_slNumericUpDown.Name = "Mudury_sabit_slNumericUpDown"
        Me.Mudury_sabit_slNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Mudury_sabit_slNumericUpDown.TabIndex = 19
        '
        'Mudury_sabit_ptNumericUpDown
        '
        Me.Mudury_sabit_ptNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "mudury_sabit_pt", True))
        Me.Mudury_sabit_ptNumericUpDown.Location = New System.Drawing.Point(212, 84)
        Me.Mudury_sabit_ptNumericUpDown.Name = "Mudury_sabit_ptNumericUpDown"
        Me.Mudury_sabit_ptNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Mudury_sabit_ptNumericUpDown.TabIndex = 18
        '
        'Mudur_sabit_cmNumericUpDown
        '
        Me.Mudur_sabit_cmNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "mudur_sabit_cm", True))
        Me.Mudur_sabit_cmNumericUpDown.Location = New System.Drawing.Point(416, 32)
        Me.Mudur_sabit_cmNumericUpDown.Name = "Mudur_sabit_cmNumericUpDown"
        Me.Mudur_sabit_cmNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Mudur_sabit_cmNumericUpDown.TabIndex = 12
        '
        'Mudur_sabit_prNumericUpDown
        '
        Me.Mudur_sabit_prNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "mudur_sabit_pr", True))
        Me.Mudur_sabit_prNumericUpDown.Location = New System.Drawing.Point(365, 32)
        Me.Mudur_sabit_prNumericUpDown.Name = "Mudur_sabit_prNumericUpDown"
        Me.Mudur_sabit_prNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Mudur_sabit_prNumericUpDown.TabIndex = 11
        '
        'Mudur_sabit_crNumericUpDown
        '
        Me.Mudur_sabit_crNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "mudur_sabit_cr", True))
        Me.Mudur_sabit_crNumericUpDown.Location = New System.Drawing.Point(314, 32)
        Me.Mudur_sabit_crNumericUpDown.Name = "Mudur_sabit_crNumericUpDown"
        Me.Mudur_sabit_crNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Mudur_sabit_crNumericUpDown.TabIndex = 10
        '
        'Mudur_sabit_slNumericUpDown
        '
        Me.Mudur_sabit_slNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "mudur_sabit_sl", True))
        Me.Mudur_sabit_slNumericUpDown.Location = New System.Drawing.Point(263, 32)
        Me.Mudur_sabit_slNumericUpDown.Name = "Mudur_sabit_slNumericUpDown"
        Me.Mudur_sabit_slNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Mudur_sabit_slNumericUpDown.TabIndex = 9
        '
        'Mudur_sabit_ptNumericUpDown
        '
        Me.Mudur_sabit_ptNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KurumBindingSource, "mudur_sabit_pt", True))
        Me.Mudur_sabit_ptNumericUpDown.Location = New System.Drawing.Point(212, 32)
        Me.Mudur_sabit_ptNumericUpDown.Name = "Mudur_sabit_ptNumericUpDown"
        Me.Mudur_sabit_ptNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.Mudur_sabit_ptNumericUpDown.TabIndex = 8
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(90, 86)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(113, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "MUDUR YARDIMCISI"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(155, 36)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "MUDUR"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.Location = New System.Drawing.Point(570, 422)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(452, 23)
        Me.Label16.TabIndex = 226
        Me.Label16.Text = "Ek Ders Hesaplama Yontemi"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.RadioButton2)
        Me.Panel8.Controls.Add(Me.RadioButton1)
        Me.Panel8.Location = New System.Drawing.Point(570, 446)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(452, 57)
        Me.Panel8.TabIndex = 225
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(33, 30)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(366, 17)
        Me.RadioButton2.TabIndex = 19
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "MAAS KARSILIGINA ULASTIGI GUNDEN SONRA EK DERSLERI YAZ"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(33, 7)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(228, 17)
        Me.RadioButton1.TabIndex = 18
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "EK DERSLERI HAFTA ICINE ESIT DAGIT"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Hesaplama_yontemiTextBox
        '
        Me.Hesaplama_yontemiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KurumBindingSource, "hesaplama_yontemi", True))
        Me.Hesaplama_yontemiTextBox.Location = New System.Drawing.Point(1057, 118)
        Me.Hesaplama_yontemiTextBox.Name = "Hesaplama_yontemiTextBox"
        Me.Hesaplama_yontemiTextBox.Size = New System.Drawing.Size(64, 20)
        Me.Hesaplama_yontemiTextBox.TabIndex = 227
        '
        'EskiVTDataSet
        '
        Me.EskiVTDataSet.DataSetName = "EskiVTDataSet"
        Me.EskiVTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KurumBindingSource1
        '
        Me.KurumBindingSource1.DataMember = "kurum"
        Me.KurumBindingSource1.DataSource = Me.EskiVTDataSet
        '
        'KurumTableAdapter1
        '
        Me.KurumTableAdapter1.ClearBeforeFill = True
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
        Me.TableAdapterManager1.ek_ders_bilgileriTableAdapter = Nothing
        Me.TableAdapterManager1.kurulum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager1.kurumTableAdapter = Me.KurumTableAdapter1
        Me.TableAdapterManager1.ogretmenlerTableAdapter = Nothing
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
        'KurumDataGridView
        '
        Me.KurumDataGridView.AllowUserToAddRows = False
        Me.KurumDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.KurumDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.KurumDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KurumDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32})
        Me.KurumDataGridView.DataSource = Me.KurumBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KurumDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.KurumDataGridView.Location = New System.Drawing.Point(1228, 262)
        Me.KurumDataGridView.Name = "KurumDataGridView"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.KurumDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.KurumDataGridView.Size = New System.Drawing.Size(16, 37)
        Me.KurumDataGridView.TabIndex = 227
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "kurum_adi"
        Me.DataGridViewTextBoxColumn3.HeaderText = "kurum_adi"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "il_ilce"
        Me.DataGridViewTextBoxColumn4.HeaderText = "il_ilce"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "duzenleyen_ad"
        Me.DataGridViewTextBoxColumn5.HeaderText = "duzenleyen_ad"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "duzenleyen_unvan"
        Me.DataGridViewTextBoxColumn6.HeaderText = "duzenleyen_unvan"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "onaylayan_ad"
        Me.DataGridViewTextBoxColumn7.HeaderText = "onaylayan_ad"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "onaylayan_unvan"
        Me.DataGridViewTextBoxColumn8.HeaderText = "onaylayan_unvan"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "veriyolu"
        Me.DataGridViewTextBoxColumn9.HeaderText = "veriyolu"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "mudur_sabit_ekders"
        Me.DataGridViewTextBoxColumn10.HeaderText = "mudur_sabit_ekders"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "mudury_sabit_ekders"
        Me.DataGridViewTextBoxColumn11.HeaderText = "mudury_sabit_ekders"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "hesaplama_yontemi"
        Me.DataGridViewTextBoxColumn12.HeaderText = "hesaplama_yontemi"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "mudur_sabit_pt"
        Me.DataGridViewTextBoxColumn13.HeaderText = "mudur_sabit_pt"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "mudur_sabit_sl"
        Me.DataGridViewTextBoxColumn14.HeaderText = "mudur_sabit_sl"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "mudur_sabit_cr"
        Me.DataGridViewTextBoxColumn15.HeaderText = "mudur_sabit_cr"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "mudur_sabit_pr"
        Me.DataGridViewTextBoxColumn16.HeaderText = "mudur_sabit_pr"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "mudur_sabit_cm"
        Me.DataGridViewTextBoxColumn17.HeaderText = "mudur_sabit_cm"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "mudury_sabit_pt"
        Me.DataGridViewTextBoxColumn18.HeaderText = "mudury_sabit_pt"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "mudury_sabit_sl"
        Me.DataGridViewTextBoxColumn19.HeaderText = "mudury_sabit_sl"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "mudury_sabit_cr"
        Me.DataGridViewTextBoxColumn20.HeaderText = "mudury_sabit_cr"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "mudury_sabit_pr"
        Me.DataGridViewTextBoxColumn21.HeaderText = "mudury_sabit_pr"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "mudury_sabit_cm"
        Me.DataGridViewTextBoxColumn22.HeaderText = "mudury_sabit_cm"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "mudurby_sabit_pt"
        Me.DataGridViewTextBoxColumn23.HeaderText = "mudurby_sabit_pt"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "mudurby_sabit_sl"
        Me.DataGridViewTextBoxColumn24.HeaderText = "mudurby_sabit_sl"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "mudurby_sabit_cr"
        Me.DataGridViewTextBoxColumn25.HeaderText = "mudurby_sabit_cr"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "mudurby_sabit_pr"
        Me.DataGridViewTextBoxColumn26.HeaderText = "mudurby_sabit_pr"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "mudurby_sabit_cm"
        Me.DataGridViewTextBoxColumn27.HeaderText = "mudurby_sabit_cm"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "rehberlikci_sabit_pt"
        Me.DataGridViewTextBoxColumn28.HeaderText = "rehberlikci_sabit_pt"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "rehberlikci_sabit_sl"
        Me.DataGridViewTextBoxColumn29.HeaderText = "rehberlikci_sabit_sl"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "rehberlikci_sabit_cr"
        Me.DataGridViewTextBoxColumn30.HeaderText = "rehberlikci_sabit_cr"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "rehberlikci_sabit_pr"
        Me.DataGridViewTextBoxColumn31.HeaderText = "rehberlikci_sabit_pr"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "rehberlikci_sabit_cm"
        Me.DataGridViewTextBoxColumn32.HeaderText = "rehberlikci_sabit_cm"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1034, 571)
        Me.Controls.Add(Me.KurumDataGridView)
        Me.Controls.Add(Me.Hesaplama_yontemiTextBox)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Planlama_KalemleriDataGridView)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sabit Bilgiler"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.KurumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerilerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.Planlama_KalemleriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Planlama_KalemleriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.Panmy_sabit_cmNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panmy_sabit_prNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panmy_sabit_crNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panmy_sabit_slNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panmy_sabit_ptNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rehberlikci_sabit_cmNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rehberlikci_sabit_prNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rehberlikci_sabit_crNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rehberlikci_sabit_slNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rehberlikci_sabit_ptNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mudurby_sabit_cmNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mudurby_sabit_prNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mudurby_sabit_crNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mudurby_sabit_slNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mudurby_sabit_ptNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mudury_sabit_cmNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mudury_sabit_prNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mudury_sabit_crNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mudury_sabit_slNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mudury_sabit_ptNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mudur_sabit_cmNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mudur_sabit_prNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mudur_sabit_crNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mudur_sabit_slNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mudur_sabit_ptNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.EskiVTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents VerilerDataSet As Ekderspuantaj.verilerDataSet
    Friend WithEvents KurumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KurumTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.kurumTableAdapter
    Friend WithEvents TableAdapterManager As Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Il_ilceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Kurum_adiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Duzenleyen_adTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Duzenleyen_unvanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Onaylayan_unvanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Onaylayan_adTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpenFD2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents VeriyoluTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn990 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Planlama_KalemleriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Planlama_KalemleriTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.Planlama_KalemleriTableAdapter
    Friend WithEvents Planlama_KalemleriDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Hesaplama_yontemiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mudur_sabit_cmNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mudur_sabit_prNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mudur_sabit_crNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mudur_sabit_slNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mudur_sabit_ptNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mudury_sabit_cmNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mudury_sabit_prNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mudury_sabit_crNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mudury_sabit_slNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mudury_sabit_ptNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Rehberlikci_sabit_cmNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Rehberlikci_sabit_prNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Rehberlikci_sabit_crNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Rehberlikci_sabit_slNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Rehberlikci_sabit_ptNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mudurby_sabit_cmNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mudurby_sabit_prNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mudurby_sabit_crNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mudurby_sabit_slNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mudurby_sabit_ptNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents EskiVTDataSet As Ekderspuantaj.EskiVTDataSet
    Friend WithEvents KurumBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents KurumTableAdapter1 As Ekderspuantaj.EskiVTDataSetTableAdapters.kurumTableAdapter
    Friend WithEvents TableAdapterManager1 As Ekderspuantaj.EskiVTDataSetTableAdapters.TableAdapterManager
    Friend WithEvents KurumDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panmy_sabit_cmNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panmy_sabit_prNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panmy_sabit_crNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panmy_sabit_slNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panmy_sabit_ptNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label

End Class
