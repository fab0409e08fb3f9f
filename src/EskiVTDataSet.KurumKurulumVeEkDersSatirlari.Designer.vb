Option Strict Off
Option Explicit On

Partial Public Class EskiVTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ders_programlari_detayRow
        Inherits Global.System.Data.DataRow
        
        Private tableders_programlari_detay As ders_programlari_detayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpazartesiNull()
            Me(Me.tableders_programlari_detay.pazartesiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssaliNull() As Boolean
            Return Me.IsNull(Me.tableders_programlari_detay.saliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsaliNull()
            Me(Me.tableders_programlari_detay.saliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscarsambaNull() As Boolean
            Return Me.IsNull(Me.tableders_programlari_detay.carsambaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcarsambaNull()
            Me(Me.tableders_programlari_detay.carsambaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspersembeNull() As Boolean
            Return Me.IsNull(Me.tableders_programlari_detay.persembeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpersembeNull()
            Me(Me.tableders_programlari_detay.persembeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscumaNull() As Boolean
            Return Me.IsNull(Me.tableders_programlari_detay.cumaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcumaNull()
            Me(Me.tableders_programlari_detay.cumaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscumartesiNull() As Boolean
            Return Me.IsNull(Me.tableders_programlari_detay.cumartesiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcumartesiNull()
            Me(Me.tableders_programlari_detay.cumartesiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspazarNull() As Boolean
            Return Me.IsNull(Me.tableders_programlari_detay.pazarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpazarNull()
            Me(Me.tableders_programlari_detay.pazarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isrehberlik_gunuNull() As Boolean
            Return Me.IsNull(Me.tableders_programlari_detay.rehberlik_gunuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setrehberlik_gunuNull()
            Me(Me.tableders_programlari_detay.rehberlik_gunuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ek_ders_bilgileriRow
        Inherits Global.System.Data.DataRow
        
        Private tableek_ders_bilgileri As ek_ders_bilgileriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableek_ders_bilgileri = CType(Me.Table,ek_ders_bilgileriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ogretmen_kodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableek_ders_bilgileri.ogretmen_koduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ogretmen_kodu' in table 'ek_ders_bilgileri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableek_ders_bilgileri.ogretmen_koduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ek_ders_kodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableek_ders_bilgileri.ek_ders_koduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ek_ders_kodu' in table 'ek_ders_bilgileri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableek_ders_bilgileri.ek_ders_koduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ek_ders_adi() As String
            Get
                Try 
                    Return CType(Me(Me.tableek_ders_bilgileri.ek_ders_adiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ek_ders_adi' in table 'ek_ders_bilgileri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableek_ders_bilgileri.ek_ders_adiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isogretmen_koduNull() As Boolean
            Return Me.IsNull(Me.tableek_ders_bilgileri.ogretmen_koduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setogretmen_koduNull()
            Me(Me.tableek_ders_bilgileri.ogretmen_koduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isek_ders_koduNull() As Boolean
            Return Me.IsNull(Me.tableek_ders_bilgileri.ek_ders_koduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setek_ders_koduNull()
            Me(Me.tableek_ders_bilgileri.ek_ders_koduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isek_ders_adiNull() As Boolean
            Return Me.IsNull(Me.tableek_ders_bilgileri.ek_ders_adiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setek_ders_adiNull()
            Me(Me.tableek_ders_bilgileri.ek_ders_adiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class kurulum_bilgiRow
        Inherits Global.System.Data.DataRow
        
        Private tablekurulum_bilgi As kurulum_bilgiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekurulum_bilgi = CType(Me.Table,kurulum_bilgiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kod() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablekurulum_bilgi.kodColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kod' in table 'kurulum_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurulum_bilgi.kodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bilgi() As String
            Get
                Try 
                    Return CType(Me(Me.tablekurulum_bilgi.bilgiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bilgi' in table 'kurulum_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekurulum_bilgi.bilgiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IskodNull() As Boolean
            Return Me.IsNull(Me.tablekurulum_bilgi.kodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetkodNull()
            Me(Me.tablekurulum_bilgi.kodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbilgiNull() As Boolean
            Return Me.IsNull(Me.tablekurulum_bilgi.bilgiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbilgiNull()
            Me(Me.tablekurulum_bilgi.bilgiColumn) = Global.System.Convert.DBNull
        End Sub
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
        
    End Class
    
End Class
