Partial Public Class EskiVTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class yedek2_ana_tabloDataTable
        Inherits Global.System.Data.TypedTableBase(Of yedek2_ana_tabloRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property satir_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsatir_no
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As yedek2_ana_tabloRow
            Get
                Return CType(Me.Rows(index),yedek2_ana_tabloRow)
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
        Public Overloads Sub Addyedek2_ana_tabloRow(ByVal row As yedek2_ana_tabloRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addyedek2_ana_tabloRow( _
                    ByVal yedek_no As String,  _
                    ByVal sut01 As String,  _
                    ByVal sut02 As String,  _
                    ByVal sut03 As String,  _
                    ByVal sut04 As String,  _
                    ByVal sut05 As String,  _
                    ByVal sut06 As String,  _
                    ByVal sut07 As String,  _
                    ByVal sut08 As String,  _
                    ByVal sut09 As String,  _
                    ByVal sut10 As String,  _
                    ByVal sut11 As String,  _
                    ByVal sut12 As String,  _
                    ByVal sut13 As String,  _
                    ByVal sut14 As String,  _
                    ByVal sut15 As String,  _
                    ByVal sut16 As String,  _
                    ByVal sut17 As String,  _
                    ByVal sut18 As String,  _
                    ByVal sut19 As String,  _
                    ByVal sut20 As String,  _
                    ByVal sut21 As String,  _
                    ByVal sut22 As String,  _
                    ByVal sut23 As String,  _
                    ByVal sut24 As String,  _
                    ByVal sut25 As String,  _
                    ByVal sut26 As String,  _
                    ByVal sut27 As String,  _
                    ByVal sut28 As String,  _
                    ByVal sut29 As String,  _
                    ByVal sut30 As String,  _
                    ByVal sut31 As String,  _
                    ByVal sut32 As String,  _
                    ByVal sut33 As String,  _
                    ByVal sut34 As String,  _
                    ByVal sut35 As String,  _
                    ByVal sut36 As String,  _
                    ByVal sut37 As String,  _
                    ByVal sut38 As String,  _
                    ByVal sut39 As String,  _
                    ByVal sut40 As String,  _
                    ByVal sut41 As String,  _
                    ByVal sut42 As String,  _
                    ByVal sut43 As String,  _
                    ByVal sut44 As String,  _
                    ByVal sut45 As String,  _
                    ByVal sut46 As String,  _
                    ByVal sut47 As String,  _
                    ByVal sut48 As String,  _
                    ByVal sut49 As String,  _
                    ByVal satir_no As Integer) As yedek2_ana_tabloRow
            Dim rowyedek2_ana_tabloRow As yedek2_ana_tabloRow = CType(Me.NewRow,yedek2_ana_tabloRow)
            Dim columnValuesArray() As Object = New Object() {yedek_no, sut01, sut02, sut03, sut04, sut05, sut06, sut07, sut08, sut09, sut10, sut11, sut12, sut13, sut14, sut15, sut16, sut17, sut18, sut19, sut20, sut21, sut22, sut23, sut24, sut25, sut26, sut27, sut28, sut29, sut30, sut31, sut32, sut33, sut34, sut35, sut36, sut37, sut38, sut39, sut40, sut41, sut42, sut43, sut44, sut45, sut46, sut47, sut48, sut49, satir_no}
            rowyedek2_ana_tabloRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowyedek2_ana_tabloRow)
            Return rowyedek2_ana_tabloRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As yedek2_ana_tabloDataTable = CType(MyBase.Clone,yedek2_ana_tabloDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New yedek2_ana_tabloDataTable()
        End Function
        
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
            Me.columnyedek_no.MaxLength = 50
            Me.columnsut01.MaxLength = 100
            Me.columnsut02.MaxLength = 100
            Me.columnsut03.MaxLength = 100
            Me.columnsut04.MaxLength = 3
            Me.columnsut05.MaxLength = 3
            Me.columnsut06.MaxLength = 3
            Me.columnsut07.MaxLength = 3
            Me.columnsut08.MaxLength = 3
            Me.columnsut09.MaxLength = 3
            Me.columnsut10.MaxLength = 3
            Me.columnsut11.MaxLength = 3
            Me.columnsut12.MaxLength = 3
            Me.columnsut13.MaxLength = 3
            Me.columnsut14.MaxLength = 3
            Me.columnsut15.MaxLength = 3
            Me.columnsut16.MaxLength = 3
            Me.columnsut17.MaxLength = 3
            Me.columnsut18.MaxLength = 3
            Me.columnsut19.MaxLength = 3
            Me.columnsut20.MaxLength = 3
            Me.columnsut21.MaxLength = 3
            Me.columnsut22.MaxLength = 3
            Me.columnsut23.MaxLength = 3
            Me.columnsut24.MaxLength = 3
            Me.columnsut25.MaxLength = 3
            Me.columnsut26.MaxLength = 3
            Me.columnsut27.MaxLength = 3
            Me.columnsut28.MaxLength = 3
            Me.columnsut29.MaxLength = 3
            Me.columnsut30.MaxLength = 3
            Me.columnsut31.MaxLength = 3
            Me.columnsut32.MaxLength = 3
            Me.columnsut33.MaxLength = 3
            Me.columnsut34.MaxLength = 3
            Me.columnsut35.MaxLength = 3
            Me.columnsut36.MaxLength = 3
            Me.columnsut37.MaxLength = 3
            Me.columnsut38.MaxLength = 3
            Me.columnsut39.MaxLength = 3
            Me.columnsut40.MaxLength = 3
            Me.columnsut41.MaxLength = 3
            Me.columnsut42.MaxLength = 3
            Me.columnsut43.MaxLength = 3
            Me.columnsut44.MaxLength = 3
            Me.columnsut45.MaxLength = 3
            Me.columnsut46.MaxLength = 3
            Me.columnsut47.MaxLength = 3
            Me.columnsut48.MaxLength = 3
            Me.columnsut49.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newyedek2_ana_tabloRow() As yedek2_ana_tabloRow
            Return CType(Me.NewRow,yedek2_ana_tabloRow)
        End Function
        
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
            If (Not (Me.yedek2_ana_tabloRowChangedEvent) Is Nothing) Then
                RaiseEvent yedek2_ana_tabloRowChanged(Me, New yedek2_ana_tabloRowChangeEvent(CType(e.Row,yedek2_ana_tabloRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.yedek2_ana_tabloRowChangingEvent) Is Nothing) Then
                RaiseEvent yedek2_ana_tabloRowChanging(Me, New yedek2_ana_tabloRowChangeEvent(CType(e.Row,yedek2_ana_tabloRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.yedek2_ana_tabloRowDeletedEvent) Is Nothing) Then
                RaiseEvent yedek2_ana_tabloRowDeleted(Me, New yedek2_ana_tabloRowChangeEvent(CType(e.Row,yedek2_ana_tabloRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.yedek2_ana_tabloRowDeletingEvent) Is Nothing) Then
                RaiseEvent yedek2_ana_tabloRowDeleting(Me, New yedek2_ana_tabloRowChangeEvent(CType(e.Row,yedek2_ana_tabloRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeyedek2_ana_tabloRow(ByVal row As yedek2_ana_tabloRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EskiVTDataSet = New EskiVTDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "yedek2_ana_tabloDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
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
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
    End Class
    
End Class
