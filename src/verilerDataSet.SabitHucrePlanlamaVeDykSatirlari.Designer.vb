Option Strict Off
Option Explicit On

Partial Public Class verilerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Yedek_Sabit_HucrelerRow
        Inherits Global.System.Data.DataRow
        
        Private tableYedek_Sabit_Hucreler As Yedek_Sabit_HucrelerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Yedek_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableYedek_Sabit_Hucreler.Yedek_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yedek_no' in table 'Yedek_Sabit_Hucreler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableYedek_Sabit_Hucreler.Yedek_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Satir_No() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableYedek_Sabit_Hucreler.Satir_NoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satir_No' in table 'Yedek_Sabit_Hucreler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableYedek_Sabit_Hucreler.Satir_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sutun_No() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableYedek_Sabit_Hucreler.Sutun_NoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sutun_No' in table 'Yedek_Sabit_Hucreler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableYedek_Sabit_Hucreler.Sutun_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cinsi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableYedek_Sabit_Hucreler.CinsiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cinsi' in table 'Yedek_Sabit_Hucreler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableYedek_Sabit_Hucreler.CinsiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYedek_noNull() As Boolean
            Return Me.IsNull(Me.tableYedek_Sabit_Hucreler.Yedek_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYedek_noNull()
            Me(Me.tableYedek_Sabit_Hucreler.Yedek_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSatir_NoNull() As Boolean
            Return Me.IsNull(Me.tableYedek_Sabit_Hucreler.Satir_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSatir_NoNull()
            Me(Me.tableYedek_Sabit_Hucreler.Satir_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSutun_NoNull() As Boolean
            Return Me.IsNull(Me.tableYedek_Sabit_Hucreler.Sutun_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSutun_NoNull()
            Me(Me.tableYedek_Sabit_Hucreler.Sutun_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCinsiNull() As Boolean
            Return Me.IsNull(Me.tableYedek_Sabit_Hucreler.CinsiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCinsiNull()
            Me(Me.tableYedek_Sabit_Hucreler.CinsiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Planlama_KalemleriRow
        Inherits Global.System.Data.DataRow
        
        Private tablePlanlama_Kalemleri As Planlama_KalemleriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlanlama_Kalemleri = CType(Me.Table,Planlama_KalemleriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ek_ders_kodu() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanlama_Kalemleri.ek_ders_koduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ek_ders_kodu' in table 'Planlama_Kalemleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlama_Kalemleri.ek_ders_koduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ek_ders_adi() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanlama_Kalemleri.ek_ders_adiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ek_ders_adi' in table 'Planlama_Kalemleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlama_Kalemleri.ek_ders_adiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isek_ders_koduNull() As Boolean
            Return Me.IsNull(Me.tablePlanlama_Kalemleri.ek_ders_koduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setek_ders_koduNull()
            Me(Me.tablePlanlama_Kalemleri.ek_ders_koduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isek_ders_adiNull() As Boolean
            Return Me.IsNull(Me.tablePlanlama_Kalemleri.ek_ders_adiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setek_ders_adiNull()
            Me(Me.tablePlanlama_Kalemleri.ek_ders_adiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dyk_programlariRow
        Inherits Global.System.Data.DataRow
        
        Private tabledyk_programlari As dyk_programlariDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledyk_programlari = CType(Me.Table,dyk_programlariDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property program_kodu() As String
            Get
                Try 
                    Return CType(Me(Me.tabledyk_programlari.program_koduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'program_kodu' in table 'dyk_programlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledyk_programlari.program_koduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property baslangic_tarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledyk_programlari.baslangic_tarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'baslangic_tarihi' in table 'dyk_programlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledyk_programlari.baslangic_tarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bitis_tarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledyk_programlari.bitis_tarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bitis_tarihi' in table 'dyk_programlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledyk_programlari.bitis_tarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprogram_koduNull() As Boolean
            Return Me.IsNull(Me.tabledyk_programlari.program_koduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprogram_koduNull()
            Me(Me.tabledyk_programlari.program_koduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbaslangic_tarihiNull() As Boolean
            Return Me.IsNull(Me.tabledyk_programlari.baslangic_tarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbaslangic_tarihiNull()
            Me(Me.tabledyk_programlari.baslangic_tarihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbitis_tarihiNull() As Boolean
            Return Me.IsNull(Me.tabledyk_programlari.bitis_tarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbitis_tarihiNull()
            Me(Me.tabledyk_programlari.bitis_tarihiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dyk_programlari_detayRow
        Inherits Global.System.Data.DataRow
        
        Private tabledyk_programlari_detay As dyk_programlari_detayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledyk_programlari_detay = CType(Me.Table,dyk_programlari_detayDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property program_kodu() As String
            Get
                Try 
                    Return CType(Me(Me.tabledyk_programlari_detay.program_koduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'program_kodu' in table 'dyk_programlari_detay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledyk_programlari_detay.program_koduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ogretmen_kodu() As String
            Get
                Try 
                    Return CType(Me(Me.tabledyk_programlari_detay.ogretmen_koduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ogretmen_kodu' in table 'dyk_programlari_detay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledyk_programlari_detay.ogretmen_koduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pazartesi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledyk_programlari_detay.pazartesiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pazartesi' in table 'dyk_programlari_detay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledyk_programlari_detay.pazartesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sali() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledyk_programlari_detay.saliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sali' in table 'dyk_programlari_detay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledyk_programlari_detay.saliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property carsamba() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledyk_programlari_detay.carsambaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'carsamba' in table 'dyk_programlari_detay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledyk_programlari_detay.carsambaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property persembe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledyk_programlari_detay.persembeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'persembe' in table 'dyk_programlari_detay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledyk_programlari_detay.persembeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cuma() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledyk_programlari_detay.cumaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cuma' in table 'dyk_programlari_detay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledyk_programlari_detay.cumaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cumartesi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledyk_programlari_detay.cumartesiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cumartesi' in table 'dyk_programlari_detay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledyk_programlari_detay.cumartesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pazar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledyk_programlari_detay.pazarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pazar' in table 'dyk_programlari_detay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledyk_programlari_detay.pazarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprogram_koduNull() As Boolean
            Return Me.IsNull(Me.tabledyk_programlari_detay.program_koduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprogram_koduNull()
            Me(Me.tabledyk_programlari_detay.program_koduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isogretmen_koduNull() As Boolean
            Return Me.IsNull(Me.tabledyk_programlari_detay.ogretmen_koduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setogretmen_koduNull()
            Me(Me.tabledyk_programlari_detay.ogretmen_koduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspazartesiNull() As Boolean
            Return Me.IsNull(Me.tabledyk_programlari_detay.pazartesiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpazartesiNull()
            Me(Me.tabledyk_programlari_detay.pazartesiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssaliNull() As Boolean
            Return Me.IsNull(Me.tabledyk_programlari_detay.saliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsaliNull()
            Me(Me.tabledyk_programlari_detay.saliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscarsambaNull() As Boolean
            Return Me.IsNull(Me.tabledyk_programlari_detay.carsambaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcarsambaNull()
            Me(Me.tabledyk_programlari_detay.carsambaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspersembeNull() As Boolean
            Return Me.IsNull(Me.tabledyk_programlari_detay.persembeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpersembeNull()
            Me(Me.tabledyk_programlari_detay.persembeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscumaNull() As Boolean
            Return Me.IsNull(Me.tabledyk_programlari_detay.cumaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcumaNull()
            Me(Me.tabledyk_programlari_detay.cumaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscumartesiNull() As Boolean
            Return Me.IsNull(Me.tabledyk_programlari_detay.cumartesiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcumartesiNull()
            Me(Me.tabledyk_programlari_detay.cumartesiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspazarNull() As Boolean
            Return Me.IsNull(Me.tabledyk_programlari_detay.pazarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpazarNull()
            Me(Me.tabledyk_programlari_detay.pazarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class yedek2_ana_tabloRow
        Inherits Global.System.Data.DataRow
        
        Private tableyedek2_ana_tablo As yedek2_ana_tabloDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableyedek2_ana_tablo = CType(Me.Table,yedek2_ana_tabloDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property yedek_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.yedek_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'yedek_no' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.yedek_noColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
