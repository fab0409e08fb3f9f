Option Strict Off
Option Explicit On

Partial Public Class verilerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class egzersiz_programi_detayDataTable
        Inherits Global.System.Data.TypedTableBase(Of egzersiz_programi_detayRow)
        
        Private columnprogram_kodu As Global.System.Data.DataColumn
        
        Private columnogretmen_kodu As Global.System.Data.DataColumn
        
        Private columnpazartesi As Global.System.Data.DataColumn
        
        Private columnsali As Global.System.Data.DataColumn
        
        Private columncarsamba As Global.System.Data.DataColumn
        
        Private columnpersembe As Global.System.Data.DataColumn
        
        Private columncuma As Global.System.Data.DataColumn
        
        Private columncumartesi As Global.System.Data.DataColumn
        
        Private columnpazar As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event egzersiz_programi_detayRowChanged As egzersiz_programi_detayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event egzersiz_programi_detayRowDeleting As egzersiz_programi_detayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event egzersiz_programi_detayRowDeleted As egzersiz_programi_detayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addegzersiz_programi_detayRow(ByVal row As egzersiz_programi_detayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addegzersiz_programi_detayRow(ByVal program_kodu As String, ByVal ogretmen_kodu As String, ByVal pazartesi As Integer, ByVal sali As Integer, ByVal carsamba As Integer, ByVal persembe As Integer, ByVal cuma As Integer, ByVal cumartesi As Integer, ByVal pazar As Integer) As egzersiz_programi_detayRow
            Dim rowegzersiz_programi_detayRow As egzersiz_programi_detayRow = CType(Me.NewRow,egzersiz_programi_detayRow)
            Dim columnValuesArray() As Object = New Object() {program_kodu, ogretmen_kodu, pazartesi, sali, carsamba, persembe, cuma, cumartesi, pazar}
            rowegzersiz_programi_detayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowegzersiz_programi_detayRow)
            Return rowegzersiz_programi_detayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As egzersiz_programi_detayDataTable = CType(MyBase.Clone,egzersiz_programi_detayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New egzersiz_programi_detayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnprogram_kodu = MyBase.Columns("program_kodu")
            Me.columnogretmen_kodu = MyBase.Columns("ogretmen_kodu")
            Me.columnpazartesi = MyBase.Columns("pazartesi")
            Me.columnsali = MyBase.Columns("sali")
            Me.columncarsamba = MyBase.Columns("carsamba")
            Me.columnpersembe = MyBase.Columns("persembe")
            Me.columncuma = MyBase.Columns("cuma")
            Me.columncumartesi = MyBase.Columns("cumartesi")
            Me.columnpazar = MyBase.Columns("pazar")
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
            Me.columnprogram_kodu.MaxLength = 40
            Me.columnogretmen_kodu.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newegzersiz_programi_detayRow() As egzersiz_programi_detayRow
            Return CType(Me.NewRow,egzersiz_programi_detayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New egzersiz_programi_detayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(egzersiz_programi_detayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent egzersiz_programi_detayRowChanged(Me, New egzersiz_programi_detayRowChangeEvent(CType(e.Row,egzersiz_programi_detayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent egzersiz_programi_detayRowChanging(Me, New egzersiz_programi_detayRowChangeEvent(CType(e.Row,egzersiz_programi_detayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent egzersiz_programi_detayRowDeleted(Me, New egzersiz_programi_detayRowChangeEvent(CType(e.Row,egzersiz_programi_detayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent egzersiz_programi_detayRowDeleting(Me, New egzersiz_programi_detayRowChangeEvent(CType(e.Row,egzersiz_programi_detayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeegzersiz_programi_detayRow(ByVal row As egzersiz_programi_detayRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As verilerDataSet = New verilerDataSet()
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
            attribute2.FixedValue = "egzersiz_programi_detayDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class kurumRow
        Inherits Global.System.Data.DataRow
        
        Private tablekurum As kurumDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekurum = CType(Me.Table,kurumDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kurum_adi() As String
            Get
                Try 
                    Return CType(Me(Me.tablekurum.kurum_adiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kurum_adi' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.kurum_adiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property il_ilce() As String
            Get
                Try 
                    Return CType(Me(Me.tablekurum.il_ilceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'il_ilce' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.il_ilceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property duzenleyen_ad() As String
            Get
                Try 
                    Return CType(Me(Me.tablekurum.duzenleyen_adColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duzenleyen_ad' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.duzenleyen_adColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property duzenleyen_unvan() As String
            Get
                Try 
                    Return CType(Me(Me.tablekurum.duzenleyen_unvanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duzenleyen_unvan' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.duzenleyen_unvanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property onaylayan_ad() As String
            Get
                Try 
                    Return CType(Me(Me.tablekurum.onaylayan_adColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'onaylayan_ad' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.onaylayan_adColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property onaylayan_unvan() As String
            Get
                Try 
                    Return CType(Me(Me.tablekurum.onaylayan_unvanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'onaylayan_unvan' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.onaylayan_unvanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property veriyolu() As String
            Get
                Try 
                    Return CType(Me(Me.tablekurum.veriyoluColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'veriyolu' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.veriyoluColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudur_sabit_ekders() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudur_sabit_ekdersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudur_sabit_ekders' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudur_sabit_ekdersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudury_sabit_ekders() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudury_sabit_ekdersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudury_sabit_ekders' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudury_sabit_ekdersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hesaplama_yontemi() As String
            Get
                Try 
                    Return CType(Me(Me.tablekurum.hesaplama_yontemiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hesaplama_yontemi' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.hesaplama_yontemiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudur_sabit_pt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudur_sabit_ptColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudur_sabit_pt' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudur_sabit_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudur_sabit_sl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudur_sabit_slColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudur_sabit_sl' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudur_sabit_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudur_sabit_cr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudur_sabit_crColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudur_sabit_cr' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudur_sabit_crColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudur_sabit_pr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudur_sabit_prColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudur_sabit_pr' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudur_sabit_prColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudur_sabit_cm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudur_sabit_cmColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudur_sabit_cm' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudur_sabit_cmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudury_sabit_pt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudury_sabit_ptColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudury_sabit_pt' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudury_sabit_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudury_sabit_sl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudury_sabit_slColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudury_sabit_sl' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudury_sabit_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudury_sabit_cr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudury_sabit_crColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudury_sabit_cr' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudury_sabit_crColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mudury_sabit_pr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekurum.mudury_sabit_prColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mudury_sabit_pr' in table 'kurum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurum.mudury_sabit_prColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
