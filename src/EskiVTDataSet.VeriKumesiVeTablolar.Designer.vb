Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class EskiVTDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableders_programlari As ders_programlariDataTable
    
    Private tableders_programlari_detay As ders_programlari_detayDataTable
    
    Private tableek_ders_bilgileri As ek_ders_bilgileriDataTable
    
    Private tablekurulum_bilgi As kurulum_bilgiDataTable
    
    Private tablekurum As kurumDataTable
    
    Private tableogretmenler As ogretmenlerDataTable
    
    Private tableyedek_bilgi As yedek_bilgiDataTable
    
    Private tableyedek_dagilim As yedek_dagilimDataTable
    
    Private tablePlanlama_Kalemleri As Planlama_KalemleriDataTable
    
    Private tabledyk_programlari As dyk_programlariDataTable
    
    Private tabledyk_programlari_detay As dyk_programlari_detayDataTable
    
    Private tableyedek2_ana_tablo As yedek2_ana_tabloDataTable
    
    Private tableyedek2_bilgi As yedek2_bilgiDataTable
    
    Private tableyedek2_dgv6 As yedek2_dgv6DataTable
    
    Private tableyedek2_dgv7 As yedek2_dgv7DataTable
    
    Private tableyedek2_isleme_kapali_satirlar As yedek2_isleme_kapali_satirlarDataTable
    
    Private tableyedek2_tatil As yedek2_tatilDataTable
    
    Private tabledevamsizlik As devamsizlikDataTable
    
    Private tabledevamsizlik_detay As devamsizlik_detayDataTable
    
    Private tableacik_lise_programi As acik_lise_programiDataTable
    
    Private tableacik_lise_programi_detay As acik_lise_programi_detayDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ders_programlari() As ders_programlariDataTable
        Get
            Return Me.tableders_programlari
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ders_programlari_detay() As ders_programlari_detayDataTable
        Get
            Return Me.tableders_programlari_detay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ek_ders_bilgileri() As ek_ders_bilgileriDataTable
        Get
            Return Me.tableek_ders_bilgileri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kurulum_bilgi() As kurulum_bilgiDataTable
        Get
            Return Me.tablekurulum_bilgi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kurum() As kurumDataTable
        Get
            Return Me.tablekurum
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ogretmenler() As ogretmenlerDataTable
        Get
            Return Me.tableogretmenler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property yedek_bilgi() As yedek_bilgiDataTable
        Get
            Return Me.tableyedek_bilgi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property yedek_dagilim() As yedek_dagilimDataTable
        Get
            Return Me.tableyedek_dagilim
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Planlama_Kalemleri() As Planlama_KalemleriDataTable
        Get
            Return Me.tablePlanlama_Kalemleri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dyk_programlari() As dyk_programlariDataTable
        Get
            Return Me.tabledyk_programlari
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dyk_programlari_detay() As dyk_programlari_detayDataTable
        Get
            Return Me.tabledyk_programlari_detay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property yedek2_ana_tablo() As yedek2_ana_tabloDataTable
        Get
            Return Me.tableyedek2_ana_tablo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property yedek2_bilgi() As yedek2_bilgiDataTable
        Get
            Return Me.tableyedek2_bilgi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property yedek2_dgv6() As yedek2_dgv6DataTable
        Get
            Return Me.tableyedek2_dgv6
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property yedek2_dgv7() As yedek2_dgv7DataTable
        Get
            Return Me.tableyedek2_dgv7
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property yedek2_isleme_kapali_satirlar() As yedek2_isleme_kapali_satirlarDataTable
        Get
            Return Me.tableyedek2_isleme_kapali_satirlar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property yedek2_tatil() As yedek2_tatilDataTable
        Get
            Return Me.tableyedek2_tatil
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property devamsizlik() As devamsizlikDataTable
        Get
            Return Me.tabledevamsizlik
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property devamsizlik_detay() As devamsizlik_detayDataTable
        Get
            Return Me.tabledevamsizlik_detay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acik_lise_programi() As acik_lise_programiDataTable
        Get
            Return Me.tableacik_lise_programi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acik_lise_programi_detay() As acik_lise_programi_detayDataTable
        Get
            Return Me.tableacik_lise_programi_detay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "EskiVTDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EskiVTDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableders_programlari = New ders_programlariDataTable()
        MyBase.Tables.Add(Me.tableders_programlari)
        Me.tableders_programlari_detay = New ders_programlari_detayDataTable()
        MyBase.Tables.Add(Me.tableders_programlari_detay)
        Me.tableek_ders_bilgileri = New ek_ders_bilgileriDataTable()
        MyBase.Tables.Add(Me.tableek_ders_bilgileri)
        Me.tablekurulum_bilgi = New kurulum_bilgiDataTable()
        MyBase.Tables.Add(Me.tablekurulum_bilgi)
        Me.tablekurum = New kurumDataTable()
        MyBase.Tables.Add(Me.tablekurum)
        Me.tableogretmenler = New ogretmenlerDataTable()
        MyBase.Tables.Add(Me.tableogretmenler)
        Me.tableyedek_bilgi = New yedek_bilgiDataTable()
        MyBase.Tables.Add(Me.tableyedek_bilgi)
        Me.tableyedek_dagilim = New yedek_dagilimDataTable()
        MyBase.Tables.Add(Me.tableyedek_dagilim)
        Me.tablePlanlama_Kalemleri = New Planlama_KalemleriDataTable()
        MyBase.Tables.Add(Me.tablePlanlama_Kalemleri)
        Me.tabledyk_programlari = New dyk_programlariDataTable()
        MyBase.Tables.Add(Me.tabledyk_programlari)
        Me.tabledyk_programlari_detay = New dyk_programlari_detayDataTable()
        MyBase.Tables.Add(Me.tabledyk_programlari_detay)
        Me.tableyedek2_ana_tablo = New yedek2_ana_tabloDataTable()
        MyBase.Tables.Add(Me.tableyedek2_ana_tablo)
        Me.tableyedek2_bilgi = New yedek2_bilgiDataTable()
        MyBase.Tables.Add(Me.tableyedek2_bilgi)
        Me.tableyedek2_dgv6 = New yedek2_dgv6DataTable()
        MyBase.Tables.Add(Me.tableyedek2_dgv6)
        Me.tableyedek2_dgv7 = New yedek2_dgv7DataTable()
        MyBase.Tables.Add(Me.tableyedek2_dgv7)
        Me.tableyedek2_isleme_kapali_satirlar = New yedek2_isleme_kapali_satirlarDataTable()
        MyBase.Tables.Add(Me.tableyedek2_isleme_kapali_satirlar)
        Me.tableyedek2_tatil = New yedek2_tatilDataTable()
        MyBase.Tables.Add(Me.tableyedek2_tatil)
        Me.tabledevamsizlik = New devamsizlikDataTable()
        MyBase.Tables.Add(Me.tabledevamsizlik)
        Me.tabledevamsizlik_detay = New devamsizlik_detayDataTable()
        MyBase.Tables.Add(Me.tabledevamsizlik_detay)
        Me.tableacik_lise_programi = New acik_lise_programiDataTable()
        MyBase.Tables.Add(Me.tableacik_lise_programi)
        Me.tableacik_lise_programi_detay = New acik_lise_programi_detayDataTable()
        MyBase.Tables.Add(Me.tableacik_lise_programi_detay)
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub yedek2_ana_tabloRowChangeEventHandler(ByVal sender As Object, ByVal e As yedek2_ana_tabloRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ders_programlariDataTable
        Inherits Global.System.Data.TypedTableBase(Of ders_programlariRow)
        
        Private columnprogram_kodu As Global.System.Data.DataColumn
        
        Private columnbaslangic_tarihi As Global.System.Data.DataColumn
        
        Private columnbitis_tarihi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ders_programlari"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnprogram_kodu = New Global.System.Data.DataColumn("program_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogram_kodu)
            Me.columnbaslangic_tarihi = New Global.System.Data.DataColumn("baslangic_tarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbaslangic_tarihi)
            Me.columnbitis_tarihi = New Global.System.Data.DataColumn("bitis_tarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbitis_tarihi)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ders_programlariRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ders_programlariRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ders_programlari_detayDataTable
        Inherits Global.System.Data.TypedTableBase(Of ders_programlari_detayRow)
        
        Private columnprogram_kodu As Global.System.Data.DataColumn
        
        Private columnogretmen_kodu As Global.System.Data.DataColumn
        
        Private columnpazartesi As Global.System.Data.DataColumn
        
        Private columnsali As Global.System.Data.DataColumn
        
        Private columncarsamba As Global.System.Data.DataColumn
        
        Private columnpersembe As Global.System.Data.DataColumn
        
        Private columncuma As Global.System.Data.DataColumn
        
        Private columncumartesi As Global.System.Data.DataColumn
        
        Private columnpazar As Global.System.Data.DataColumn
        
        Private columnrehberlik_gunu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ders_programlari_detay"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pazartesiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpazartesi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property saliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property carsambaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncarsamba
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property persembeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpersembe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cumaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncuma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cumartesiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncumartesi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pazarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpazar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rehberlik_gunuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrehberlik_gunu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnprogram_kodu = New Global.System.Data.DataColumn("program_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogram_kodu)
            Me.columnogretmen_kodu = New Global.System.Data.DataColumn("ogretmen_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnogretmen_kodu)
            Me.columnpazartesi = New Global.System.Data.DataColumn("pazartesi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpazartesi)
            Me.columnsali = New Global.System.Data.DataColumn("sali", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsali)
            Me.columncarsamba = New Global.System.Data.DataColumn("carsamba", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarsamba)
            Me.columnpersembe = New Global.System.Data.DataColumn("persembe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpersembe)
            Me.columncuma = New Global.System.Data.DataColumn("cuma", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncuma)
            Me.columncumartesi = New Global.System.Data.DataColumn("cumartesi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncumartesi)
            Me.columnpazar = New Global.System.Data.DataColumn("pazar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpazar)
            Me.columnrehberlik_gunu = New Global.System.Data.DataColumn("rehberlik_gunu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrehberlik_gunu)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ders_programlari_detayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ders_programlari_detayRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ek_ders_bilgileriDataTable
        Inherits Global.System.Data.TypedTableBase(Of ek_ders_bilgileriRow)
        
        Private columnogretmen_kodu As Global.System.Data.DataColumn
        
        Private columnek_ders_kodu As Global.System.Data.DataColumn
        
        Private columnek_ders_adi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ek_ders_bilgileri"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ogretmen_koduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnogretmen_kodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ek_ders_koduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnek_ders_kodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ek_ders_adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnek_ders_adi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnogretmen_kodu = New Global.System.Data.DataColumn("ogretmen_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnogretmen_kodu)
            Me.columnek_ders_kodu = New Global.System.Data.DataColumn("ek_ders_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnek_ders_kodu)
            Me.columnek_ders_adi = New Global.System.Data.DataColumn("ek_ders_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnek_ders_adi)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ek_ders_bilgileriRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ek_ders_bilgileriRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class kurulum_bilgiDataTable
        Inherits Global.System.Data.TypedTableBase(Of kurulum_bilgiRow)
        
        Private columnkod As Global.System.Data.DataColumn
        
        Private columnbilgi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "kurulum_bilgi"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bilgiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbilgi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnkod = New Global.System.Data.DataColumn("kod", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkod)
            Me.columnbilgi = New Global.System.Data.DataColumn("bilgi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbilgi)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kurulum_bilgiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kurulum_bilgiRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class kurumDataTable
        Inherits Global.System.Data.TypedTableBase(Of kurumRow)
        
        Private columnkurum_adi As Global.System.Data.DataColumn
        
        Private columnil_ilce As Global.System.Data.DataColumn
        
        Private columnduzenleyen_ad As Global.System.Data.DataColumn
        
        Private columnduzenleyen_unvan As Global.System.Data.DataColumn
        
        Private columnonaylayan_ad As Global.System.Data.DataColumn
        
        Private columnonaylayan_unvan As Global.System.Data.DataColumn
        
        Private columnveriyolu As Global.System.Data.DataColumn
        
        Private columnmudur_sabit_ekders As Global.System.Data.DataColumn
        
        Private columnmudury_sabit_ekders As Global.System.Data.DataColumn
        
        Private columnhesaplama_yontemi As Global.System.Data.DataColumn
        
        Private columnmudur_sabit_pt As Global.System.Data.DataColumn
        
        Private columnmudur_sabit_sl As Global.System.Data.DataColumn
        
        Private columnmudur_sabit_cr As Global.System.Data.DataColumn
        
        Private columnmudur_sabit_pr As Global.System.Data.DataColumn
        
        Private columnmudur_sabit_cm As Global.System.Data.DataColumn
        
        Private columnmudury_sabit_pt As Global.System.Data.DataColumn
        
        Private columnmudury_sabit_sl As Global.System.Data.DataColumn
        
        Private columnmudury_sabit_cr As Global.System.Data.DataColumn
        
        Private columnmudury_sabit_pr As Global.System.Data.DataColumn
        
        Private columnmudury_sabit_cm As Global.System.Data.DataColumn
        
        Private columnmudurby_sabit_pt As Global.System.Data.DataColumn
        
        Private columnmudurby_sabit_sl As Global.System.Data.DataColumn
        
        Private columnmudurby_sabit_cr As Global.System.Data.DataColumn
        
        Private columnmudurby_sabit_pr As Global.System.Data.DataColumn
        
        Private columnmudurby_sabit_cm As Global.System.Data.DataColumn
        
        Private columnrehberlikci_sabit_pt As Global.System.Data.DataColumn
        
        Private columnrehberlikci_sabit_sl As Global.System.Data.DataColumn
        
        Private columnrehberlikci_sabit_cr As Global.System.Data.DataColumn
        
        Private columnrehberlikci_sabit_pr As Global.System.Data.DataColumn
        
        Private columnrehberlikci_sabit_cm As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "kurum"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kurum_adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkurum_adi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property il_ilceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnil_ilce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property duzenleyen_adColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnduzenleyen_ad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property duzenleyen_unvanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnduzenleyen_unvan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property onaylayan_adColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnonaylayan_ad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property onaylayan_unvanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnonaylayan_unvan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property veriyoluColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnveriyolu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudur_sabit_ekdersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudur_sabit_ekders
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudury_sabit_ekdersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudury_sabit_ekders
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hesaplama_yontemiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhesaplama_yontemi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudur_sabit_ptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudur_sabit_pt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudur_sabit_slColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudur_sabit_sl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudur_sabit_crColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudur_sabit_cr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudur_sabit_prColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudur_sabit_pr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudur_sabit_cmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudur_sabit_cm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudury_sabit_ptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudury_sabit_pt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudury_sabit_slColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudury_sabit_sl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudury_sabit_crColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudury_sabit_cr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudury_sabit_prColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudury_sabit_pr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudury_sabit_cmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudury_sabit_cm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnkurum_adi = New Global.System.Data.DataColumn("kurum_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkurum_adi)
            Me.columnil_ilce = New Global.System.Data.DataColumn("il_ilce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnil_ilce)
            Me.columnduzenleyen_ad = New Global.System.Data.DataColumn("duzenleyen_ad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnduzenleyen_ad)
            Me.columnduzenleyen_unvan = New Global.System.Data.DataColumn("duzenleyen_unvan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnduzenleyen_unvan)
            Me.columnonaylayan_ad = New Global.System.Data.DataColumn("onaylayan_ad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnonaylayan_ad)
            Me.columnonaylayan_unvan = New Global.System.Data.DataColumn("onaylayan_unvan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnonaylayan_unvan)
            Me.columnveriyolu = New Global.System.Data.DataColumn("veriyolu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnveriyolu)
            Me.columnmudur_sabit_ekders = New Global.System.Data.DataColumn("mudur_sabit_ekders", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudur_sabit_ekders)
            Me.columnmudury_sabit_ekders = New Global.System.Data.DataColumn("mudury_sabit_ekders", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudury_sabit_ekders)
            Me.columnhesaplama_yontemi = New Global.System.Data.DataColumn("hesaplama_yontemi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhesaplama_yontemi)
            Me.columnmudur_sabit_pt = New Global.System.Data.DataColumn("mudur_sabit_pt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudur_sabit_pt)
            Me.columnmudur_sabit_sl = New Global.System.Data.DataColumn("mudur_sabit_sl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudur_sabit_sl)
            Me.columnmudur_sabit_cr = New Global.System.Data.DataColumn("mudur_sabit_cr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudur_sabit_cr)
            Me.columnmudur_sabit_pr = New Global.System.Data.DataColumn("mudur_sabit_pr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudur_sabit_pr)
            Me.columnmudur_sabit_cm = New Global.System.Data.DataColumn("mudur_sabit_cm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudur_sabit_cm)
            Me.columnmudury_sabit_pt = New Global.System.Data.DataColumn("mudury_sabit_pt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudury_sabit_pt)
            Me.columnmudury_sabit_sl = New Global.System.Data.DataColumn("mudury_sabit_sl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudury_sabit_sl)
            Me.columnmudury_sabit_cr = New Global.System.Data.DataColumn("mudury_sabit_cr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudury_sabit_cr)
            Me.columnmudury_sabit_pr = New Global.System.Data.DataColumn("mudury_sabit_pr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudury_sabit_pr)
            Me.columnmudury_sabit_cm = New Global.System.Data.DataColumn("mudury_sabit_cm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudury_sabit_cm)
            Me.columnmudurby_sabit_pt = New Global.System.Data.DataColumn("mudurby_sabit_pt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudurby_sabit_pt)
            Me.columnmudurby_sabit_sl = New Global.System.Data.DataColumn("mudurby_sabit_sl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudurby_sabit_sl)
            Me.columnmudurby_sabit_cr = New Global.System.Data.DataColumn("mudurby_sabit_cr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudurby_sabit_cr)
            Me.columnmudurby_sabit_pr = New Global.System.Data.DataColumn("mudurby_sabit_pr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudurby_sabit_pr)
            Me.columnmudurby_sabit_cm = New Global.System.Data.DataColumn("mudurby_sabit_cm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudurby_sabit_cm)
            Me.columnrehberlikci_sabit_pt = New Global.System.Data.DataColumn("rehberlikci_sabit_pt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrehberlikci_sabit_pt)
            Me.columnrehberlikci_sabit_sl = New Global.System.Data.DataColumn("rehberlikci_sabit_sl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrehberlikci_sabit_sl)
            Me.columnrehberlikci_sabit_cr = New Global.System.Data.DataColumn("rehberlikci_sabit_cr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrehberlikci_sabit_cr)
            Me.columnrehberlikci_sabit_pr = New Global.System.Data.DataColumn("rehberlikci_sabit_pr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrehberlikci_sabit_pr)
            Me.columnrehberlikci_sabit_cm = New Global.System.Data.DataColumn("rehberlikci_sabit_cm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrehberlikci_sabit_cm)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kurumRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kurumRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ogretmenlerDataTable
        Inherits Global.System.Data.TypedTableBase(Of ogretmenlerRow)
        
        Private columnogretmen_kodu As Global.System.Data.DataColumn
        
        Private columnadi As Global.System.Data.DataColumn
        
        Private columnbransi As Global.System.Data.DataColumn
        
        Private columnunvan_kodu As Global.System.Data.DataColumn
        
        Private columnunvan_adi As Global.System.Data.DataColumn
        
        Private columntc_no As Global.System.Data.DataColumn
        
        Private columnsaymanlik_no As Global.System.Data.DataColumn
        
        Private columnmaas_karsiligi As Global.System.Data.DataColumn
        
        Private columnplanlama As Global.System.Data.DataColumn
        
        Private columnrehberlik As Global.System.Data.DataColumn
        
        Private columnders_ucretli As Global.System.Data.DataColumn
        
        Private columnkulup As Global.System.Data.DataColumn
        
        Private columnyuksek_lisans As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ogretmenler"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ogretmen_koduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnogretmen_kodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bransiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbransi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property unvan_koduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunvan_kodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property unvan_adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunvan_adi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tc_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntc_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property saymanlik_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaymanlik_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property maas_karsiligiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaas_karsiligi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property planlamaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplanlama
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rehberlikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrehberlik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ders_ucretliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnders_ucretli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kulupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkulup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yuksek_lisansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyuksek_lisans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnogretmen_kodu = New Global.System.Data.DataColumn("ogretmen_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnogretmen_kodu)
            Me.columnadi = New Global.System.Data.DataColumn("adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadi)
            Me.columnbransi = New Global.System.Data.DataColumn("bransi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbransi)
            Me.columnunvan_kodu = New Global.System.Data.DataColumn("unvan_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunvan_kodu)
            Me.columnunvan_adi = New Global.System.Data.DataColumn("unvan_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunvan_adi)
            Me.columntc_no = New Global.System.Data.DataColumn("tc_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntc_no)
            Me.columnsaymanlik_no = New Global.System.Data.DataColumn("saymanlik_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaymanlik_no)
            Me.columnmaas_karsiligi = New Global.System.Data.DataColumn("maas_karsiligi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaas_karsiligi)
            Me.columnplanlama = New Global.System.Data.DataColumn("planlama", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplanlama)
            Me.columnrehberlik = New Global.System.Data.DataColumn("rehberlik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrehberlik)
            Me.columnders_ucretli = New Global.System.Data.DataColumn("ders_ucretli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnders_ucretli)
            Me.columnkulup = New Global.System.Data.DataColumn("kulup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkulup)
            Me.columnyuksek_lisans = New Global.System.Data.DataColumn("yuksek_lisans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyuksek_lisans)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ogretmenlerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ogretmenlerRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class yedek_bilgiDataTable
        Inherits Global.System.Data.TypedTableBase(Of yedek_bilgiRow)
        
        Private columnyedek_no As Global.System.Data.DataColumn
        
        Private columnyedek_adi As Global.System.Data.DataColumn
        
        Private columnbaslangic_tarihi As Global.System.Data.DataColumn
        
        Private columnbitis_tarihi As Global.System.Data.DataColumn
        
        Private columngun_sayisi As Global.System.Data.DataColumn
        
        Private columngun_adi01 As Global.System.Data.DataColumn
        
        Private columngun_adi02 As Global.System.Data.DataColumn
        
        Private columngun_adi03 As Global.System.Data.DataColumn
        
        Private columngun_adi04 As Global.System.Data.DataColumn
        
        Private columngun_adi05 As Global.System.Data.DataColumn
        
        Private columngun_adi06 As Global.System.Data.DataColumn
        
        Private columngun_adi07 As Global.System.Data.DataColumn
        
        Private columngun_adi08 As Global.System.Data.DataColumn
        
        Private columngun_adi09 As Global.System.Data.DataColumn
        
        Private columngun_adi10 As Global.System.Data.DataColumn
        
        Private columngun_adi11 As Global.System.Data.DataColumn
        
        Private columngun_adi12 As Global.System.Data.DataColumn
        
        Private columngun_adi13 As Global.System.Data.DataColumn
        
        Private columngun_adi14 As Global.System.Data.DataColumn
        
        Private columngun_adi15 As Global.System.Data.DataColumn
        
        Private columngun_adi16 As Global.System.Data.DataColumn
        
        Private columngun_adi17 As Global.System.Data.DataColumn
        
        Private columngun_adi18 As Global.System.Data.DataColumn
        
        Private columngun_adi19 As Global.System.Data.DataColumn
        
        Private columngun_adi20 As Global.System.Data.DataColumn
        
        Private columngun_adi21 As Global.System.Data.DataColumn
        
        Private columngun_adi22 As Global.System.Data.DataColumn
        
        Private columngun_adi23 As Global.System.Data.DataColumn
        
        Private columngun_adi24 As Global.System.Data.DataColumn
        
        Private columngun_adi25 As Global.System.Data.DataColumn
        
        Private columngun_adi26 As Global.System.Data.DataColumn
        
        Private columngun_adi27 As Global.System.Data.DataColumn
        
        Private columngun_adi28 As Global.System.Data.DataColumn
        
        Private columngun_adi29 As Global.System.Data.DataColumn
        
        Private columngun_adi30 As Global.System.Data.DataColumn
        
        Private columngun_adi31 As Global.System.Data.DataColumn
        
        Private columngun_adi32 As Global.System.Data.DataColumn
        
        Private columngun_adi33 As Global.System.Data.DataColumn
        
        Private columngun_adi34 As Global.System.Data.DataColumn
        
        Private columngunler01 As Global.System.Data.DataColumn
        
        Private columngunler02 As Global.System.Data.DataColumn
        
        Private columngunler03 As Global.System.Data.DataColumn
        
        Private columngunler04 As Global.System.Data.DataColumn
        
        Private columngunler05 As Global.System.Data.DataColumn
        
        Private columngunler06 As Global.System.Data.DataColumn
        
        Private columngunler07 As Global.System.Data.DataColumn
        
        Private columngunler08 As Global.System.Data.DataColumn
        
        Private columngunler09 As Global.System.Data.DataColumn
        
        Private columngunler10 As Global.System.Data.DataColumn
        
        Private columngunler11 As Global.System.Data.DataColumn
        
        Private columngunler12 As Global.System.Data.DataColumn
        
        Private columngunler13 As Global.System.Data.DataColumn
        
        Private columngunler14 As Global.System.Data.DataColumn
        
        Private columngunler15 As Global.System.Data.DataColumn
        
        Private columngunler16 As Global.System.Data.DataColumn
        
        Private columngunler17 As Global.System.Data.DataColumn
        
        Private columngunler18 As Global.System.Data.DataColumn
        
        Private columngunler19 As Global.System.Data.DataColumn
        
        Private columngunler20 As Global.System.Data.DataColumn
        
        Private columngunler21 As Global.System.Data.DataColumn
        
        Private columngunler22 As Global.System.Data.DataColumn
        
        Private columngunler23 As Global.System.Data.DataColumn
        
        Private columngunler24 As Global.System.Data.DataColumn
        
        Private columngunler25 As Global.System.Data.DataColumn
        
        Private columngunler26 As Global.System.Data.DataColumn
        
        Private columngunler27 As Global.System.Data.DataColumn
        
        Private columngunler28 As Global.System.Data.DataColumn
        
        Private columngunler29 As Global.System.Data.DataColumn
        
        Private columngunler30 As Global.System.Data.DataColumn
        
        Private columngunler31 As Global.System.Data.DataColumn
        
        Private columngunler32 As Global.System.Data.DataColumn
        
        Private columngunler33 As Global.System.Data.DataColumn
        
        Private columngunler34 As Global.System.Data.DataColumn
        
        Private columntatil01 As Global.System.Data.DataColumn
        
        Private columntatil02 As Global.System.Data.DataColumn
        
        Private columntatil03 As Global.System.Data.DataColumn
        
        Private columntatil04 As Global.System.Data.DataColumn
        
        Private columntatil05 As Global.System.Data.DataColumn
        
        Private columntatil06 As Global.System.Data.DataColumn
        
        Private columntatil07 As Global.System.Data.DataColumn
        
        Private columntatil08 As Global.System.Data.DataColumn
        
        Private columntatil09 As Global.System.Data.DataColumn
        
        Private columntatil10 As Global.System.Data.DataColumn
        
        Private columntatil11 As Global.System.Data.DataColumn
        
        Private columntatil12 As Global.System.Data.DataColumn
        
        Private columntatil13 As Global.System.Data.DataColumn
        
        Private columntatil14 As Global.System.Data.DataColumn
        
        Private columntatil15 As Global.System.Data.DataColumn
        
        Private columntatil16 As Global.System.Data.DataColumn
        
        Private columntatil17 As Global.System.Data.DataColumn
        
        Private columntatil18 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "yedek_bilgi"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yedek_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyedek_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yedek_adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyedek_adi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property baslangic_tarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbaslangic_tarihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bitis_tarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbitis_tarihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_sayisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_sayisi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnyedek_no = New Global.System.Data.DataColumn("yedek_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyedek_no)
            Me.columnyedek_adi = New Global.System.Data.DataColumn("yedek_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyedek_adi)
            Me.columnbaslangic_tarihi = New Global.System.Data.DataColumn("baslangic_tarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbaslangic_tarihi)
            Me.columnbitis_tarihi = New Global.System.Data.DataColumn("bitis_tarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbitis_tarihi)
            Me.columngun_sayisi = New Global.System.Data.DataColumn("gun_sayisi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_sayisi)
            Me.columngun_adi01 = New Global.System.Data.DataColumn("gun_adi01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi01)
            Me.columngun_adi02 = New Global.System.Data.DataColumn("gun_adi02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi02)
            Me.columngun_adi03 = New Global.System.Data.DataColumn("gun_adi03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi03)
            Me.columngun_adi04 = New Global.System.Data.DataColumn("gun_adi04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi04)
            Me.columngun_adi05 = New Global.System.Data.DataColumn("gun_adi05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi05)
            Me.columngun_adi06 = New Global.System.Data.DataColumn("gun_adi06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi06)
            Me.columngun_adi07 = New Global.System.Data.DataColumn("gun_adi07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi07)
            Me.columngun_adi08 = New Global.System.Data.DataColumn("gun_adi08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi08)
            Me.columngun_adi09 = New Global.System.Data.DataColumn("gun_adi09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi09)
            Me.columngun_adi10 = New Global.System.Data.DataColumn("gun_adi10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi10)
            Me.columngun_adi11 = New Global.System.Data.DataColumn("gun_adi11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi11)
            Me.columngun_adi12 = New Global.System.Data.DataColumn("gun_adi12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi12)
            Me.columngun_adi13 = New Global.System.Data.DataColumn("gun_adi13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi13)
            Me.columngun_adi14 = New Global.System.Data.DataColumn("gun_adi14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi14)
            Me.columngun_adi15 = New Global.System.Data.DataColumn("gun_adi15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi15)
            Me.columngun_adi16 = New Global.System.Data.DataColumn("gun_adi16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi16)
            Me.columngun_adi17 = New Global.System.Data.DataColumn("gun_adi17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi17)
            Me.columngun_adi18 = New Global.System.Data.DataColumn("gun_adi18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi18)
            Me.columngun_adi19 = New Global.System.Data.DataColumn("gun_adi19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi19)
            Me.columngun_adi20 = New Global.System.Data.DataColumn("gun_adi20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi20)
            Me.columngun_adi21 = New Global.System.Data.DataColumn("gun_adi21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi21)
            Me.columngun_adi22 = New Global.System.Data.DataColumn("gun_adi22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi22)
            Me.columngun_adi23 = New Global.System.Data.DataColumn("gun_adi23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi23)
            Me.columngun_adi24 = New Global.System.Data.DataColumn("gun_adi24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi24)
            Me.columngun_adi25 = New Global.System.Data.DataColumn("gun_adi25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi25)
            Me.columngun_adi26 = New Global.System.Data.DataColumn("gun_adi26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi26)
            Me.columngun_adi27 = New Global.System.Data.DataColumn("gun_adi27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi27)
            Me.columngun_adi28 = New Global.System.Data.DataColumn("gun_adi28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi28)
            Me.columngun_adi29 = New Global.System.Data.DataColumn("gun_adi29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi29)
            Me.columngun_adi30 = New Global.System.Data.DataColumn("gun_adi30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi30)
            Me.columngun_adi31 = New Global.System.Data.DataColumn("gun_adi31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi31)
            Me.columngun_adi32 = New Global.System.Data.DataColumn("gun_adi32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi32)
            Me.columngun_adi33 = New Global.System.Data.DataColumn("gun_adi33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi33)
            Me.columngun_adi34 = New Global.System.Data.DataColumn("gun_adi34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi34)
            Me.columngunler01 = New Global.System.Data.DataColumn("gunler01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler01)
            Me.columngunler02 = New Global.System.Data.DataColumn("gunler02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler02)
            Me.columngunler03 = New Global.System.Data.DataColumn("gunler03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler03)
            Me.columngunler04 = New Global.System.Data.DataColumn("gunler04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler04)
            Me.columngunler05 = New Global.System.Data.DataColumn("gunler05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler05)
            Me.columngunler06 = New Global.System.Data.DataColumn("gunler06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler06)
            Me.columngunler07 = New Global.System.Data.DataColumn("gunler07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler07)
            Me.columngunler08 = New Global.System.Data.DataColumn("gunler08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler08)
            Me.columngunler09 = New Global.System.Data.DataColumn("gunler09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler09)
            Me.columngunler10 = New Global.System.Data.DataColumn("gunler10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler10)
            Me.columngunler11 = New Global.System.Data.DataColumn("gunler11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler11)
            Me.columngunler12 = New Global.System.Data.DataColumn("gunler12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler12)
            Me.columngunler13 = New Global.System.Data.DataColumn("gunler13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler13)
            Me.columngunler14 = New Global.System.Data.DataColumn("gunler14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler14)
            Me.columngunler15 = New Global.System.Data.DataColumn("gunler15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler15)
            Me.columngunler16 = New Global.System.Data.DataColumn("gunler16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler16)
            Me.columngunler17 = New Global.System.Data.DataColumn("gunler17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler17)
            Me.columngunler18 = New Global.System.Data.DataColumn("gunler18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler18)
            Me.columngunler19 = New Global.System.Data.DataColumn("gunler19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler19)
            Me.columngunler20 = New Global.System.Data.DataColumn("gunler20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler20)
            Me.columngunler21 = New Global.System.Data.DataColumn("gunler21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler21)
            Me.columngunler22 = New Global.System.Data.DataColumn("gunler22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler22)
            Me.columngunler23 = New Global.System.Data.DataColumn("gunler23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler23)
            Me.columngunler24 = New Global.System.Data.DataColumn("gunler24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler24)
            Me.columngunler25 = New Global.System.Data.DataColumn("gunler25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler25)
            Me.columngunler26 = New Global.System.Data.DataColumn("gunler26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler26)
            Me.columngunler27 = New Global.System.Data.DataColumn("gunler27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler27)
            Me.columngunler28 = New Global.System.Data.DataColumn("gunler28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler28)
            Me.columngunler29 = New Global.System.Data.DataColumn("gunler29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler29)
            Me.columngunler30 = New Global.System.Data.DataColumn("gunler30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler30)
            Me.columngunler31 = New Global.System.Data.DataColumn("gunler31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler31)
            Me.columngunler32 = New Global.System.Data.DataColumn("gunler32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler32)
            Me.columngunler33 = New Global.System.Data.DataColumn("gunler33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler33)
            Me.columngunler34 = New Global.System.Data.DataColumn("gunler34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler34)
            Me.columntatil01 = New Global.System.Data.DataColumn("tatil01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil01)
            Me.columntatil02 = New Global.System.Data.DataColumn("tatil02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil02)
            Me.columntatil03 = New Global.System.Data.DataColumn("tatil03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil03)
            Me.columntatil04 = New Global.System.Data.DataColumn("tatil04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil04)
            Me.columntatil05 = New Global.System.Data.DataColumn("tatil05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil05)
            Me.columntatil06 = New Global.System.Data.DataColumn("tatil06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil06)
            Me.columntatil07 = New Global.System.Data.DataColumn("tatil07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil07)
            Me.columntatil08 = New Global.System.Data.DataColumn("tatil08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil08)
            Me.columntatil09 = New Global.System.Data.DataColumn("tatil09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil09)
            Me.columntatil10 = New Global.System.Data.DataColumn("tatil10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil10)
            Me.columntatil11 = New Global.System.Data.DataColumn("tatil11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil11)
            Me.columntatil12 = New Global.System.Data.DataColumn("tatil12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil12)
            Me.columntatil13 = New Global.System.Data.DataColumn("tatil13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil13)
            Me.columntatil14 = New Global.System.Data.DataColumn("tatil14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil14)
            Me.columntatil15 = New Global.System.Data.DataColumn("tatil15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil15)
            Me.columntatil16 = New Global.System.Data.DataColumn("tatil16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil16)
            Me.columntatil17 = New Global.System.Data.DataColumn("tatil17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil17)
            Me.columntatil18 = New Global.System.Data.DataColumn("tatil18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil18)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New yedek_bilgiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(yedek_bilgiRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class yedek_dagilimDataTable
        Inherits Global.System.Data.TypedTableBase(Of yedek_dagilimRow)
        
        Private columnunvan_adi As Global.System.Data.DataColumn
        
        Private columnTC As Global.System.Data.DataColumn
        
        Private columnsaymanlik As Global.System.Data.DataColumn
        
        Private columnadi As Global.System.Data.DataColumn
        
        Private columnbransi As Global.System.Data.DataColumn
        
        Private columnpts As Global.System.Data.DataColumn
        
        Private columnsl As Global.System.Data.DataColumn
        
        Private columncrs As Global.System.Data.DataColumn
        
        Private columnprs As Global.System.Data.DataColumn
        
        Private columncm As Global.System.Data.DataColumn
        
        Private columncts As Global.System.Data.DataColumn
        
        Private columnpzr As Global.System.Data.DataColumn
        
        Private columnmaas_kars As Global.System.Data.DataColumn
        
        Private columnmaas_ek As Global.System.Data.DataColumn
        
        Private columngun01 As Global.System.Data.DataColumn
        
        Private columngun02 As Global.System.Data.DataColumn
        
        Private columngun03 As Global.System.Data.DataColumn
        
        Private columngun04 As Global.System.Data.DataColumn
        
        Private columngun05 As Global.System.Data.DataColumn
        
        Private columngun06 As Global.System.Data.DataColumn
        
        Private columngun07 As Global.System.Data.DataColumn
        
        Private columngun08 As Global.System.Data.DataColumn
        
        Private columngun09 As Global.System.Data.DataColumn
        
        Private columngun10 As Global.System.Data.DataColumn
        
        Private columngun11 As Global.System.Data.DataColumn
        
        Private columngun12 As Global.System.Data.DataColumn
        
        Private columngun13 As Global.System.Data.DataColumn
        
        Private columngun14 As Global.System.Data.DataColumn
        
        Private columngun15 As Global.System.Data.DataColumn
        
        Private columngun16 As Global.System.Data.DataColumn
        
        Private columngun17 As Global.System.Data.DataColumn
        
        Private columngun18 As Global.System.Data.DataColumn
        
        Private columngun19 As Global.System.Data.DataColumn
        
        Private columngun20 As Global.System.Data.DataColumn
        
        Private columngun21 As Global.System.Data.DataColumn
        
        Private columngun22 As Global.System.Data.DataColumn
        
        Private columngun23 As Global.System.Data.DataColumn
        
        Private columngun24 As Global.System.Data.DataColumn
        
        Private columngun25 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "yedek_dagilim"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property unvan_adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunvan_adi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property saymanlikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaymanlik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bransiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbransi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ptsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property slColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property crsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ctsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pzrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpzr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property maas_karsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaas_kars
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property maas_ekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaas_ek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnunvan_adi = New Global.System.Data.DataColumn("unvan_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunvan_adi)
            Me.columnTC = New Global.System.Data.DataColumn("TC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTC)
            Me.columnsaymanlik = New Global.System.Data.DataColumn("saymanlik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaymanlik)
            Me.columnadi = New Global.System.Data.DataColumn("adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadi)
            Me.columnbransi = New Global.System.Data.DataColumn("bransi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbransi)
            Me.columnpts = New Global.System.Data.DataColumn("pts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpts)
            Me.columnsl = New Global.System.Data.DataColumn("sl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsl)
            Me.columncrs = New Global.System.Data.DataColumn("crs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrs)
            Me.columnprs = New Global.System.Data.DataColumn("prs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs)
            Me.columncm = New Global.System.Data.DataColumn("cm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncm)
            Me.columncts = New Global.System.Data.DataColumn("cts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncts)
            Me.columnpzr = New Global.System.Data.DataColumn("pzr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpzr)
            Me.columnmaas_kars = New Global.System.Data.DataColumn("maas_kars", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaas_kars)
            Me.columnmaas_ek = New Global.System.Data.DataColumn("maas_ek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaas_ek)
            Me.columngun01 = New Global.System.Data.DataColumn("gun01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun01)
            Me.columngun02 = New Global.System.Data.DataColumn("gun02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun02)
            Me.columngun03 = New Global.System.Data.DataColumn("gun03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun03)
            Me.columngun04 = New Global.System.Data.DataColumn("gun04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun04)
            Me.columngun05 = New Global.System.Data.DataColumn("gun05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun05)
            Me.columngun06 = New Global.System.Data.DataColumn("gun06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun06)
            Me.columngun07 = New Global.System.Data.DataColumn("gun07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun07)
            Me.columngun08 = New Global.System.Data.DataColumn("gun08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun08)
            Me.columngun09 = New Global.System.Data.DataColumn("gun09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun09)
            Me.columngun10 = New Global.System.Data.DataColumn("gun10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun10)
            Me.columngun11 = New Global.System.Data.DataColumn("gun11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun11)
            Me.columngun12 = New Global.System.Data.DataColumn("gun12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun12)
            Me.columngun13 = New Global.System.Data.DataColumn("gun13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun13)
            Me.columngun14 = New Global.System.Data.DataColumn("gun14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun14)
            Me.columngun15 = New Global.System.Data.DataColumn("gun15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun15)
            Me.columngun16 = New Global.System.Data.DataColumn("gun16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun16)
            Me.columngun17 = New Global.System.Data.DataColumn("gun17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun17)
            Me.columngun18 = New Global.System.Data.DataColumn("gun18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun18)
            Me.columngun19 = New Global.System.Data.DataColumn("gun19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun19)
            Me.columngun20 = New Global.System.Data.DataColumn("gun20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun20)
            Me.columngun21 = New Global.System.Data.DataColumn("gun21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun21)
            Me.columngun22 = New Global.System.Data.DataColumn("gun22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun22)
            Me.columngun23 = New Global.System.Data.DataColumn("gun23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun23)
            Me.columngun24 = New Global.System.Data.DataColumn("gun24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun24)
            Me.columngun25 = New Global.System.Data.DataColumn("gun25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun25)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New yedek_dagilimRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(yedek_dagilimRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Planlama_KalemleriDataTable
        Inherits Global.System.Data.TypedTableBase(Of Planlama_KalemleriRow)
        
        Private columnek_ders_kodu As Global.System.Data.DataColumn
        
        Private columnek_ders_adi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Planlama_Kalemleri"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnek_ders_kodu = New Global.System.Data.DataColumn("ek_ders_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnek_ders_kodu)
            Me.columnek_ders_adi = New Global.System.Data.DataColumn("ek_ders_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnek_ders_adi)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Planlama_KalemleriRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Planlama_KalemleriRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class dyk_programlariDataTable
        Inherits Global.System.Data.TypedTableBase(Of dyk_programlariRow)
        
        Private columnprogram_kodu As Global.System.Data.DataColumn
        
        Private columnbaslangic_tarihi As Global.System.Data.DataColumn
        
        Private columnbitis_tarihi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dyk_programlari"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnprogram_kodu = New Global.System.Data.DataColumn("program_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogram_kodu)
            Me.columnbaslangic_tarihi = New Global.System.Data.DataColumn("baslangic_tarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbaslangic_tarihi)
            Me.columnbitis_tarihi = New Global.System.Data.DataColumn("bitis_tarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbitis_tarihi)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dyk_programlariRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dyk_programlariRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class dyk_programlari_detayDataTable
        Inherits Global.System.Data.TypedTableBase(Of dyk_programlari_detayRow)
        
        Private columnprogram_kodu As Global.System.Data.DataColumn
        
        Private columnogretmen_kodu As Global.System.Data.DataColumn
        
        Private columnpazartesi As Global.System.Data.DataColumn
        
        Private columnsali As Global.System.Data.DataColumn
        
        Private columncarsamba As Global.System.Data.DataColumn
        
        Private columnpersembe As Global.System.Data.DataColumn
        
        Private columncuma As Global.System.Data.DataColumn
        
        Private columncumartesi As Global.System.Data.DataColumn
        
        Private columnpazar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dyk_programlari_detay"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property carsambaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncarsamba
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property persembeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpersembe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cumaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncuma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cumartesiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncumartesi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pazarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpazar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnprogram_kodu = New Global.System.Data.DataColumn("program_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogram_kodu)
            Me.columnogretmen_kodu = New Global.System.Data.DataColumn("ogretmen_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnogretmen_kodu)
            Me.columnpazartesi = New Global.System.Data.DataColumn("pazartesi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpazartesi)
            Me.columnsali = New Global.System.Data.DataColumn("sali", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsali)
            Me.columncarsamba = New Global.System.Data.DataColumn("carsamba", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarsamba)
            Me.columnpersembe = New Global.System.Data.DataColumn("persembe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpersembe)
            Me.columncuma = New Global.System.Data.DataColumn("cuma", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncuma)
            Me.columncumartesi = New Global.System.Data.DataColumn("cumartesi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncumartesi)
            Me.columnpazar = New Global.System.Data.DataColumn("pazar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpazar)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dyk_programlari_detayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dyk_programlari_detayRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class yedek2_ana_tabloDataTable
        Inherits Global.System.Data.TypedTableBase(Of yedek2_ana_tabloRow)
        
        Private columnyedek_no As Global.System.Data.DataColumn
        
        Private columnsut01 As Global.System.Data.DataColumn
        
        Private columnsut02 As Global.System.Data.DataColumn
        
        Private columnsut03 As Global.System.Data.DataColumn
        
        Private columnsut04 As Global.System.Data.DataColumn
        
        Private columnsut05 As Global.System.Data.DataColumn
        
        Private columnsut06 As Global.System.Data.DataColumn
        
        Private columnsut07 As Global.System.Data.DataColumn
        
        Private columnsut08 As Global.System.Data.DataColumn
        
        Private columnsut09 As Global.System.Data.DataColumn
        
        Private columnsut10 As Global.System.Data.DataColumn
        
        Private columnsut11 As Global.System.Data.DataColumn
        
        Private columnsut12 As Global.System.Data.DataColumn
        
        Private columnsut13 As Global.System.Data.DataColumn
        
        Private columnsut14 As Global.System.Data.DataColumn
        
        Private columnsut15 As Global.System.Data.DataColumn
        
        Private columnsut16 As Global.System.Data.DataColumn
        
        Private columnsut17 As Global.System.Data.DataColumn
        
        Private columnsut18 As Global.System.Data.DataColumn
        
        Private columnsut19 As Global.System.Data.DataColumn
        
        Private columnsut20 As Global.System.Data.DataColumn
        
        Private columnsut21 As Global.System.Data.DataColumn
        
        Private columnsut22 As Global.System.Data.DataColumn
        
        Private columnsut23 As Global.System.Data.DataColumn
        
        Private columnsut24 As Global.System.Data.DataColumn
        
        Private columnsut25 As Global.System.Data.DataColumn
        
        Private columnsut26 As Global.System.Data.DataColumn
        
        Private columnsut27 As Global.System.Data.DataColumn
        
        Private columnsut28 As Global.System.Data.DataColumn
        
        Private columnsut29 As Global.System.Data.DataColumn
        
        Private columnsut30 As Global.System.Data.DataColumn
        
        Private columnsut31 As Global.System.Data.DataColumn
        
        Private columnsut32 As Global.System.Data.DataColumn
        
        Private columnsut33 As Global.System.Data.DataColumn
        
        Private columnsut34 As Global.System.Data.DataColumn
        
        Private columnsut35 As Global.System.Data.DataColumn
        
        Private columnsut36 As Global.System.Data.DataColumn
        
        Private columnsut37 As Global.System.Data.DataColumn
        
        Private columnsut38 As Global.System.Data.DataColumn
        
        Private columnsut39 As Global.System.Data.DataColumn
        
        Private columnsut40 As Global.System.Data.DataColumn
        
        Private columnsut41 As Global.System.Data.DataColumn
        
        Private columnsut42 As Global.System.Data.DataColumn
        
        Private columnsut43 As Global.System.Data.DataColumn
        
        Private columnsut44 As Global.System.Data.DataColumn
        
        Private columnsut45 As Global.System.Data.DataColumn
        
        Private columnsut46 As Global.System.Data.DataColumn
        
        Private columnsut47 As Global.System.Data.DataColumn
        
        Private columnsut48 As Global.System.Data.DataColumn
        
        Private columnsut49 As Global.System.Data.DataColumn
        
        Private columnsatir_no As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "yedek2_ana_tablo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yedek_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyedek_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut32
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class yedek2_bilgiDataTable
        Inherits Global.System.Data.TypedTableBase(Of yedek2_bilgiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnyedek_no = MyBase.Columns("yedek_no")
            Me.columnyedek_adi = MyBase.Columns("yedek_adi")
            Me.columnpicker_baslangic = MyBase.Columns("picker_baslangic")
            Me.columnpicker_bitis = MyBase.Columns("picker_bitis")
            Me.columnogretmen_sayisi = MyBase.Columns("ogretmen_sayisi")
            Me.columnogretmenin_turu = MyBase.Columns("ogretmenin_turu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnyedek_no = New Global.System.Data.DataColumn("yedek_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyedek_no)
            Me.columnyedek_adi = New Global.System.Data.DataColumn("yedek_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyedek_adi)
            Me.columnpicker_baslangic = New Global.System.Data.DataColumn("picker_baslangic", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpicker_baslangic)
            Me.columnpicker_bitis = New Global.System.Data.DataColumn("picker_bitis", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpicker_bitis)
            Me.columnogretmen_sayisi = New Global.System.Data.DataColumn("ogretmen_sayisi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnogretmen_sayisi)
            Me.columnogretmenin_turu = New Global.System.Data.DataColumn("ogretmenin_turu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnogretmenin_turu)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New yedek2_bilgiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(yedek2_bilgiRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class yedek2_dgv6DataTable
        Inherits Global.System.Data.TypedTableBase(Of yedek2_dgv6Row)
        
        Private columnyedek_no As Global.System.Data.DataColumn
        
        Private columnsut01 As Global.System.Data.DataColumn
        
        Private columnsut02 As Global.System.Data.DataColumn
        
        Private columnsut03 As Global.System.Data.DataColumn
        
        Private columnsut04 As Global.System.Data.DataColumn
        
        Private columnsut05 As Global.System.Data.DataColumn
        
        Private columnsut06 As Global.System.Data.DataColumn
        
        Private columnsut07 As Global.System.Data.DataColumn
        
        Private columnsut08 As Global.System.Data.DataColumn
        
        Private columnsut09 As Global.System.Data.DataColumn
        
        Private columnsut10 As Global.System.Data.DataColumn
        
        Private columnsut11 As Global.System.Data.DataColumn
        
        Private columnsut12 As Global.System.Data.DataColumn
        
        Private columnsut13 As Global.System.Data.DataColumn
        
        Private columnsut14 As Global.System.Data.DataColumn
        
        Private columnSatir_no As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "yedek2_dgv6"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnyedek_no = New Global.System.Data.DataColumn("yedek_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyedek_no)
            Me.columnsut01 = New Global.System.Data.DataColumn("sut01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut01)
            Me.columnsut02 = New Global.System.Data.DataColumn("sut02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut02)
            Me.columnsut03 = New Global.System.Data.DataColumn("sut03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut03)
            Me.columnsut04 = New Global.System.Data.DataColumn("sut04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut04)
            Me.columnsut05 = New Global.System.Data.DataColumn("sut05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut05)
            Me.columnsut06 = New Global.System.Data.DataColumn("sut06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut06)
            Me.columnsut07 = New Global.System.Data.DataColumn("sut07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut07)
            Me.columnsut08 = New Global.System.Data.DataColumn("sut08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut08)
            Me.columnsut09 = New Global.System.Data.DataColumn("sut09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut09)
            Me.columnsut10 = New Global.System.Data.DataColumn("sut10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut10)
            Me.columnsut11 = New Global.System.Data.DataColumn("sut11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut11)
            Me.columnsut12 = New Global.System.Data.DataColumn("sut12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut12)
            Me.columnsut13 = New Global.System.Data.DataColumn("sut13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut13)
            Me.columnsut14 = New Global.System.Data.DataColumn("sut14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut14)
            Me.columnSatir_no = New Global.System.Data.DataColumn("Satir_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatir_no)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New yedek2_dgv6Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(yedek2_dgv6Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class yedek2_dgv7DataTable
        Inherits Global.System.Data.TypedTableBase(Of yedek2_dgv7Row)
        
        Private columnyedek_no As Global.System.Data.DataColumn
        
        Private columnsut01 As Global.System.Data.DataColumn
        
        Private columnsut02 As Global.System.Data.DataColumn
        
        Private columnSatir_no As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "yedek2_dgv7"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnyedek_no = New Global.System.Data.DataColumn("yedek_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyedek_no)
            Me.columnsut01 = New Global.System.Data.DataColumn("sut01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut01)
            Me.columnsut02 = New Global.System.Data.DataColumn("sut02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut02)
            Me.columnSatir_no = New Global.System.Data.DataColumn("Satir_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatir_no)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New yedek2_dgv7Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(yedek2_dgv7Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class yedek2_isleme_kapali_satirlarDataTable
        Inherits Global.System.Data.TypedTableBase(Of yedek2_isleme_kapali_satirlarRow)
        
        Private columnyedek_no As Global.System.Data.DataColumn
        
        Private columnsatir_no As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "yedek2_isleme_kapali_satirlar"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yedek_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyedek_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property satir_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsatir_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnyedek_no = New Global.System.Data.DataColumn("yedek_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyedek_no)
            Me.columnsatir_no = New Global.System.Data.DataColumn("satir_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsatir_no)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New yedek2_isleme_kapali_satirlarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(yedek2_isleme_kapali_satirlarRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class yedek2_tatilDataTable
        Inherits Global.System.Data.TypedTableBase(Of yedek2_tatilRow)
        
        Private columnyedek_no As Global.System.Data.DataColumn
        
        Private columnsut01 As Global.System.Data.DataColumn
        
        Private columnsut02 As Global.System.Data.DataColumn
        
        Private columnsut03 As Global.System.Data.DataColumn
        
        Private columnsut04 As Global.System.Data.DataColumn
        
        Private columnsut05 As Global.System.Data.DataColumn
        
        Private columnsut06 As Global.System.Data.DataColumn
        
        Private columnsut07 As Global.System.Data.DataColumn
        
        Private columnsut08 As Global.System.Data.DataColumn
        
        Private columnsut09 As Global.System.Data.DataColumn
        
        Private columnsut10 As Global.System.Data.DataColumn
        
        Private columnsut11 As Global.System.Data.DataColumn
        
        Private columnsut12 As Global.System.Data.DataColumn
        
        Private columnsut13 As Global.System.Data.DataColumn
        
        Private columnsut14 As Global.System.Data.DataColumn
        
        Private columnsut15 As Global.System.Data.DataColumn
        
        Private columnsut16 As Global.System.Data.DataColumn
        
        Private columnsut17 As Global.System.Data.DataColumn
        
        Private columnsut18 As Global.System.Data.DataColumn
        
        Private columnsut19 As Global.System.Data.DataColumn
        
        Private columnsut20 As Global.System.Data.DataColumn
        
        Private columnsut21 As Global.System.Data.DataColumn
        
        Private columnsut22 As Global.System.Data.DataColumn
        
        Private columnsut23 As Global.System.Data.DataColumn
        
        Private columnsut24 As Global.System.Data.DataColumn
        
        Private columnsut25 As Global.System.Data.DataColumn
        
        Private columnsut26 As Global.System.Data.DataColumn
        
        Private columnsut27 As Global.System.Data.DataColumn
        
        Private columnsut28 As Global.System.Data.DataColumn
        
        Private columnsut29 As Global.System.Data.DataColumn
        
        Private columnsut30 As Global.System.Data.DataColumn
        
        Private columnsut31 As Global.System.Data.DataColumn
        
        Private columnsut32 As Global.System.Data.DataColumn
        
        Private columnsut33 As Global.System.Data.DataColumn
        
        Private columnsut34 As Global.System.Data.DataColumn
        
        Private columnsut35 As Global.System.Data.DataColumn
        
        Private columnsut36 As Global.System.Data.DataColumn
        
        Private columnsut37 As Global.System.Data.DataColumn
        
        Private columnsut38 As Global.System.Data.DataColumn
        
        Private columnsut39 As Global.System.Data.DataColumn
        
        Private columnsut40 As Global.System.Data.DataColumn
        
        Private columnsut41 As Global.System.Data.DataColumn
        
        Private columnsut42 As Global.System.Data.DataColumn
        
        Private columnsut43 As Global.System.Data.DataColumn
        
        Private columnsut44 As Global.System.Data.DataColumn
        
        Private columnsut45 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "yedek2_tatil"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yedek_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyedek_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnyedek_no = New Global.System.Data.DataColumn("yedek_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyedek_no)
            Me.columnsut01 = New Global.System.Data.DataColumn("sut01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut01)
            Me.columnsut02 = New Global.System.Data.DataColumn("sut02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut02)
            Me.columnsut03 = New Global.System.Data.DataColumn("sut03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut03)
            Me.columnsut04 = New Global.System.Data.DataColumn("sut04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut04)
            Me.columnsut05 = New Global.System.Data.DataColumn("sut05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut05)
            Me.columnsut06 = New Global.System.Data.DataColumn("sut06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut06)
            Me.columnsut07 = New Global.System.Data.DataColumn("sut07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut07)
            Me.columnsut08 = New Global.System.Data.DataColumn("sut08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut08)
            Me.columnsut09 = New Global.System.Data.DataColumn("sut09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut09)
            Me.columnsut10 = New Global.System.Data.DataColumn("sut10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut10)
            Me.columnsut11 = New Global.System.Data.DataColumn("sut11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut11)
            Me.columnsut12 = New Global.System.Data.DataColumn("sut12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut12)
            Me.columnsut13 = New Global.System.Data.DataColumn("sut13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut13)
            Me.columnsut14 = New Global.System.Data.DataColumn("sut14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut14)
            Me.columnsut15 = New Global.System.Data.DataColumn("sut15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut15)
            Me.columnsut16 = New Global.System.Data.DataColumn("sut16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut16)
            Me.columnsut17 = New Global.System.Data.DataColumn("sut17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut17)
            Me.columnsut18 = New Global.System.Data.DataColumn("sut18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut18)
            Me.columnsut19 = New Global.System.Data.DataColumn("sut19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut19)
            Me.columnsut20 = New Global.System.Data.DataColumn("sut20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut20)
            Me.columnsut21 = New Global.System.Data.DataColumn("sut21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut21)
            Me.columnsut22 = New Global.System.Data.DataColumn("sut22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut22)
            Me.columnsut23 = New Global.System.Data.DataColumn("sut23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut23)
            Me.columnsut24 = New Global.System.Data.DataColumn("sut24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut24)
            Me.columnsut25 = New Global.System.Data.DataColumn("sut25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut25)
            Me.columnsut26 = New Global.System.Data.DataColumn("sut26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut26)
            Me.columnsut27 = New Global.System.Data.DataColumn("sut27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut27)
            Me.columnsut28 = New Global.System.Data.DataColumn("sut28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut28)
            Me.columnsut29 = New Global.System.Data.DataColumn("sut29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut29)
            Me.columnsut30 = New Global.System.Data.DataColumn("sut30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut30)
            Me.columnsut31 = New Global.System.Data.DataColumn("sut31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut31)
            Me.columnsut32 = New Global.System.Data.DataColumn("sut32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut32)
            Me.columnsut33 = New Global.System.Data.DataColumn("sut33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut33)
            Me.columnsut34 = New Global.System.Data.DataColumn("sut34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut34)
            Me.columnsut35 = New Global.System.Data.DataColumn("sut35", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut35)
            Me.columnsut36 = New Global.System.Data.DataColumn("sut36", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut36)
            Me.columnsut37 = New Global.System.Data.DataColumn("sut37", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut37)
            Me.columnsut38 = New Global.System.Data.DataColumn("sut38", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut38)
            Me.columnsut39 = New Global.System.Data.DataColumn("sut39", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut39)
            Me.columnsut40 = New Global.System.Data.DataColumn("sut40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut40)
            Me.columnsut41 = New Global.System.Data.DataColumn("sut41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut41)
            Me.columnsut42 = New Global.System.Data.DataColumn("sut42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut42)
            Me.columnsut43 = New Global.System.Data.DataColumn("sut43", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut43)
            Me.columnsut44 = New Global.System.Data.DataColumn("sut44", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut44)
            Me.columnsut45 = New Global.System.Data.DataColumn("sut45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut45)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New yedek2_tatilRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(yedek2_tatilRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class devamsizlikDataTable
        Inherits Global.System.Data.TypedTableBase(Of devamsizlikRow)
        
        Private columnkayit_no As Global.System.Data.DataColumn
        
        Private columnogretmen_no As Global.System.Data.DataColumn
        
        Private columnbaslangic As Global.System.Data.DataColumn
        
        Private columnbitis As Global.System.Data.DataColumn
        
        Private columnturu As Global.System.Data.DataColumn
        
        Private columnaciklama As Global.System.Data.DataColumn
        
        Private columnozur_durumu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "devamsizlik"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnkayit_no = New Global.System.Data.DataColumn("kayit_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkayit_no)
            Me.columnogretmen_no = New Global.System.Data.DataColumn("ogretmen_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnogretmen_no)
            Me.columnbaslangic = New Global.System.Data.DataColumn("baslangic", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbaslangic)
            Me.columnbitis = New Global.System.Data.DataColumn("bitis", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbitis)
            Me.columnturu = New Global.System.Data.DataColumn("turu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnturu)
            Me.columnaciklama = New Global.System.Data.DataColumn("aciklama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaciklama)
            Me.columnozur_durumu = New Global.System.Data.DataColumn("ozur_durumu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnozur_durumu)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New devamsizlikRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(devamsizlikRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class devamsizlik_detayDataTable
        Inherits Global.System.Data.TypedTableBase(Of devamsizlik_detayRow)
        
        Private columndevamsizlik_kayit_no As Global.System.Data.DataColumn
        
        Private columnogretmen_no As Global.System.Data.DataColumn
        
        Private columntarih As Global.System.Data.DataColumn
        
        Private columnturu As Global.System.Data.DataColumn
        
        Private columnozur_durumu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "devamsizlik_detay"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columndevamsizlik_kayit_no = New Global.System.Data.DataColumn("devamsizlik_kayit_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndevamsizlik_kayit_no)
            Me.columnogretmen_no = New Global.System.Data.DataColumn("ogretmen_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnogretmen_no)
            Me.columntarih = New Global.System.Data.DataColumn("tarih", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarih)
            Me.columnturu = New Global.System.Data.DataColumn("turu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnturu)
            Me.columnozur_durumu = New Global.System.Data.DataColumn("ozur_durumu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnozur_durumu)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New devamsizlik_detayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(devamsizlik_detayRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class acik_lise_programiDataTable
        Inherits Global.System.Data.TypedTableBase(Of acik_lise_programiRow)
        
        Private columnprogram_kodu As Global.System.Data.DataColumn
        
        Private columnbaslangic_tarihi As Global.System.Data.DataColumn
        
        Private columnbitis_tarihi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "acik_lise_programi"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnprogram_kodu = New Global.System.Data.DataColumn("program_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogram_kodu)
            Me.columnbaslangic_tarihi = New Global.System.Data.DataColumn("baslangic_tarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbaslangic_tarihi)
            Me.columnbitis_tarihi = New Global.System.Data.DataColumn("bitis_tarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbitis_tarihi)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New acik_lise_programiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(acik_lise_programiRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class acik_lise_programi_detayDataTable
        Inherits Global.System.Data.TypedTableBase(Of acik_lise_programi_detayRow)
        
        Private columnprogram_kodu As Global.System.Data.DataColumn
        
        Private columnogretmen_kodu As Global.System.Data.DataColumn
        
        Private columnpazartesi As Global.System.Data.DataColumn
        
        Private columnsali As Global.System.Data.DataColumn
        
        Private columncarsamba As Global.System.Data.DataColumn
        
        Private columnpersembe As Global.System.Data.DataColumn
        
        Private columncuma As Global.System.Data.DataColumn
        
        Private columncumartesi As Global.System.Data.DataColumn
        
        Private columnpazar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "acik_lise_programi_detay"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnprogram_kodu = New Global.System.Data.DataColumn("program_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogram_kodu)
            Me.columnogretmen_kodu = New Global.System.Data.DataColumn("ogretmen_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnogretmen_kodu)
            Me.columnpazartesi = New Global.System.Data.DataColumn("pazartesi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpazartesi)
            Me.columnsali = New Global.System.Data.DataColumn("sali", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsali)
            Me.columncarsamba = New Global.System.Data.DataColumn("carsamba", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarsamba)
            Me.columnpersembe = New Global.System.Data.DataColumn("persembe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpersembe)
            Me.columncuma = New Global.System.Data.DataColumn("cuma", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncuma)
            Me.columncumartesi = New Global.System.Data.DataColumn("cumartesi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncumartesi)
            Me.columnpazar = New Global.System.Data.DataColumn("pazar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpazar)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New acik_lise_programi_detayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(acik_lise_programi_detayRow)
        End Function
    End Class
End Class
