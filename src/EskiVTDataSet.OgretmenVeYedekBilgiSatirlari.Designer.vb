Option Strict Off
Option Explicit On

Partial Public Class EskiVTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ogretmenlerRow
        Inherits Global.System.Data.DataRow
        
        Private tableogretmenler As ogretmenlerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property adi() As String
            Get
                Try 
                    Return CType(Me(Me.tableogretmenler.adiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adi' in table 'ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableogretmenler.adiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bransi() As String
            Get
                Try 
                    Return CType(Me(Me.tableogretmenler.bransiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bransi' in table 'ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableogretmenler.bransiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unvan_kodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableogretmenler.unvan_koduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unvan_kodu' in table 'ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableogretmenler.unvan_koduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unvan_adi() As String
            Get
                Try 
                    Return CType(Me(Me.tableogretmenler.unvan_adiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unvan_adi' in table 'ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableogretmenler.unvan_adiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tc_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableogretmenler.tc_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tc_no' in table 'ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableogretmenler.tc_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property saymanlik_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableogretmenler.saymanlik_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saymanlik_no' in table 'ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableogretmenler.saymanlik_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maas_karsiligi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableogretmenler.maas_karsiligiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maas_karsiligi' in table 'ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableogretmenler.maas_karsiligiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property planlama() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableogretmenler.planlamaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'planlama' in table 'ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableogretmenler.planlamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rehberlik() As String
            Get
                Try 
                    Return CType(Me(Me.tableogretmenler.rehberlikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rehberlik' in table 'ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableogretmenler.rehberlikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ders_ucretli() As String
            Get
                Try 
                    Return CType(Me(Me.tableogretmenler.ders_ucretliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ders_ucretli' in table 'ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableogretmenler.ders_ucretliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kulup() As String
            Get
                Try 
                    Return CType(Me(Me.tableogretmenler.kulupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kulup' in table 'ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableogretmenler.kulupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property yuksek_lisans() As String
            Get
                Try 
                    Return CType(Me(Me.tableogretmenler.yuksek_lisansColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'yuksek_lisans' in table 'ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableogretmenler.yuksek_lisansColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isogretmen_koduNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.ogretmen_koduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setogretmen_koduNull()
            Me(Me.tableogretmenler.ogretmen_koduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsadiNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.adiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetadiNull()
            Me(Me.tableogretmenler.adiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbransiNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.bransiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbransiNull()
            Me(Me.tableogretmenler.bransiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isunvan_koduNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.unvan_koduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setunvan_koduNull()
            Me(Me.tableogretmenler.unvan_koduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isunvan_adiNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.unvan_adiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setunvan_adiNull()
            Me(Me.tableogretmenler.unvan_adiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istc_noNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.tc_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settc_noNull()
            Me(Me.tableogretmenler.tc_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issaymanlik_noNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.saymanlik_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsaymanlik_noNull()
            Me(Me.tableogretmenler.saymanlik_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismaas_karsiligiNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.maas_karsiligiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmaas_karsiligiNull()
            Me(Me.tableogretmenler.maas_karsiligiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsplanlamaNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.planlamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetplanlamaNull()
            Me(Me.tableogretmenler.planlamaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrehberlikNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.rehberlikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrehberlikNull()
            Me(Me.tableogretmenler.rehberlikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isders_ucretliNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.ders_ucretliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setders_ucretliNull()
            Me(Me.tableogretmenler.ders_ucretliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IskulupNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.kulupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetkulupNull()
            Me(Me.tableogretmenler.kulupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isyuksek_lisansNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.yuksek_lisansColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setyuksek_lisansNull()
            Me(Me.tableogretmenler.yuksek_lisansColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class yedek_bilgiRow
        Inherits Global.System.Data.DataRow
        
        Private tableyedek_bilgi As yedek_bilgiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableyedek_bilgi = CType(Me.Table,yedek_bilgiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property yedek_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.yedek_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'yedek_no' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.yedek_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property yedek_adi() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.yedek_adiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'yedek_adi' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.yedek_adiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property baslangic_tarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.baslangic_tarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'baslangic_tarihi' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.baslangic_tarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bitis_tarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.bitis_tarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bitis_tarihi' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.bitis_tarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_sayisi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_sayisiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_sayisi' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_sayisiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi01() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi01' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi02() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi02' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi03() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi03' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi04() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi04' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi05() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi05' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi06() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi06' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi07() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi07' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi08() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi08' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi09() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi09' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi09Column) = value
            End Set
        End Property
        
    End Class
    
End Class
