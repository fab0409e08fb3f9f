Option Strict Off
Option Explicit On

Partial Public Class verilerDataSet
    Inherits Global.System.Data.DataSet
    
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
        
        Private columnpanmy_sabit_pt As Global.System.Data.DataColumn
        
        Private columnpanmy_sabit_sl As Global.System.Data.DataColumn
        
        Private columnpanmy_sabit_cr As Global.System.Data.DataColumn
        
        Private columnpanmy_sabit_pr As Global.System.Data.DataColumn
        
        Private columnpanmy_sabit_cm As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property mudurby_sabit_ptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudurby_sabit_pt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudurby_sabit_slColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudurby_sabit_sl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudurby_sabit_crColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudurby_sabit_cr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudurby_sabit_prColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudurby_sabit_pr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudurby_sabit_cmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudurby_sabit_cm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rehberlikci_sabit_ptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrehberlikci_sabit_pt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rehberlikci_sabit_slColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrehberlikci_sabit_sl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rehberlikci_sabit_crColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrehberlikci_sabit_cr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rehberlikci_sabit_prColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrehberlikci_sabit_pr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rehberlikci_sabit_cmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrehberlikci_sabit_cm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property panmy_sabit_ptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpanmy_sabit_pt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property panmy_sabit_slColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpanmy_sabit_sl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property panmy_sabit_crColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpanmy_sabit_cr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property panmy_sabit_prColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpanmy_sabit_pr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property panmy_sabit_cmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpanmy_sabit_cm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As kurumRow
            Get
                Return CType(Me.Rows(index),kurumRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kurumRowChanging As kurumRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kurumRowChanged As kurumRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kurumRowDeleting As kurumRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kurumRowDeleted As kurumRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As kurumDataTable = CType(MyBase.Clone,kurumDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New kurumDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnkurum_adi = MyBase.Columns("kurum_adi")
            Me.columnil_ilce = MyBase.Columns("il_ilce")
            Me.columnduzenleyen_ad = MyBase.Columns("duzenleyen_ad")
            Me.columnduzenleyen_unvan = MyBase.Columns("duzenleyen_unvan")
            Me.columnonaylayan_ad = MyBase.Columns("onaylayan_ad")
            Me.columnonaylayan_unvan = MyBase.Columns("onaylayan_unvan")
            Me.columnveriyolu = MyBase.Columns("veriyolu")
            Me.columnmudur_sabit_ekders = MyBase.Columns("mudur_sabit_ekders")
            Me.columnmudury_sabit_ekders = MyBase.Columns("mudury_sabit_ekders")
            Me.columnhesaplama_yontemi = MyBase.Columns("hesaplama_yontemi")
            Me.columnmudur_sabit_pt = MyBase.Columns("mudur_sabit_pt")
            Me.columnmudur_sabit_sl = MyBase.Columns("mudur_sabit_sl")
            Me.columnmudur_sabit_cr = MyBase.Columns("mudur_sabit_cr")
            Me.columnmudur_sabit_pr = MyBase.Columns("mudur_sabit_pr")
            Me.columnmudur_sabit_cm = MyBase.Columns("mudur_sabit_cm")
            Me.columnmudury_sabit_pt = MyBase.Columns("mudury_sabit_pt")
            Me.columnmudury_sabit_sl = MyBase.Columns("mudury_sabit_sl")
            Me.columnmudury_sabit_cr = MyBase.Columns("mudury_sabit_cr")
            Me.columnmudury_sabit_pr = MyBase.Columns("mudury_sabit_pr")
            Me.columnmudury_sabit_cm = MyBase.Columns("mudury_sabit_cm")
            Me.columnmudurby_sabit_pt = MyBase.Columns("mudurby_sabit_pt")
            Me.columnmudurby_sabit_sl = MyBase.Columns("mudurby_sabit_sl")
            Me.columnmudurby_sabit_cr = MyBase.Columns("mudurby_sabit_cr")
            Me.columnmudurby_sabit_pr = MyBase.Columns("mudurby_sabit_pr")
            Me.columnmudurby_sabit_cm = MyBase.Columns("mudurby_sabit_cm")
            Me.columnrehberlikci_sabit_pt = MyBase.Columns("rehberlikci_sabit_pt")
            Me.columnrehberlikci_sabit_sl = MyBase.Columns("rehberlikci_sabit_sl")
            Me.columnrehberlikci_sabit_cr = MyBase.Columns("rehberlikci_sabit_cr")
            Me.columnrehberlikci_sabit_pr = MyBase.Columns("rehberlikci_sabit_pr")
            Me.columnrehberlikci_sabit_cm = MyBase.Columns("rehberlikci_sabit_cm")
            Me.columnpanmy_sabit_pt = MyBase.Columns("panmy_sabit_pt")
            Me.columnpanmy_sabit_sl = MyBase.Columns("panmy_sabit_sl")
            Me.columnpanmy_sabit_cr = MyBase.Columns("panmy_sabit_cr")
            Me.columnpanmy_sabit_pr = MyBase.Columns("panmy_sabit_pr")
            Me.columnpanmy_sabit_cm = MyBase.Columns("panmy_sabit_cm")
        End Sub
        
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
            Me.columnpanmy_sabit_pt = New Global.System.Data.DataColumn("panmy_sabit_pt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpanmy_sabit_pt)
            Me.columnpanmy_sabit_sl = New Global.System.Data.DataColumn("panmy_sabit_sl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpanmy_sabit_sl)
            Me.columnpanmy_sabit_cr = New Global.System.Data.DataColumn("panmy_sabit_cr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpanmy_sabit_cr)
            Me.columnpanmy_sabit_pr = New Global.System.Data.DataColumn("panmy_sabit_pr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpanmy_sabit_pr)
            Me.columnpanmy_sabit_cm = New Global.System.Data.DataColumn("panmy_sabit_cm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpanmy_sabit_cm)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent kurumRowChanged(Me, New kurumRowChangeEvent(CType(e.Row,kurumRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent kurumRowChanging(Me, New kurumRowChangeEvent(CType(e.Row,kurumRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent kurumRowDeleted(Me, New kurumRowChangeEvent(CType(e.Row,kurumRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent kurumRowDeleting(Me, New kurumRowChangeEvent(CType(e.Row,kurumRow), e.Action))
        End Sub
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As kurulum_bilgiRow
            Get
                Return CType(Me.Rows(index),kurulum_bilgiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kurulum_bilgiRowChanging As kurulum_bilgiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kurulum_bilgiRowChanged As kurulum_bilgiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kurulum_bilgiRowDeleting As kurulum_bilgiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kurulum_bilgiRowDeleted As kurulum_bilgiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As kurulum_bilgiDataTable = CType(MyBase.Clone,kurulum_bilgiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New kurulum_bilgiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnkod = MyBase.Columns("kod")
            Me.columnbilgi = MyBase.Columns("bilgi")
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent kurulum_bilgiRowChanged(Me, New kurulum_bilgiRowChangeEvent(CType(e.Row,kurulum_bilgiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent kurulum_bilgiRowChanging(Me, New kurulum_bilgiRowChangeEvent(CType(e.Row,kurulum_bilgiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent kurulum_bilgiRowDeleted(Me, New kurulum_bilgiRowChangeEvent(CType(e.Row,kurulum_bilgiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent kurulum_bilgiRowDeleting(Me, New kurulum_bilgiRowChangeEvent(CType(e.Row,kurulum_bilgiRow), e.Action))
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class kurumRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudury_sabit_cm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudury_sabit_cmColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudury_sabit_cm' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudury_sabit_cmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudurby_sabit_pt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudurby_sabit_ptColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudurby_sabit_pt' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudurby_sabit_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudurby_sabit_sl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudurby_sabit_slColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudurby_sabit_sl' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudurby_sabit_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudurby_sabit_cr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudurby_sabit_crColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudurby_sabit_cr' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudurby_sabit_crColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudurby_sabit_pr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudurby_sabit_prColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudurby_sabit_pr' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudurby_sabit_prColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudurby_sabit_cm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudurby_sabit_cmColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudurby_sabit_cm' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudurby_sabit_cmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rehberlikci_sabit_pt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.rehberlikci_sabit_ptColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rehberlikci_sabit_pt' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.rehberlikci_sabit_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rehberlikci_sabit_sl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.rehberlikci_sabit_slColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rehberlikci_sabit_sl' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.rehberlikci_sabit_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rehberlikci_sabit_cr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.rehberlikci_sabit_crColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rehberlikci_sabit_cr' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.rehberlikci_sabit_crColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rehberlikci_sabit_pr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.rehberlikci_sabit_prColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rehberlikci_sabit_pr' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.rehberlikci_sabit_prColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rehberlikci_sabit_cm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.rehberlikci_sabit_cmColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rehberlikci_sabit_cm' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.rehberlikci_sabit_cmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property panmy_sabit_pt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.panmy_sabit_ptColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'panmy_sabit_pt' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.panmy_sabit_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property panmy_sabit_sl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.panmy_sabit_slColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'panmy_sabit_sl' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.panmy_sabit_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property panmy_sabit_cr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.panmy_sabit_crColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'panmy_sabit_cr' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.panmy_sabit_crColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property panmy_sabit_pr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.panmy_sabit_prColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'panmy_sabit_pr' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.panmy_sabit_prColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property panmy_sabit_cm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.panmy_sabit_cmColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'panmy_sabit_cm' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.panmy_sabit_cmColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kurumRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As kurumRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As kurumRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As kurumRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kurulum_bilgiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As kurulum_bilgiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As kurulum_bilgiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As kurulum_bilgiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
