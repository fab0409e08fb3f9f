Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class peryodDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTABLO_OGRETMEN As TABLO_OGRETMENDataTable
    
    Private tableOGRETMEN_HAFTALIK_DERS_PROGRAMI As OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable
    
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
    Public ReadOnly Property TABLO_OGRETMEN() As TABLO_OGRETMENDataTable
        Get
            Return Me.tableTABLO_OGRETMEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OGRETMEN_HAFTALIK_DERS_PROGRAMI() As OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable
        Get
            Return Me.tableOGRETMEN_HAFTALIK_DERS_PROGRAMI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "peryodDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/peryodDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTABLO_OGRETMEN = New TABLO_OGRETMENDataTable()
        MyBase.Tables.Add(Me.tableTABLO_OGRETMEN)
        Me.tableOGRETMEN_HAFTALIK_DERS_PROGRAMI = New OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable()
        MyBase.Tables.Add(Me.tableOGRETMEN_HAFTALIK_DERS_PROGRAMI)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TABLO_OGRETMENDataTable
        Inherits Global.System.Data.TypedTableBase(Of TABLO_OGRETMENRow)
        
        Private columnINDEX As Global.System.Data.DataColumn
        
        Private columnADI As Global.System.Data.DataColumn
        
        Private columnKODU As Global.System.Data.DataColumn
        
        Private columnBRANSI As Global.System.Data.DataColumn
        
        Private columnUNVAN_ID As Global.System.Data.DataColumn
        
        Private columnNOBET_GUN_ID As Global.System.Data.DataColumn
        
        Private columnNOBET_YERI As Global.System.Data.DataColumn
        
        Private columnSAGP As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TABLO_OGRETMEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnINDEX = New Global.System.Data.DataColumn("INDEX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINDEX)
            Me.columnADI = New Global.System.Data.DataColumn("ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADI)
            Me.columnKODU = New Global.System.Data.DataColumn("KODU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKODU)
            Me.columnBRANSI = New Global.System.Data.DataColumn("BRANSI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRANSI)
            Me.columnUNVAN_ID = New Global.System.Data.DataColumn("UNVAN_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNVAN_ID)
            Me.columnNOBET_GUN_ID = New Global.System.Data.DataColumn("NOBET_GUN_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOBET_GUN_ID)
            Me.columnNOBET_YERI = New Global.System.Data.DataColumn("NOBET_YERI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOBET_YERI)
            Me.columnSAGP = New Global.System.Data.DataColumn("SAGP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAGP)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TABLO_OGRETMENRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TABLO_OGRETMENRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable
        Inherits Global.System.Data.TypedTableBase(Of OGRETMEN_HAFTALIK_DERS_PROGRAMIRow)
        
        Private columnOGRETMEN_ID As Global.System.Data.DataColumn
        
        Private columnGUN_ID As Global.System.Data.DataColumn
        
        Private columnTOPLAM_DERS_SAATI As Global.System.Data.DataColumn
        
        Private columnOGRETMEN_GUN_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OGRETMEN_HAFTALIK_DERS_PROGRAMI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOGRETMEN_ID = New Global.System.Data.DataColumn("OGRETMEN_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOGRETMEN_ID)
            Me.columnGUN_ID = New Global.System.Data.DataColumn("GUN_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUN_ID)
            Me.columnTOPLAM_DERS_SAATI = New Global.System.Data.DataColumn("TOPLAM_DERS_SAATI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOPLAM_DERS_SAATI)
            Me.columnOGRETMEN_GUN_ID = New Global.System.Data.DataColumn("OGRETMEN_GUN_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOGRETMEN_GUN_ID)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OGRETMEN_HAFTALIK_DERS_PROGRAMIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OGRETMEN_HAFTALIK_DERS_PROGRAMIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TABLO_OGRETMENRow
        Inherits Global.System.Data.DataRow
        
        Private tableTABLO_OGRETMEN As TABLO_OGRETMENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTABLO_OGRETMEN = CType(Me.Table,TABLO_OGRETMENDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OGRETMEN_HAFTALIK_DERS_PROGRAMIRow
        Inherits Global.System.Data.DataRow
        
        Private tableOGRETMEN_HAFTALIK_DERS_PROGRAMI As OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOGRETMEN_HAFTALIK_DERS_PROGRAMI = CType(Me.Table,OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable)
        End Sub
    End Class
End Class

Namespace peryodDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TABLO_OGRETMENTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("TABLO_OGRETMEN", My.Settings.peryodConnectionString)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.Doldur(dataTable, "SELECT [INDEX], ADI, KODU, BRANSI, UNVAN_ID, NOBET_GUN_ID, NOBET_YERI, SAGP FROM TABLO_OGRETMEN")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("OGRETMEN_HAFTALIK_DERS_PROGRAMI", My.Settings.peryodConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Property UpdateOrder As UpdateOrderOption
        
        Public Property BackupDataSetBeforeUpdate As Boolean
        
        Public Property TABLO_OGRETMENTableAdapter As TABLO_OGRETMENTableAdapter
        
        Public Property OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter As OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
        
        'Kasif's other tables: this DataSet holds none of them; the designers only set these to Nothing.
        Public Property CARSAF_SAATTableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property GUN_OGRETMENTableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property GUN_SINIFTableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property OGRETMEN_CARSAFTableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property RSODTableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property SINIF_CARSAFTableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property SINIF_HAFTALIK_DERS_PROGRAMITableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property TABLO_ATAMATableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property TABLO_DERS_SAATI_KISITLAMATableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property TABLO_DERS_VS_DERS_KISITLAMATableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property TABLO_DERSTableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property TABLO_GUNTableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property TABLO_OGRETMEN_UNVANTableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property TABLO_SAATTableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property TABLO_SINIF_GIRIS_CIKISTableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property TABLO_SINIF_KADROTableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property TABLO_SINIFTableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        Public Property TABLO_SODTableAdapter As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As Global.Ekderspuantaj.peryodDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim adapters() As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter = New Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter() {Me.TABLO_OGRETMENTableAdapter, Me.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter}
            Dim tables() As Global.System.Data.DataTable = New Global.System.Data.DataTable() {dataSet.TABLO_OGRETMEN, dataSet.OGRETMEN_HAFTALIK_DERS_PROGRAMI}
            Dim result As Integer = 0
            For i As Integer = 0 To (adapters.Length - 1)
                If (Not (adapters(i)) Is Nothing) Then
                    result = (result + adapters(i).Update(tables(i)))
                End If
            Next
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
