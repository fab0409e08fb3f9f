Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("verilerDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class verilerDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablekurum As kurumDataTable
    
    Private tablekurulum_bilgi As kurulum_bilgiDataTable
    
    Private tableogretmenler As ogretmenlerDataTable
    
    Private tableek_ders_bilgileri As ek_ders_bilgileriDataTable
    
    Private tablePlanlama_Kalemleri As Planlama_KalemleriDataTable
    
    Private tableders_programlari As ders_programlariDataTable
    
    Private tableders_programlari_detay As ders_programlari_detayDataTable
    
    Private tabledyk_programlari As dyk_programlariDataTable
    
    Private tabledyk_programlari_detay As dyk_programlari_detayDataTable
    
    Private tableacik_lise_programi As acik_lise_programiDataTable
    
    Private tableacik_lise_programi_detay As acik_lise_programi_detayDataTable
    
    Private tableegzersiz_programi As egzersiz_programiDataTable
    
    Private tableegzersiz_programi_detay As egzersiz_programi_detayDataTable
    
    Private tabledevamsizlik As devamsizlikDataTable
    
    Private tabledevamsizlik_detay As devamsizlik_detayDataTable
    
    Private tableyedek_bilgi As yedek_bilgiDataTable
    
    Private tableyedek_dagilim As yedek_dagilimDataTable
    
    Private tableyedek_rehberlik_kulup As yedek_rehberlik_kulupDataTable
    
    Private tableYedek_Sabit_Hucreler As Yedek_Sabit_HucrelerDataTable
    
    Private tableyedek2_ana_tablo As yedek2_ana_tabloDataTable
    
    Private tableyedek2_bilgi As yedek2_bilgiDataTable
    
    Private tableyedek2_dgv6 As yedek2_dgv6DataTable
    
    Private tableyedek2_dgv7 As yedek2_dgv7DataTable
    
    Private tableyedek2_tatil As yedek2_tatilDataTable
    
    Private tableyedek2_isleme_kapali_satirlar As yedek2_isleme_kapali_satirlarDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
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
    Public ReadOnly Property kurulum_bilgi() As kurulum_bilgiDataTable
        Get
            Return Me.tablekurulum_bilgi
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
    Public ReadOnly Property ek_ders_bilgileri() As ek_ders_bilgileriDataTable
        Get
            Return Me.tableek_ders_bilgileri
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property egzersiz_programi() As egzersiz_programiDataTable
        Get
            Return Me.tableegzersiz_programi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property egzersiz_programi_detay() As egzersiz_programi_detayDataTable
        Get
            Return Me.tableegzersiz_programi_detay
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
    Public ReadOnly Property yedek_rehberlik_kulup() As yedek_rehberlik_kulupDataTable
        Get
            Return Me.tableyedek_rehberlik_kulup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Yedek_Sabit_Hucreler() As Yedek_Sabit_HucrelerDataTable
        Get
            Return Me.tableYedek_Sabit_Hucreler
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
    Public ReadOnly Property yedek2_tatil() As yedek2_tatilDataTable
        Get
            Return Me.tableyedek2_tatil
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
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As verilerDataSet = CType(MyBase.Clone,verilerDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablekurum = CType(MyBase.Tables("kurum"),kurumDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekurum) Is Nothing) Then
                Me.tablekurum.InitVars
            End If
        End If
        Me.tablekurulum_bilgi = CType(MyBase.Tables("kurulum_bilgi"),kurulum_bilgiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekurulum_bilgi) Is Nothing) Then
                Me.tablekurulum_bilgi.InitVars
            End If
        End If
        Me.tableogretmenler = CType(MyBase.Tables("ogretmenler"),ogretmenlerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableogretmenler) Is Nothing) Then
                Me.tableogretmenler.InitVars
            End If
        End If
        Me.tableek_ders_bilgileri = CType(MyBase.Tables("ek_ders_bilgileri"),ek_ders_bilgileriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableek_ders_bilgileri) Is Nothing) Then
                Me.tableek_ders_bilgileri.InitVars
            End If
        End If
        Me.tablePlanlama_Kalemleri = CType(MyBase.Tables("Planlama_Kalemleri"),Planlama_KalemleriDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlanlama_Kalemleri) Is Nothing) Then
                Me.tablePlanlama_Kalemleri.InitVars
            End If
        End If
        Me.tableders_programlari = CType(MyBase.Tables("ders_programlari"),ders_programlariDataTable)
        If (initTable = true) Then
            If (Not (Me.tableders_programlari) Is Nothing) Then
                Me.tableders_programlari.InitVars
            End If
        End If
        Me.tableders_programlari_detay = CType(MyBase.Tables("ders_programlari_detay"),ders_programlari_detayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableders_programlari_detay) Is Nothing) Then
                Me.tableders_programlari_detay.InitVars
            End If
        End If
        Me.tabledyk_programlari = CType(MyBase.Tables("dyk_programlari"),dyk_programlariDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledyk_programlari) Is Nothing) Then
                Me.tabledyk_programlari.InitVars
            End If
        End If
        Me.tabledyk_programlari_detay = CType(MyBase.Tables("dyk_programlari_detay"),dyk_programlari_detayDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledyk_programlari_detay) Is Nothing) Then
                Me.tabledyk_programlari_detay.InitVars
            End If
        End If
        Me.tableacik_lise_programi = CType(MyBase.Tables("acik_lise_programi"),acik_lise_programiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacik_lise_programi) Is Nothing) Then
                Me.tableacik_lise_programi.InitVars
            End If
        End If
        Me.tableacik_lise_programi_detay = CType(MyBase.Tables("acik_lise_programi_detay"),acik_lise_programi_detayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacik_lise_programi_detay) Is Nothing) Then
                Me.tableacik_lise_programi_detay.InitVars
            End If
        End If
        Me.tableegzersiz_programi = CType(MyBase.Tables("egzersiz_programi"),egzersiz_programiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableegzersiz_programi) Is Nothing) Then
                Me.tableegzersiz_programi.InitVars
            End If
        End If
        Me.tableegzersiz_programi_detay = CType(MyBase.Tables("egzersiz_programi_detay"),egzersiz_programi_detayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableegzersiz_programi_detay) Is Nothing) Then
                Me.tableegzersiz_programi_detay.InitVars
            End If
        End If
        Me.tabledevamsizlik = CType(MyBase.Tables("devamsizlik"),devamsizlikDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledevamsizlik) Is Nothing) Then
                Me.tabledevamsizlik.InitVars
            End If
        End If
        Me.tabledevamsizlik_detay = CType(MyBase.Tables("devamsizlik_detay"),devamsizlik_detayDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledevamsizlik_detay) Is Nothing) Then
                Me.tabledevamsizlik_detay.InitVars
            End If
        End If
        Me.tableyedek_bilgi = CType(MyBase.Tables("yedek_bilgi"),yedek_bilgiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableyedek_bilgi) Is Nothing) Then
                Me.tableyedek_bilgi.InitVars
            End If
        End If
        Me.tableyedek_dagilim = CType(MyBase.Tables("yedek_dagilim"),yedek_dagilimDataTable)
        If (initTable = true) Then
            If (Not (Me.tableyedek_dagilim) Is Nothing) Then
                Me.tableyedek_dagilim.InitVars
            End If
        End If
        Me.tableyedek_rehberlik_kulup = CType(MyBase.Tables("yedek_rehberlik_kulup"),yedek_rehberlik_kulupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableyedek_rehberlik_kulup) Is Nothing) Then
                Me.tableyedek_rehberlik_kulup.InitVars
            End If
        End If
        Me.tableYedek_Sabit_Hucreler = CType(MyBase.Tables("Yedek_Sabit_Hucreler"),Yedek_Sabit_HucrelerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableYedek_Sabit_Hucreler) Is Nothing) Then
                Me.tableYedek_Sabit_Hucreler.InitVars
            End If
        End If
        Me.tableyedek2_ana_tablo = CType(MyBase.Tables("yedek2_ana_tablo"),yedek2_ana_tabloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableyedek2_ana_tablo) Is Nothing) Then
                Me.tableyedek2_ana_tablo.InitVars
            End If
        End If
        Me.tableyedek2_bilgi = CType(MyBase.Tables("yedek2_bilgi"),yedek2_bilgiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableyedek2_bilgi) Is Nothing) Then
                Me.tableyedek2_bilgi.InitVars
            End If
        End If
        Me.tableyedek2_dgv6 = CType(MyBase.Tables("yedek2_dgv6"),yedek2_dgv6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableyedek2_dgv6) Is Nothing) Then
                Me.tableyedek2_dgv6.InitVars
            End If
        End If
        Me.tableyedek2_dgv7 = CType(MyBase.Tables("yedek2_dgv7"),yedek2_dgv7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableyedek2_dgv7) Is Nothing) Then
                Me.tableyedek2_dgv7.InitVars
            End If
        End If
        Me.tableyedek2_tatil = CType(MyBase.Tables("yedek2_tatil"),yedek2_tatilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableyedek2_tatil) Is Nothing) Then
                Me.tableyedek2_tatil.InitVars
            End If
        End If
        Me.tableyedek2_isleme_kapali_satirlar = CType(MyBase.Tables("yedek2_isleme_kapali_satirlar"),yedek2_isleme_kapali_satirlarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableyedek2_isleme_kapali_satirlar) Is Nothing) Then
                Me.tableyedek2_isleme_kapali_satirlar.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "verilerDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/verilerDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablekurum = New kurumDataTable()
        MyBase.Tables.Add(Me.tablekurum)
        Me.tablekurulum_bilgi = New kurulum_bilgiDataTable()
        MyBase.Tables.Add(Me.tablekurulum_bilgi)
        Me.tableogretmenler = New ogretmenlerDataTable()
        MyBase.Tables.Add(Me.tableogretmenler)
        Me.tableek_ders_bilgileri = New ek_ders_bilgileriDataTable()
        MyBase.Tables.Add(Me.tableek_ders_bilgileri)
        Me.tablePlanlama_Kalemleri = New Planlama_KalemleriDataTable()
        MyBase.Tables.Add(Me.tablePlanlama_Kalemleri)
        Me.tableders_programlari = New ders_programlariDataTable()
        MyBase.Tables.Add(Me.tableders_programlari)
        Me.tableders_programlari_detay = New ders_programlari_detayDataTable()
        MyBase.Tables.Add(Me.tableders_programlari_detay)
        Me.tabledyk_programlari = New dyk_programlariDataTable()
        MyBase.Tables.Add(Me.tabledyk_programlari)
        Me.tabledyk_programlari_detay = New dyk_programlari_detayDataTable()
        MyBase.Tables.Add(Me.tabledyk_programlari_detay)
        Me.tableacik_lise_programi = New acik_lise_programiDataTable()
        MyBase.Tables.Add(Me.tableacik_lise_programi)
        Me.tableacik_lise_programi_detay = New acik_lise_programi_detayDataTable()
        MyBase.Tables.Add(Me.tableacik_lise_programi_detay)
        Me.tableegzersiz_programi = New egzersiz_programiDataTable()
        MyBase.Tables.Add(Me.tableegzersiz_programi)
        Me.tableegzersiz_programi_detay = New egzersiz_programi_detayDataTable()
        MyBase.Tables.Add(Me.tableegzersiz_programi_detay)
        Me.tabledevamsizlik = New devamsizlikDataTable()
        MyBase.Tables.Add(Me.tabledevamsizlik)
        Me.tabledevamsizlik_detay = New devamsizlik_detayDataTable()
        MyBase.Tables.Add(Me.tabledevamsizlik_detay)
        Me.tableyedek_bilgi = New yedek_bilgiDataTable()
        MyBase.Tables.Add(Me.tableyedek_bilgi)
        Me.tableyedek_dagilim = New yedek_dagilimDataTable()
        MyBase.Tables.Add(Me.tableyedek_dagilim)
        Me.tableyedek_rehberlik_kulup = New yedek_rehberlik_kulupDataTable()
        MyBase.Tables.Add(Me.tableyedek_rehberlik_kulup)
        Me.tableYedek_Sabit_Hucreler = New Yedek_Sabit_HucrelerDataTable()
        MyBase.Tables.Add(Me.tableYedek_Sabit_Hucreler)
        Me.tableyedek2_ana_tablo = New yedek2_ana_tabloDataTable()
        MyBase.Tables.Add(Me.tableyedek2_ana_tablo)
        Me.tableyedek2_bilgi = New yedek2_bilgiDataTable()
        MyBase.Tables.Add(Me.tableyedek2_bilgi)
        Me.tableyedek2_dgv6 = New yedek2_dgv6DataTable()
        MyBase.Tables.Add(Me.tableyedek2_dgv6)
        Me.tableyedek2_dgv7 = New yedek2_dgv7DataTable()
        MyBase.Tables.Add(Me.tableyedek2_dgv7)
        Me.tableyedek2_tatil = New yedek2_tatilDataTable()
        MyBase.Tables.Add(Me.tableyedek2_tatil)
        Me.tableyedek2_isleme_kapali_satirlar = New yedek2_isleme_kapali_satirlarDataTable()
        MyBase.Tables.Add(Me.tableyedek2_isleme_kapali_satirlar)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kurumRowChangeEventHandler(ByVal sender As Object, ByVal e As kurumRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kurulum_bilgiRowChangeEventHandler(ByVal sender As Object, ByVal e As kurulum_bilgiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ogretmenlerRowChangeEventHandler(ByVal sender As Object, ByVal e As ogretmenlerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ek_ders_bilgileriRowChangeEventHandler(ByVal sender As Object, ByVal e As ek_ders_bilgileriRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Planlama_KalemleriRowChangeEventHandler(ByVal sender As Object, ByVal e As Planlama_KalemleriRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ders_programlariRowChangeEventHandler(ByVal sender As Object, ByVal e As ders_programlariRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ders_programlari_detayRowChangeEventHandler(ByVal sender As Object, ByVal e As ders_programlari_detayRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dyk_programlariRowChangeEventHandler(ByVal sender As Object, ByVal e As dyk_programlariRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dyk_programlari_detayRowChangeEventHandler(ByVal sender As Object, ByVal e As dyk_programlari_detayRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub acik_lise_programiRowChangeEventHandler(ByVal sender As Object, ByVal e As acik_lise_programiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub acik_lise_programi_detayRowChangeEventHandler(ByVal sender As Object, ByVal e As acik_lise_programi_detayRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub egzersiz_programiRowChangeEventHandler(ByVal sender As Object, ByVal e As egzersiz_programiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub egzersiz_programi_detayRowChangeEventHandler(ByVal sender As Object, ByVal e As egzersiz_programi_detayRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub devamsizlikRowChangeEventHandler(ByVal sender As Object, ByVal e As devamsizlikRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub devamsizlik_detayRowChangeEventHandler(ByVal sender As Object, ByVal e As devamsizlik_detayRowChangeEvent)
    
End Class
