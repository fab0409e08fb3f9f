' Declares one adapter class for each of the twenty-one tables of EskiVTDataSet, plus a manager
' that saves a whole dataset through them. Each adapter is a thin subclass of OrtakTableAdapter
' whose constructor passes its table name and the EskiVTConnectionString setting to the base.
' Connections, commands and the Update call all come from that base class. TableAdapterManager
' keeps one optional adapter per table. UpdateAll pairs each adapter with the dataset table at the
' same position, calls Update on each, and returns the sum of what those calls return.
Option Strict Off
Option Explicit On

Namespace EskiVTDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ders_programlariTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        ''' <summary>
        ''' The table-name string is the only thing that sets one adapter apart from another. To
        ''' point an adapter at a renamed table, change this literal, and add any new adapter to
        ''' both arrays in UpdateAll.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The connection string is read from My.Settings each time an adapter is constructed,
            ' not once per class.
            MyBase.New("ders_programlari", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ders_programlari_detayTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        ''' <summary>
        ''' Position 1 in UpdateAll's arrays, so when a dataset is saved this table is updated
        ''' straight after ders_programlari.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("ders_programlari_detay", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ek_ders_bilgileriTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("ek_ders_bilgileri", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class kurulum_bilgiTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("kurulum_bilgi", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class kurumTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("kurum", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ogretmenlerTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("ogretmenler", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class yedek_bilgiTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("yedek_bilgi", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class yedek_dagilimTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("yedek_dagilim", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Planlama_KalemleriTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("Planlama_Kalemleri", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class dyk_programlariTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("dyk_programlari", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class dyk_programlari_detayTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        ''' <summary>
        ''' Position 10 in UpdateAll, so it is updated straight after dyk_programlari at position 9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("dyk_programlari_detay", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class yedek2_ana_tabloTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("yedek2_ana_tablo", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class yedek2_bilgiTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("yedek2_bilgi", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class yedek2_dgv6TableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("yedek2_dgv6", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class yedek2_dgv7TableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("yedek2_dgv7", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class yedek2_isleme_kapali_satirlarTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("yedek2_isleme_kapali_satirlar", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class yedek2_tatilTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("yedek2_tatil", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class devamsizlikTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("devamsizlik", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class devamsizlik_detayTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        ''' <summary>
        ''' Position 18 in UpdateAll, straight after devamsizlik at position 17.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("devamsizlik_detay", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class acik_lise_programiTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("acik_lise_programi", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class acik_lise_programi_detayTableAdapter
        Inherits Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter
        
        ''' <summary>
        ''' Position 20 in UpdateAll and the last table updated, straight after acik_lise_programi.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New("acik_lise_programi_detay", My.Settings.EskiVTConnectionString)
        End Sub
    End Class
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' As an enum property it starts at InsertUpdateDelete (0) until a caller sets it.
        ''' </summary>
        Public Property UpdateOrder As UpdateOrderOption
        
        ''' <summary>
        ''' Starts as False until a caller sets it.
        ''' </summary>
        Public Property BackupDataSetBeforeUpdate As Boolean
        
        ''' <summary>
        ''' Each adapter property may be left as Nothing; UpdateAll then skips the matching table
        ''' and leaves its changed rows unsent.
        ''' </summary>
        Public Property ders_programlariTableAdapter As ders_programlariTableAdapter
        
        Public Property ders_programlari_detayTableAdapter As ders_programlari_detayTableAdapter
        
        Public Property ek_ders_bilgileriTableAdapter As ek_ders_bilgileriTableAdapter
        
        Public Property kurulum_bilgiTableAdapter As kurulum_bilgiTableAdapter
        
        Public Property kurumTableAdapter As kurumTableAdapter
        
        Public Property ogretmenlerTableAdapter As ogretmenlerTableAdapter
        
        Public Property yedek_bilgiTableAdapter As yedek_bilgiTableAdapter
        
        Public Property yedek_dagilimTableAdapter As yedek_dagilimTableAdapter
        
        Public Property Planlama_KalemleriTableAdapter As Planlama_KalemleriTableAdapter
        
        Public Property dyk_programlariTableAdapter As dyk_programlariTableAdapter
        
        Public Property dyk_programlari_detayTableAdapter As dyk_programlari_detayTableAdapter
        
        Public Property yedek2_ana_tabloTableAdapter As yedek2_ana_tabloTableAdapter
        
        Public Property yedek2_bilgiTableAdapter As yedek2_bilgiTableAdapter
        
        Public Property yedek2_dgv6TableAdapter As yedek2_dgv6TableAdapter
        
        Public Property yedek2_dgv7TableAdapter As yedek2_dgv7TableAdapter
        
        Public Property yedek2_isleme_kapali_satirlarTableAdapter As yedek2_isleme_kapali_satirlarTableAdapter
        
        Public Property yedek2_tatilTableAdapter As yedek2_tatilTableAdapter
        
        Public Property devamsizlikTableAdapter As devamsizlikTableAdapter
        
        Public Property devamsizlik_detayTableAdapter As devamsizlik_detayTableAdapter
        
        Public Property acik_lise_programiTableAdapter As acik_lise_programiTableAdapter
        
        Public Property acik_lise_programi_detayTableAdapter As acik_lise_programi_detayTableAdapter
        
        ''' <summary>
        ''' Saves every changed table of the given dataset, one adapter call per table in a fixed
        ''' order. It runs the calls one after another with no surrounding transaction or exception
        ''' handling. So if a later adapter throws, the tables already updated stay written, and the
        ''' exception reaches the caller with no total returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As Global.Ekderspuantaj.EskiVTDataSet) As Integer
            ' A missing dataset is rejected before any adapter is touched.
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            ' With nothing pending, it returns 0 straight away, so no adapter is called and unset
            ' adapters do no harm.
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            ' The adapters are held through their common base type, so the loop can call the same
            ' Update on each. Their order must match the tables array entry by entry. An adapter
            ' placed at the wrong index would be handed another table's rows.
            Dim adapters() As Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter = New Global.Ekderspuantaj.verilerDataSetTableAdapters.OrtakTableAdapter() {Me.ders_programlariTableAdapter, Me.ders_programlari_detayTableAdapter, Me.ek_ders_bilgileriTableAdapter, Me.kurulum_bilgiTableAdapter, Me.kurumTableAdapter, Me.ogretmenlerTableAdapter, Me.yedek_bilgiTableAdapter, Me.yedek_dagilimTableAdapter, Me.Planlama_KalemleriTableAdapter, Me.dyk_programlariTableAdapter, Me.dyk_programlari_detayTableAdapter, Me.yedek2_ana_tabloTableAdapter, Me.yedek2_bilgiTableAdapter, Me.yedek2_dgv6TableAdapter, Me.yedek2_dgv7TableAdapter, Me.yedek2_isleme_kapali_satirlarTableAdapter, Me.yedek2_tatilTableAdapter, Me.devamsizlikTableAdapter, Me.devamsizlik_detayTableAdapter, Me.acik_lise_programiTableAdapter, Me.acik_lise_programi_detayTableAdapter}
            ' Twenty-one tables, the same count as the adapters. If this array were shorter, the
            ' loop, which is bounded by the adapters array, would index past its end.
            Dim tables() As Global.System.Data.DataTable = New Global.System.Data.DataTable() {dataSet.ders_programlari, dataSet.ders_programlari_detay, dataSet.ek_ders_bilgileri, dataSet.kurulum_bilgi, dataSet.kurum, dataSet.ogretmenler, dataSet.yedek_bilgi, dataSet.yedek_dagilim, dataSet.Planlama_Kalemleri, dataSet.dyk_programlari, dataSet.dyk_programlari_detay, dataSet.yedek2_ana_tablo, dataSet.yedek2_bilgi, dataSet.yedek2_dgv6, dataSet.yedek2_dgv7, dataSet.yedek2_isleme_kapali_satirlar, dataSet.yedek2_tatil, dataSet.devamsizlik, dataSet.devamsizlik_detay, dataSet.acik_lise_programi, dataSet.acik_lise_programi_detay}
            Dim result As Integer = 0
            ' The array order is also the save order, so the first few tables (masters such as
            ' ders_programlari) are sent before their detail tables.
            For i As Integer = 0 To (adapters.Length - 1)
                ' A skipped table is neither updated nor counted in the result.
                If (Not (adapters(i)) Is Nothing) Then
                    ' The total is a plain sum of each Update's return value. For example, returns
                    ' of 3, 0 and 2 from three set adapters give 5.
                    result = (result + adapters(i).Update(tables(i)))
                End If
            Next
            ' This is 0 either when nothing had changed or when every called Update returned 0.
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            ''' <summary>
            ''' The explicit values pin the stored numbers, so reordering the members does not
            ''' change what 0 and 1 mean.
            ''' </summary>
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
