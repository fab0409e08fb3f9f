Option Strict Off
Option Explicit On

Partial Public Class EskiVTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class yedek_bilgiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi10() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi10' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi11() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi11' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi12() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi12' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi13() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi13' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi14() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi14' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi15() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi15' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi16() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi16' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi17() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi17' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi18() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi18' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi19() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi19' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi20() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi20' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi21() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi21' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi22() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi22' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi23() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi23' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi24() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi24' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi25() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi25' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi26() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi26' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi27() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi27' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi28() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi28' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi29() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi29' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi30() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi30' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi31() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi31' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi32() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi32' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi33() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi33' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun_adi34() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gun_adi34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun_adi34' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gun_adi34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler01() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler01' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler02() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler02' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler03() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler03' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler04() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler04' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler05() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler05' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler06() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler06' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler07() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler07' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler08() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler08' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler09() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler09' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler10() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler10' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler11() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler11' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler12() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler12' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler13() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler13' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler13Column) = value
            End Set
        End Property
        
    End Class
    
End Class
