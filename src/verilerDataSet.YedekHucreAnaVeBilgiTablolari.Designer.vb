Option Strict Off
Option Explicit On

Partial Public Class verilerDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class yedek_rehberlik_kulupDataTable
        Inherits Global.System.Data.TypedTableBase(Of yedek_rehberlik_kulupRow)
        
        Private columnyedek_no As Global.System.Data.DataColumn
        
        Private columnsatir_no As Global.System.Data.DataColumn
        
        Private columnsutun_no As Global.System.Data.DataColumn
        
        Private columnturu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "yedek_rehberlik_kulup"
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
        Public ReadOnly Property sutun_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsutun_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property turuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnturu
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek_rehberlik_kulupRowChanging As yedek_rehberlik_kulupRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek_rehberlik_kulupRowChanged As yedek_rehberlik_kulupRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek_rehberlik_kulupRowDeleting As yedek_rehberlik_kulupRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek_rehberlik_kulupRowDeleted As yedek_rehberlik_kulupRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnyedek_no = MyBase.Columns("yedek_no")
            Me.columnsatir_no = MyBase.Columns("satir_no")
            Me.columnsutun_no = MyBase.Columns("sutun_no")
            Me.columnturu = MyBase.Columns("turu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnyedek_no = New Global.System.Data.DataColumn("yedek_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyedek_no)
            Me.columnsatir_no = New Global.System.Data.DataColumn("satir_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsatir_no)
            Me.columnsutun_no = New Global.System.Data.DataColumn("sutun_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsutun_no)
            Me.columnturu = New Global.System.Data.DataColumn("turu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnturu)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New yedek_rehberlik_kulupRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(yedek_rehberlik_kulupRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent yedek_rehberlik_kulupRowChanged(Me, New yedek_rehberlik_kulupRowChangeEvent(CType(e.Row,yedek_rehberlik_kulupRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent yedek_rehberlik_kulupRowChanging(Me, New yedek_rehberlik_kulupRowChangeEvent(CType(e.Row,yedek_rehberlik_kulupRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent yedek_rehberlik_kulupRowDeleted(Me, New yedek_rehberlik_kulupRowChangeEvent(CType(e.Row,yedek_rehberlik_kulupRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent yedek_rehberlik_kulupRowDeleting(Me, New yedek_rehberlik_kulupRowChangeEvent(CType(e.Row,yedek_rehberlik_kulupRow), e.Action))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Yedek_Sabit_HucrelerDataTable
        Inherits Global.System.Data.TypedTableBase(Of Yedek_Sabit_HucrelerRow)
        
        Private columnYedek_no As Global.System.Data.DataColumn
        
        Private columnSatir_No As Global.System.Data.DataColumn
        
        Private columnSutun_No As Global.System.Data.DataColumn
        
        Private columnCinsi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Yedek_Sabit_Hucreler"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Yedek_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYedek_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Satir_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatir_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sutun_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSutun_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CinsiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCinsi
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Yedek_Sabit_HucrelerRowChanging As Yedek_Sabit_HucrelerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Yedek_Sabit_HucrelerRowChanged As Yedek_Sabit_HucrelerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Yedek_Sabit_HucrelerRowDeleting As Yedek_Sabit_HucrelerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Yedek_Sabit_HucrelerRowDeleted As Yedek_Sabit_HucrelerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnYedek_no = MyBase.Columns("Yedek_no")
            Me.columnSatir_No = MyBase.Columns("Satir_No")
            Me.columnSutun_No = MyBase.Columns("Sutun_No")
            Me.columnCinsi = MyBase.Columns("Cinsi")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnYedek_no = New Global.System.Data.DataColumn("Yedek_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYedek_no)
            Me.columnSatir_No = New Global.System.Data.DataColumn("Satir_No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatir_No)
            Me.columnSutun_No = New Global.System.Data.DataColumn("Sutun_No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSutun_No)
            Me.columnCinsi = New Global.System.Data.DataColumn("Cinsi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCinsi)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Yedek_Sabit_HucrelerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Yedek_Sabit_HucrelerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Yedek_Sabit_HucrelerRowChanged(Me, New Yedek_Sabit_HucrelerRowChangeEvent(CType(e.Row,Yedek_Sabit_HucrelerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Yedek_Sabit_HucrelerRowChanging(Me, New Yedek_Sabit_HucrelerRowChangeEvent(CType(e.Row,Yedek_Sabit_HucrelerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Yedek_Sabit_HucrelerRowDeleted(Me, New Yedek_Sabit_HucrelerRowChangeEvent(CType(e.Row,Yedek_Sabit_HucrelerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Yedek_Sabit_HucrelerRowDeleting(Me, New Yedek_Sabit_HucrelerRowChangeEvent(CType(e.Row,Yedek_Sabit_HucrelerRow), e.Action))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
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
        Public ReadOnly Property sut37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut47
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut48
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sut49Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsut49
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property satir_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsatir_no
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek2_ana_tabloRowChanging As yedek2_ana_tabloRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek2_ana_tabloRowChanged As yedek2_ana_tabloRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek2_ana_tabloRowDeleting As yedek2_ana_tabloRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek2_ana_tabloRowDeleted As yedek2_ana_tabloRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnyedek_no = MyBase.Columns("yedek_no")
            Me.columnsut01 = MyBase.Columns("sut01")
            Me.columnsut02 = MyBase.Columns("sut02")
            Me.columnsut03 = MyBase.Columns("sut03")
            Me.columnsut04 = MyBase.Columns("sut04")
            Me.columnsut05 = MyBase.Columns("sut05")
            Me.columnsut06 = MyBase.Columns("sut06")
            Me.columnsut07 = MyBase.Columns("sut07")
            Me.columnsut08 = MyBase.Columns("sut08")
            Me.columnsut09 = MyBase.Columns("sut09")
            Me.columnsut10 = MyBase.Columns("sut10")
            Me.columnsut11 = MyBase.Columns("sut11")
            Me.columnsut12 = MyBase.Columns("sut12")
            Me.columnsut13 = MyBase.Columns("sut13")
            Me.columnsut14 = MyBase.Columns("sut14")
            Me.columnsut15 = MyBase.Columns("sut15")
            Me.columnsut16 = MyBase.Columns("sut16")
            Me.columnsut17 = MyBase.Columns("sut17")
            Me.columnsut18 = MyBase.Columns("sut18")
            Me.columnsut19 = MyBase.Columns("sut19")
            Me.columnsut20 = MyBase.Columns("sut20")
            Me.columnsut21 = MyBase.Columns("sut21")
            Me.columnsut22 = MyBase.Columns("sut22")
            Me.columnsut23 = MyBase.Columns("sut23")
            Me.columnsut24 = MyBase.Columns("sut24")
            Me.columnsut25 = MyBase.Columns("sut25")
            Me.columnsut26 = MyBase.Columns("sut26")
            Me.columnsut27 = MyBase.Columns("sut27")
            Me.columnsut28 = MyBase.Columns("sut28")
            Me.columnsut29 = MyBase.Columns("sut29")
            Me.columnsut30 = MyBase.Columns("sut30")
            Me.columnsut31 = MyBase.Columns("sut31")
            Me.columnsut32 = MyBase.Columns("sut32")
            Me.columnsut33 = MyBase.Columns("sut33")
            Me.columnsut34 = MyBase.Columns("sut34")
            Me.columnsut35 = MyBase.Columns("sut35")
            Me.columnsut36 = MyBase.Columns("sut36")
            Me.columnsut37 = MyBase.Columns("sut37")
            Me.columnsut38 = MyBase.Columns("sut38")
            Me.columnsut39 = MyBase.Columns("sut39")
            Me.columnsut40 = MyBase.Columns("sut40")
            Me.columnsut41 = MyBase.Columns("sut41")
            Me.columnsut42 = MyBase.Columns("sut42")
            Me.columnsut43 = MyBase.Columns("sut43")
            Me.columnsut44 = MyBase.Columns("sut44")
            Me.columnsut45 = MyBase.Columns("sut45")
            Me.columnsut46 = MyBase.Columns("sut46")
            Me.columnsut47 = MyBase.Columns("sut47")
            Me.columnsut48 = MyBase.Columns("sut48")
            Me.columnsut49 = MyBase.Columns("sut49")
            Me.columnsatir_no = MyBase.Columns("satir_no")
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
            Me.columnsut46 = New Global.System.Data.DataColumn("sut46", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut46)
            Me.columnsut47 = New Global.System.Data.DataColumn("sut47", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut47)
            Me.columnsut48 = New Global.System.Data.DataColumn("sut48", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut48)
            Me.columnsut49 = New Global.System.Data.DataColumn("sut49", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsut49)
            Me.columnsatir_no = New Global.System.Data.DataColumn("satir_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsatir_no)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New yedek2_ana_tabloRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(yedek2_ana_tabloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent yedek2_ana_tabloRowChanged(Me, New yedek2_ana_tabloRowChangeEvent(CType(e.Row,yedek2_ana_tabloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent yedek2_ana_tabloRowChanging(Me, New yedek2_ana_tabloRowChangeEvent(CType(e.Row,yedek2_ana_tabloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent yedek2_ana_tabloRowDeleted(Me, New yedek2_ana_tabloRowChangeEvent(CType(e.Row,yedek2_ana_tabloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent yedek2_ana_tabloRowDeleting(Me, New yedek2_ana_tabloRowChangeEvent(CType(e.Row,yedek2_ana_tabloRow), e.Action))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class yedek2_bilgiDataTable
        Inherits Global.System.Data.TypedTableBase(Of yedek2_bilgiRow)
        
        Private columnyedek_no As Global.System.Data.DataColumn
        
        Private columnyedek_adi As Global.System.Data.DataColumn
        
        Private columnpicker_baslangic As Global.System.Data.DataColumn
        
        Private columnpicker_bitis As Global.System.Data.DataColumn
        
        Private columnogretmen_sayisi As Global.System.Data.DataColumn
        
        Private columnogretmenin_turu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "yedek2_bilgi"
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
        Public ReadOnly Property picker_baslangicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpicker_baslangic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property picker_bitisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpicker_bitis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ogretmen_sayisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnogretmen_sayisi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ogretmenin_turuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnogretmenin_turu
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek2_bilgiRowChanging As yedek2_bilgiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek2_bilgiRowChanged As yedek2_bilgiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek2_bilgiRowDeleting As yedek2_bilgiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek2_bilgiRowDeleted As yedek2_bilgiRowChangeEventHandler
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent yedek2_bilgiRowChanged(Me, New yedek2_bilgiRowChangeEvent(CType(e.Row,yedek2_bilgiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent yedek2_bilgiRowChanging(Me, New yedek2_bilgiRowChangeEvent(CType(e.Row,yedek2_bilgiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent yedek2_bilgiRowDeleted(Me, New yedek2_bilgiRowChangeEvent(CType(e.Row,yedek2_bilgiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent yedek2_bilgiRowDeleting(Me, New yedek2_bilgiRowChangeEvent(CType(e.Row,yedek2_bilgiRow), e.Action))
        End Sub
    End Class
    
End Class
